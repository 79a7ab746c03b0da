Imports JK_Biblioteka_1

Public Class Form_PokazZlecen2Em2

    Private Sub Form_PokazZlecen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' PokazujEkran2 is in seconds and Timer3 counts milliseconds, so 15 gives 15000 ms; this
        ' replaces the designer value of 10000.
        Timer3.Interval = PokazujEkran2 * 1000       'Interwał wyświetlania danych.

    End Sub

    Private Sub TSB_Autor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Autor.Click

        'Włączanie okna z informacjami o Autorze
        Dim formularz As New Form_Autor
        ' Stop the handover timer while the modal window is open, so the screen cannot switch
        ' under it.
        Timer3.Enabled = False
        formularz.ShowDialog(Me)
        formularz.Dispose()
        Timer3.Enabled = True

    End Sub

    Private Sub TSB_Konfiguracja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Konfiguracja.Click

        'Kofiguracja programu - włączanie okna 
        Dim formularz As New Form_Log_Serwer
        Timer2.Enabled = False
        Timer3.Enabled = False
        formularz.ShowDialog(Me)
        formularz.Dispose()

        ' This message appears every time the dialog closes, whether or not anything changed.
        Form_Komunikat_Module.Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", "Aby zmiany zostały wprowadzone uruchom ponownie aplikację!", "", "ICO_OK", "", "")

        Timer2.Enabled = True
        Timer3.Enabled = True

    End Sub

    'TYMER 2 - Przesunięcie zawartości panelu o 1 poz W Dół lub W Górę
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        'Przesuwanie listy w Dola
        If KierunekScrollWDol2 = True Then

            Timer2.Interval = Szybkosc         'Szybkość przesuwania listy

            'Zapamiętanie ostatniej pozycji listy, czyli do jakiej podeszliśmy
            FlowLayoutPanel2.Tag = FlowLayoutPanel2.VerticalScroll.Value

            'Jeżli osiągneliśmy maksimum przewinięcia listy
            If FlowLayoutPanel2.VerticalScroll.Value >= (FlowLayoutPanel2.VerticalScroll.Maximum - FlowLayoutPanel2.VerticalScroll.LargeChange) Then

                ' The bottom is taken as Maximum minus LargeChange, e.g. 1000 - 634 = 366.
                KierunekScrollWDol2 = False
                ' Only this one tick waits 1000 ms; the next tick resets the interval to Szybkosc.
                Timer2.Interval = 1000       'O tyle ms wstrzymaj się dla następnego przsunięcia listy

            Else                        'Przesuwanie listy w Dol

                FlowLayoutPanel2.VerticalScroll.Value = FlowLayoutPanel2.VerticalScroll.Value + 1
            End If

        Else                        'Jeżli jest ustawiony kierunek przesuwania listy w Góre

            Timer2.Interval = Szybkosc         'Szybkość przesuwania listy

            'Jeżeli listę podjechaliśmy do góry na początek
            If FlowLayoutPanel2.VerticalScroll.Value > 1 Then

                FlowLayoutPanel2.VerticalScroll.Value = FlowLayoutPanel2.VerticalScroll.Value - 1
                'Zapamiętanie ostatniej pozycji listy, czyli do jakiej podeszliśmy
                FlowLayoutPanel2.Tag = FlowLayoutPanel2.VerticalScroll.Value


            Else
                KierunekScrollWDol2 = True
                FlowLayoutPanel2.Tag = 0

                Timer2.Interval = 1000       'O tyle ms wstrzymaj się dla następnego przsunięcia listy
            End If

        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        'Ustawienie ekranu 1
        JK_Rejestry.Rejestr_Zapisz("Pokazuj jeden ekran <tak/nie>", "TAK")

        ' Reset before calling JKTimer_Tick so the first order is shown.
        _aktualneNR = 0         'Reset wyświetlania pierwszego zlecenia
        JKTimer_Tick(sender, e)
        JKTimer.Enabled = True
        Form_PokazZlecen.Timer1.Enabled = True
        Form_PokazZlecen.Timer2.Enabled = True

        ' Stop both second-screen forms' timers, otherwise they would switch the display back.
        Form_PokazZlecen2Em1.Timer1.Enabled = False
        Form_PokazZlecen2Em1.Timer3.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False

        Form_PokazZlecen.Show()
        Me.Hide()

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        'Uruchomienie czasowych wyświetlania danych
        Form_PokazZlecen2Em1.Timer1.Enabled = True
        Form_PokazZlecen2Em1.Timer3.Enabled = True
        ' Stop this form's timers before handing over, so they do not keep firing while it is
        ' hidden.
        Timer2.Enabled = False
        Timer3.Enabled = False

        Form_PokazZlecen2Em1.Show()
        JKTimer_Tick(sender, e)

        Me.Hide()
       
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising form closing events.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        End 'Zakończenie programu

    End Sub
End Class
