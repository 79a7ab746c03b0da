' Rotates a display: Timer2 scrolls FlowLayoutPanel2 down and back up one pixel per tick, and
' after PokazujEkran2 seconds Timer3 starts Form_PokazZlecen2Em1's timers, shows it and hides this
' form. Toolbar buttons pause the timers around modal dialogs, switch to single-screen mode or end
' the program.
Imports JK_Biblioteka_1

Public Class Form_PokazZlecen31

    Private Sub Form_PokazZlecen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' PokazujEkran2 is in seconds, so 30 gives 30000 ms before the hand-over.
        Timer3.Interval = PokazujEkran2 * 1000
    End Sub

    Private Sub TSB_Autor_Click(sender As Object, e As EventArgs) Handles TSB_Autor.Click

        Dim Formularz1 As New JK_Biblioteka_1.Form_Autor

        ' Timer3 is stopped so the form is not swapped out while the dialog is open.
        Timer3.Enabled = False
        Formularz1.ShowDialog(Me)
        Timer3.Enabled = True

    End Sub

    Private Sub TSB_Konfiguracja_Click(sender As Object, e As EventArgs) Handles TSB_Konfiguracja.Click

        Dim Formularz1 As New JK_Biblioteka_1.Form_Log_Serwer

        Timer2.Enabled = False
        Timer3.Enabled = False

        Formularz1.ShowDialog(Me)

        Form_Komunikat_Module.Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", "Aby zmiany zostały wprowadzone uruchom ponownie aplikację!", "", "ICO_OK", "", "")

        Timer2.Enabled = True
        Timer3.Enabled = True

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        If KierunekScrollWDol2 = True Then
            Timer2.Interval = Szybkosc

            FlowLayoutPanel2.Tag = FlowLayoutPanel2.VerticalScroll.Value

            ' The bottom is Maximum minus one page; e.g. Maximum 500 and LargeChange 200 stop at
            ' 300, then wait 1 second before reversing.
            If FlowLayoutPanel2.VerticalScroll.Value >= FlowLayoutPanel2.VerticalScroll.Maximum - FlowLayoutPanel2.VerticalScroll.LargeChange Then
                KierunekScrollWDol2 = False
                Timer2.Interval = 1000

            Else
                FlowLayoutPanel2.VerticalScroll.Value += 1
            End If

        Else
            Timer2.Interval = Szybkosc
            ' Upward scrolling stops at 1, then Tag is reset to 0 and a 1-second pause precedes
            ' scrolling down again.
            If FlowLayoutPanel2.VerticalScroll.Value > 1 Then
                FlowLayoutPanel2.VerticalScroll.Value -= 1
                FlowLayoutPanel2.Tag = FlowLayoutPanel2.VerticalScroll.Value

            Else
                KierunekScrollWDol2 = True
                FlowLayoutPanel2.Tag = 0
                Timer2.Interval = 1000
            End If

        End If

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Saves "TAK" under this key, restarts from entry 0 and hands control to Form_PokazZlecen,
        ' stopping this form's and Form_PokazZlecen2Em1's timers.
        JK_Rejestry.Rejestr_Zapisz("Pokazuj jeden ekran <tak/nie>", "TAK")
        _aktualneNR = 0
        JKTimer_Tick(sender, e)
        JKTimer.Enabled = True
        Form_PokazZlecen.Timer1.Enabled = True
        Form_PokazZlecen.Timer2.Enabled = True
        Form_PokazZlecen2Em1.Timer1.Enabled = False
        Form_PokazZlecen2Em1.Timer3.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Form_PokazZlecen.Show()
        Me.Hide()

    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Form_PokazZlecen2Em1.Timer1.Enabled = True
        Form_PokazZlecen2Em1.Timer3.Enabled = True
        Timer2.Enabled = False
        Timer3.Enabled = False
        Form_PokazZlecen2Em1.Show()
        JKTimer_Tick(sender, e)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, without the forms' normal closing.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        End
    End Sub
End Class
