' Displays cards in two FlowLayoutPanels that Timer1 and Timer2 scroll back and forth, with
' JKTimer's interval taken from the stored setting "Czas zmiany zlecenia [s]". The constructor
' registers default settings in DGV_Par_Dodatkowe and calls Ustal_Connection, ending the process
' if Me.Tag is then False. Load reads the settings and either starts this form's timers or hands
' over to Form_PokazZlecen2Em1 and Form_PokazZlecen2Em2 and hides itself; a toolbar button makes
' that switch permanent. The print button turns label texts and per-card sums into key/value pairs
' for a report.
Imports JK_Biblioteka_1
Imports JK_Biblioteka_1.JK_Module1
Imports JK_Biblioteka_1.JK_Rejestry
Imports JK_Biblioteka_1.Module_JK_Tabele
Imports JK_Biblioteka_1.Form_Komunikat_Module
Imports JK_Biblioteka_1.Module_Form_Drukuj

Public Class Form_PokazZlecen


    ''' <summary>
    ''' Hides the form on every activation while the setting is "NIE", so it stays out of sight in
    ''' two-screen mode even if something brings it forward; ToUpper makes "nie" and "Nie" match
    ''' too.
    ''' </summary>
    Private Sub Form_PokazZlecen_Activated(sender As System.Object, e As System.EventArgs) Handles MyBase.Activated
        If Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>").ToString.ToUpper = "NIE" Then
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' The tick handler runs once right after start(), before any timer is configured, so the first
    ''' content appears without waiting a full interval.
    ''' </summary>
    Private Sub Form_PokazZlecen_Load(sender As Object, e As EventArgs) Handles Me.Load
        start()
        Call JKTimer_Tick(sender, e)

        ' A missing key is written with "30" first, so the read below always finds a value.
        If Rejestr_Czy_jest("Czas zmiany zlecenia [s]") = False Then
            Call Rejestr_Zapisz("Czas zmiany zlecenia [s]", "30")
        End If
        ' The stored string is multiplied into milliseconds, e.g. "30" gives 30 * 1000 = 30000 ms
        ' between JKTimer ticks.
        JKTimer.Interval = CInt(Rejestr_Odczytaj("Czas zmiany zlecenia [s]") * 1000)
        Szybkosc = CInt(Rejestr_Odczytaj("Szybkość przewijania [liczba = 200 wolno = 5 szybko]"))
        ' PokazujEkran1 and PokazujEkran2 keep their previous values when the matching keys are
        ' absent.
        If Rejestr_Czy_jest("Czas wyświetlania okna1 [s]") = True Then
            PokazujEkran1 = CInt(Rejestr_Odczytaj("Czas wyświetlania okna1 [s]"))
        End If
        If Rejestr_Czy_jest("Czas wyświetlania okna2 [s]") = True Then
            PokazujEkran2 = CInt(Rejestr_Odczytaj("Czas wyświetlania okna2 [s]"))
        End If

        ' When this key is missing, neither branch runs, so Load enables none of the three timers.
        If Rejestr_Czy_jest("Pokazuj jeden ekran <tak/nie>") = True Then
            If Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>").ToString.ToUpper = "NIE" Then
                ' _aktualneNR is reset to 0 before the single tick call, and JKTimer is switched
                ' off so this form does not keep ticking while the other forms are shown.
                _aktualneNR = 0
                JKTimer.Enabled = False
                Call JKTimer_Tick(sender, e)
                Form_PokazZlecen2Em1.Show()
                Form_PokazZlecen2Em1.Refresh()
                ' In this branch only Form_PokazZlecen2Em1's timers are started and
                ' Form_PokazZlecen2Em2's are stopped.
                Form_PokazZlecen2Em1.Timer1.Enabled = True
                Form_PokazZlecen2Em1.Timer3.Enabled = True
                Form_PokazZlecen2Em2.Timer2.Enabled = False
                Form_PokazZlecen2Em2.Timer3.Enabled = False
                Me.Hide()
            Else
                Timer1.Enabled = True
                Timer2.Enabled = True
                JKTimer.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scrolls FlowLayoutPanel111 one pixel per tick, down to the bottom and back up. Each tick
    ''' first resets Interval to Szybkosc, so the 1000 ms set at a turnaround is a single one-second
    ''' pause. Szybkosc 5 gives a step every 5 ms; 200 gives one every 200 ms.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If KierunekScrollWDol Then
            Timer1.Interval = Szybkosc
            ' The bottom is where the visible page ends at Maximum, e.g. Maximum 500 and
            ' LargeChange 200 reverse at Value 300.
            If FlowLayoutPanel111.VerticalScroll.Value >= FlowLayoutPanel111.VerticalScroll.Maximum - FlowLayoutPanel111.VerticalScroll.LargeChange Then
                KierunekScrollWDol = False
                Timer1.Interval = 1000
            Else
                FlowLayoutPanel111.VerticalScroll.Value += 1
            End If
        Else
            Timer1.Interval = Szybkosc
            ' The upward pass turns around once Value reaches 1.
            If FlowLayoutPanel111.VerticalScroll.Value > 1 Then
                FlowLayoutPanel111.VerticalScroll.Value -= 1
            Else
                KierunekScrollWDol = True
                Timer1.Interval = 1000
            End If
        End If
    End Sub
    Private Sub TSB_Autor_Click(sender As System.Object, e As System.EventArgs) Handles TSB_Autor.Click
        Dim autor As New Form_Autor
        autor.ShowDialog(Me)
        autor.Dispose()
    End Sub
    ''' <summary>
    ''' Both scroll timers are paused while the modal configuration dialog is open. They are
    ''' restarted afterwards whatever their state was before, and the user is told a restart is
    ''' needed for the changes to take effect.
    ''' </summary>
    Private Sub TSB_Konfiguracja_Click(sender As System.Object, e As System.EventArgs) Handles TSB_Konfiguracja.Click

        Dim Log_serwer As New Form_Log_Serwer
        Timer1.Enabled = False
        Timer2.Enabled = False
        Log_serwer.ShowDialog(Me)
        Log_serwer.Dispose()
        Call Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", "Aby zmiany zostały wprowadzone uruchom ponownie aplikację!", , "ICO_OK")
        Timer1.Enabled = True
        Timer2.Enabled = True

    End Sub
    ''' <summary>
    ''' Same back-and-forth scrolling as Timer1_Tick, for FlowLayoutPanel2, but the current position
    ''' is also stored in its Tag. On the way down Tag is written before the step, so it trails the
    ''' real Value by one pixel. At the top it is set to 0.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If KierunekScrollWDol2 Then
            Timer2.Interval = Szybkosc
            FlowLayoutPanel2.Tag = FlowLayoutPanel2.VerticalScroll.Value
            If FlowLayoutPanel2.VerticalScroll.Value >= FlowLayoutPanel2.VerticalScroll.Maximum - FlowLayoutPanel2.VerticalScroll.LargeChange Then
                KierunekScrollWDol2 = False
                Timer2.Interval = 1000
            Else
                FlowLayoutPanel2.VerticalScroll.Value += 1
            End If
        Else
            Timer2.Interval = Szybkosc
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
    ''' <summary>
    ''' Stores "NIE" so later launches go straight to two-screen mode through Load. This form's
    ''' scrollers stop, the timers of both other forms start, and this form closes.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Call Rejestr_Zapisz("Pokazuj jeden ekran <tak/nie>", "NIE")
        _aktualneNR = 0
        Call JKTimer_Tick(sender, e)
        Timer1.Enabled = False
        Timer2.Enabled = False
        Form_PokazZlecen2Em1.Timer1.Enabled = True
        Form_PokazZlecen2Em1.Timer3.Enabled = True
        Form_PokazZlecen2Em2.Timer2.Enabled = True
        Form_PokazZlecen2Em2.Timer3.Enabled = True
        Form_PokazZlecen2Em1.Show()
        Me.Close()
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Each entry pairs a setting name with its default value. The speed entry is an Object
        ' array holding the integer 5, while every other default is a string.
        DGV_Par_Dodatkowe = New ArrayList
        DGV_Par_Dodatkowe.Add(New String() {"Ścieżka do plików TXT", "C:\"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas zmiany zlecenia [s]", "30"})
        DGV_Par_Dodatkowe.Add(New String() {"Pokazuj jeden ekran <tak/nie>", "tak"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas wyświetlania okna1 [s]", "10"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas wyświetlania okna2 [s]", "10"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas wyświetlania okna wynik 1 [s]", "10"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas wyświetlania okna wynik 2 [s]", "10"})
        DGV_Par_Dodatkowe.Add(New Object() {"Szybkość przewijania [liczba = 200 wolno = 5 szybko]", 5})
        DGV_Par_Dodatkowe.Add(New String() {"Wyświetlaj zdjecia1 po n cyklach zleceń", "10"})
        DGV_Par_Dodatkowe.Add(New String() {"Czas wyświetlania okna imi [s]", "10"})
        DGV_Par_Dodatkowe.Add(New String() {"Czy łączyć karty dla zlecenia <tak/nie>", "tak"})
        DGV_Par_Dodatkowe.Add(New String() {"Czy zaokrąglać <tak/nie>", "tak"})
        DGV_Par_Dodatkowe.Add(New String() {"Próg poniżej - kolor", "Red"})
        DGV_Par_Dodatkowe.Add(New String() {"Próg pomiędzy - kolor", "Blue"})
        DGV_Par_Dodatkowe.Add(New String() {"Próg powyżej - kolor", "Green"})
        DGV_Par_Dodatkowe.Add(New String() {"Próg poniżej", "49.99"})
        DGV_Par_Dodatkowe.Add(New String() {"Próg powyżej", "62.99"})
        DGV_Par_Dodatkowe.Add(New String() {"Ekrany po nowemu <Tak/Nie>", "Tak"})

        ' These three flags are set before Ustal_Connection(Me), which receives the form itself.
        ' Its outcome is read back from Me.Tag, and False ends the whole process through End
        ' before the form can load.
        _Wspolpraca_Z_Optima = False
        _Czy_Jest_SQL = False
        _Sprawdzac_Wersje = False
        Ustal_Connection(Me)
        If Me.Tag = False Then End
    End Sub
    ''' <summary>
    ''' End stops the application at once, without the normal closing sequence of the open forms.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        End
    End Sub
    Private Sub GroupBox5_Enter(sender As Object, e As EventArgs) Handles GroupBox5.Enter

    End Sub
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click

        ' An OK result, paired with "Wszystkie zlecenia", goes to JK_Do_Druku. Any other result
        ' prints only the order currently shown, from the labels on this form.
        If Komunikat("Zielone", "ICO_Pytanie", "Uwaga", "Wybierz rodzaj wydruku!", "Wszystkie zlecenia", , "Bieżące zlecenie") = Windows.Forms.DialogResult.OK Then
            Call JK_Do_Druku()

        Else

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
            Lista_Naglowek.Add(New String() {"informacje_do_zlecenia", Label_OpisZlecenia.Text})

            Dim wykonawca As String = ""
            Dim zadane As String = ""
            Dim godz As String = ""
            Dim przepr As String = ""
            Dim wynik As String = ""
            Dim planow_suma As Double = 0
            Dim zadane_suma As Double = 0
            Dim przepr_suma As Double = 0
            Dim wynik_suma As Double = 0
            Dim calosc As String = ""

            ' Every control in the panel other than a ScrollBar is cast with DirectCast, so the
            ' panel must hold only UserControl1 cards and scroll bars. Each card adds one line to
            ' every column string. Worked hours get a " - " prefix and results a " = " prefix, so
            ' the printed columns read as a subtraction.
            For Each ob In FlowLayoutPanel111.Controls
                If Not TypeOf (ob) Is ScrollBar Then
                    Dim karta As UserControl1 = DirectCast(ob, UserControl1)
                    wykonawca = wykonawca & karta.Label_Wykonawca.Text & vbNewLine
                    zadane = zadane & karta.Label_Zadane.Text & vbNewLine
                    godz = godz & karta.Label_Godziny.Text & vbNewLine
                    przepr = przepr & " - " & karta.Label_Przepr.Text & vbNewLine
                    wynik = wynik & " = " & karta.Label_Wynik.Text & vbNewLine

                    ' CDbl parses each label with the current culture and throws on text that is
                    ' not a number. For example, two cards with hours "8" and "4" give planow_suma
                    ' 12.
                    planow_suma = planow_suma + CDbl(karta.Label_Godziny.Text)
                    zadane_suma = zadane_suma + CDbl(karta.Label_Zadane.Text)
                    przepr_suma = przepr_suma + CDbl(karta.Label_Przepr.Text)
                    wynik_suma = wynik_suma + CDbl(karta.Label_Wynik.Text)
                End If
            Next

            Lista_Naglowek.Add(New String() {"wykonawca", wykonawca})
            Lista_Naglowek.Add(New String() {"zadane", zadane})
            Lista_Naglowek.Add(New String() {"godziny", godz})
            Lista_Naglowek.Add(New String() {"przepracowane", przepr})
            Lista_Naglowek.Add(New String() {"wynik", wynik})

            ' The sums are added as Object arrays so the report receives Double values rather than
            ' text.
            Lista_Naglowek.Add(New Object() {"planowane_suma", planow_suma})
            Lista_Naglowek.Add(New Object() {"zadane_suma", zadane_suma})
            Lista_Naglowek.Add(New Object() {"przepracowane_suma", przepr_suma})
            Lista_Naglowek.Add(New Object() {"wynik_suma", wynik_suma})

            ' An OK result (the "Pionowa" button) selects the portrait report; any other result
            ' selects the landscape one.
            If Komunikat("Zielone", "ICO_Pytanie", "Uwaga", "Wybierz orientację wydruku!", "Pionowa", , "Pozioma") = Windows.Forms.DialogResult.OK Then
                Call Drukuj_Raport("jk_pokaz_zlecen.rpt", , Lista_Naglowek, True)
            Else
                Call Drukuj_Raport("jk_pokaz_zlecen_poz.rpt", , Lista_Naglowek, True)
            End If
        End If
    End Sub
End Class
