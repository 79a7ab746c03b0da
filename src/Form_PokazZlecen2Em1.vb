' Shows one of two alternating order-display screens: Timer3 hides this form after PokazujEkran1
' seconds and hands over to Form_PokazZlecen2Em2, switching that form's timers on. Meanwhile
' Timer1 scrolls FlowLayoutPanel1 down and back up, keeping the current scroll position in the
' panel's Tag. Toolbar buttons switch to single-screen mode on Form_PokazZlecen, open the author
' or configuration dialogs with the timers paused, quit, or print the shown cards as a report.
Imports JK_Biblioteka_1
Imports JK_Biblioteka_1.JK_Rejestry
Imports JK_Biblioteka_1.Form_Komunikat_Module
Imports JK_Biblioteka_1.Module_Form_Drukuj
Imports JK_Pokaz_Zlecen.Module1

Public Class Form_PokazZlecen2Em1

    Private Sub Form_PokazZlecen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The setting is in seconds, so 15 gives 15000 ms before the hand-off to the second
        ' screen.
        Timer3.Interval = PokazujEkran1 * 1000
    End Sub

    Private Sub TSB_Autor_Click(sender As Object, e As EventArgs) Handles TSB_Autor.Click
        Dim formularz As New Form_Autor
        ' Only the screen switch is paused here; Timer1 keeps scrolling while the dialog is open.
        Timer3.Enabled = False
        formularz.ShowDialog(Me)
        formularz.Dispose()
        Timer3.Enabled = True
    End Sub


    ''' <summary>
    ''' Moves one scroll unit per tick at Szybkosc ms. With Maximum 500 and LargeChange 200 it turns
    ''' back once Value reaches 300, then climbs until Value is 1. It waits 1000 ms at each turn.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If KierunekScrollWDol Then
            Timer1.Interval = Szybkosc
            FlowLayoutPanel1.Tag = FlowLayoutPanel1.VerticalScroll.Value
            If FlowLayoutPanel1.VerticalScroll.Value >= FlowLayoutPanel1.VerticalScroll.Maximum - FlowLayoutPanel1.VerticalScroll.LargeChange Then
                KierunekScrollWDol = False
                Timer1.Interval = 1000
            Else
                FlowLayoutPanel1.VerticalScroll.Value += 1
            End If
        Else
            Timer1.Interval = Szybkosc
            If FlowLayoutPanel1.VerticalScroll.Value > 1 Then
                FlowLayoutPanel1.VerticalScroll.Value -= 1
                FlowLayoutPanel1.Tag = FlowLayoutPanel1.VerticalScroll.Value
            Else
                KierunekScrollWDol = True
                FlowLayoutPanel1.Tag = 0
                Timer1.Interval = 1000
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        ' Saves the one-screen choice to the registry.
        Rejestr_Zapisz("Pokazuj jeden ekran <tak/nie>", "TAK")
        ' Resetting the counter and calling the tick directly loads the first content at once
        ' instead of after a full interval.
        _aktualneNR = 0
        JKTimer_Tick(sender, e)
        JKTimer.Enabled = True

        Form_PokazZlecen.Timer1.Enabled = True
        Form_PokazZlecen.Timer2.Enabled = True

        Timer1.Enabled = False
        Timer3.Enabled = False

        ' The partner screen's timers are stopped so it cannot take the display back.
        Form_PokazZlecen2Em2.Timer2.Enabled = False
        Form_PokazZlecen2Em2.Timer3.Enabled = False

        Form_PokazZlecen.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Both local timers stop before the partner screen is shown, so only the visible screen drives
    ''' the rotation.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Timer1.Enabled = False
        Timer3.Enabled = False
        Form_PokazZlecen2Em2.Timer2.Enabled = True
        Form_PokazZlecen2Em2.Timer3.Enabled = True
        Form_PokazZlecen2Em2.Show()
        Me.Hide()
    End Sub

    Private Sub TSB_Konfiguracja_Click(sender As System.Object, e As System.EventArgs) Handles TSB_Konfiguracja.Click
        Dim formularz As New Form_Log_Serwer
        Timer1.Enabled = False
        Timer3.Enabled = False
        formularz.ShowDialog(Me)
        formularz.Dispose()
        ' Settings changed in the dialog take effect only after a restart, so the user is told so
        ' before the timers resume.
        Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", "Aby zmiany zostały wprowadzone uruchom ponownie aplikację!", "", "ICO_OK", "", "")
        Timer1.Enabled = True
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' End stops the process at once, without running the forms' closing events.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        End

    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click

        Dim Element As Object

        Dim Wykonawcy As String, Zadane As String, Przepracowane As String, Wynik As String
        Dim Lista_Naglowek As New ArrayList
        Lista_Naglowek.Add(New String() {"zlecenie", Label_Zlecenie.Text})
        Lista_Naglowek.Add(New String() {"termin", Label_Termin.Text})
        Lista_Naglowek.Add(New String() {"do_konca", Label_DoKonca.Text})
        Lista_Naglowek.Add(New String() {"koszt_1_rgb", Label_Godzina.Text})
        Lista_Naglowek.Add(New String() {"koszt_mat", Label_KMaterialow.Text})
        Lista_Naglowek.Add(New String() {"koszt_usl_obcych", Label_KObcych.Text})
        Lista_Naglowek.Add(New String() {"zysk_firmy", Label_Zysk.Text})
        Lista_Naglowek.Add(New String() {"koszt_rob", Label_KRobocizny.Text})
        Lista_Naglowek.Add(New String() {"razem", Label_Razem.Text})
        Lista_Naglowek.Add(New String() {"informacje_do_zlecenia", "informacje_do_zleceniainformacje_do_zleceniainformacje_do_zleceniainformacje_do_zleceniainformacje_do_zleceniainformacje_do_zlecenia"})

        Wykonawcy = "" : Zadane = "" : Przepracowane = "" : Wynik = ""
        ' Scrollbars are skipped and every other child is treated as a UserControl2 card. Each
        ' column gets one line per card, so row n of every column belongs to the same card.
        For Each Element In FlowLayoutPanel1.Controls
            If Not TypeOf (Element) Is ScrollBar Then
                Dim karta As UserControl2 = Element
                Wykonawcy += karta.Label_Wykonawca.Text & vbCrLf
                Zadane += karta.Label_Zadane.Text & vbCrLf
                Przepracowane += karta.Label_Przepr.Text & vbCrLf
                Wynik += karta.Label_Wynik.Text & vbCrLf
            End If
        Next
        Lista_Naglowek.Add(New String() {"wykonawca", Wykonawcy})
        Lista_Naglowek.Add(New String() {"zadane", Zadane})
        Lista_Naglowek.Add(New String() {"przepracowane", Przepracowane})
        Lista_Naglowek.Add(New String() {"wynik", Wynik})

        ' The header and column pairs fill the named report file.
        Drukuj_Raport("jk_pokaz_zlecen.rpt", "", Lista_Naglowek, True)
    End Sub
End Class
