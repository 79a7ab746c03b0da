Imports System.Globalization
Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on its own STA thread (so it gets its own default form instances) with a data
''' folder and settings of its own; module state of the program is reset first.
''' </summary>
Module Pomocnik

    Public Sub NaWatku(ByVal akcja As Action)
        Dim blad As Exception = Nothing
        Dim watek As New Thread(Sub()
                                    Try
                                        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
                                        akcja()
                                    Catch ex As Exception
                                        blad = ex
                                    Finally
                                        JKTimer.Enabled = False
                                        For Each okno In Application.OpenForms.Cast(Of Form).ToList()
                                            okno.Dispose()
                                        Next
                                    End Try
                                End Sub)
        watek.SetApartmentState(ApartmentState.STA)
        watek.Start()
        If Not watek.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("test thread hangs")
        If blad IsNot Nothing Then Throw New Exception(blad.Message, blad)
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds or the time runs out; returns the condition.
    ''' </summary>
    Public Function Czekaj(ByVal warunek As Func(Of Boolean), Optional ByVal sekundy As Double = 10) As Boolean
        Dim koniec = Now.AddSeconds(sekundy)
        Do Until warunek() Or Now > koniec
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return warunek()
    End Function

    ''' <summary>
    ''' Calls the action on each new appearance of a visible form of type T, from a timer that
    ''' ticks inside the modal loops.
    ''' </summary>
    Public Function Obsluguj(Of T As Form)(ByVal akcja As Action(Of T)) As Windows.Forms.Timer
        Dim zegar As New Windows.Forms.Timer With {.Interval = 20}
        Dim ostatnie As Form = Nothing
        AddHandler zegar.Tick, Sub()
                                   Dim widoczne As Form = Nothing
                                   For Each okno As Form In Application.OpenForms
                                       If TypeOf okno Is T AndAlso okno.Visible Then widoczne = okno
                                   Next
                                   If widoczne IsNot Nothing And widoczne IsNot ostatnie Then akcja(DirectCast(widoczne, T))
                                   ostatnie = widoczne
                               End Sub
        zegar.Start()
        Return zegar
    End Function

    ''' <summary>
    ''' Answers the message boxes that come, in turn, with these results, and keeps their texts.
    ''' </summary>
    Public Function Odpowiadaj(ByVal teksty As List(Of String), ByVal ParamArray wyniki() As DialogResult) As Windows.Forms.Timer
        Dim kolejka As New Queue(Of DialogResult)(wyniki)
        Return Obsluguj(Of Form_Komunikat)(Sub(okno)
                                               teksty.Add(Kontrolka(Of Label)(okno, "Label_Tresc").Text)
                                               okno.DialogResult = kolejka.Dequeue()
                                           End Sub)
    End Function

    Public Function Kontrolka(Of T As Control)(ByVal okno As Control, ByVal nazwa As String) As T
        Return DirectCast(okno.Controls.Find(nazwa, True)(0), T)
    End Function

    ''' <summary>
    ''' The tests' HOME is their own, so every key under Software is the program's.
    ''' </summary>
    Public Sub Wyczysc_Ustawienia()
        Using software = Registry.CurrentUser.CreateSubKey("Software")
            For Each nazwa In software.GetSubKeyNames()
                software.DeleteSubKeyTree(nazwa)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' A card as text: worker|hours|planned|done|result, and "!" when it is red.
    ''' </summary>
    Public Function Karty(ByVal panel As Control) As List(Of String)
        Dim wynik As New List(Of String)
        For Each karta As UserControl1 In panel.Controls
            wynik.Add(karta.Label_Wykonawca.Text & "|" & karta.Label_Godziny.Text & "|" & karta.Label_Zadane.Text & "|" & karta.Label_Przepr.Text & "|" & karta.Label_Wynik.Text & If(karta.Label_Wynik.ForeColor = Color.Red, "!", ""))
        Next
        Return wynik
    End Function

    Public Function Termin(ByVal dni As Integer) As String
        Return Today.AddDays(dni).ToString("dd.MM.yyyy")
    End Function

    ''' <summary>
    ''' A data folder: Z001 (three rows of Jan and Piotr, Piotr at a loss) and Z002 (Anna with no
    ''' brigade, fractional factors), result lists and two pictures; settings pointing at it.
    ''' </summary>
    Public Function Przygotuj(Optional ByVal ustawienia As Dictionary(Of String, String) = Nothing) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "jkpz_" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(folder)
        Dim pliki As New Dictionary(Of String, String) From {
            {"aktualne.txt", "zlecenie" & vbLf & "Z001" & vbLf & "Z002" & vbLf},
            {"zlecenie.txt", "nr;nazwa;termin;wsp_plan;rgb;wsp_wyk;mat;usl;rob;zysk;klient;waga;technolog;mistrz" & vbLf &
                "Z001;Hala stalowa;" & Termin(10) & ";1;60;1;10000;2000;12000;20;ACME;1500;Nowak;Kowalski" & vbLf &
                "Z002;Most;" & Termin(-3) & ";2;50;1.55;4000;1000;5000;10;Budex;800;Lis;Wilk" & vbLf},
            {"wydane.txt", "zl;k1;k2;kto" & vbLf & "Z001;A;1;Jan" & vbLf & "Z001;A;2;Jan" & vbLf & "Z001;B;1;Piotr" & vbLf & "Z002;C;1;Anna" & vbLf},
            {"rozlicz.txt", "zl;k1;k2;plan;wyk" & vbLf & "Z001;A;1;100;80" & vbLf & "Z001;A;2;50;60" & vbLf & "Z001;B;1;30;45" & vbLf & "Z002;C;1;20;10" & vbLf},
            {"brygady.txt", "kto;brygada" & vbLf & "Jan;Spawacze" & vbLf & "Piotr;Monterzy" & vbLf & "Anna;Lakiernicy" & vbLf},
            {"zaawans.txt", "Z001;45" & vbLf & "Z002;80" & vbLf},
            {"material.txt", "zl;koszt" & vbLf & "Z001;9500" & vbLf},
            {"usluga.txt", "zl;koszt" & vbLf & "Z001;2100" & vbLf},
            {"lista.txt", "kto;wynik" & vbLf & "Jan;45.5" & vbLf & "Piotr;55" & vbLf & "Anna;70" & vbLf},
            {"lista2.txt", "kto;wynik" & vbLf & "Brygada 1;30" & vbLf & "Brygada 2;90" & vbLf},
            {"ekrany.txt", "obraz1.png;1" & vbLf & "brak.png;1" & vbLf},
            {"Z001.txt", "Spawanie konstrukcji hali."}}
        For Each plik In pliki
            File.WriteAllText(folder & plik.Key, plik.Value)
        Next
        Using obraz As New Bitmap(8, 8)
            obraz.Save(folder & "obraz1.png", Imaging.ImageFormat.Png)
            obraz.Save(folder & "imi_" & Format(Now, "ddMM") & ".jpg", Imaging.ImageFormat.Jpeg)
        End Using

        Wyczysc_Ustawienia()
        Dim wartosci As New Dictionary(Of String, String) From {
            {"Ścieżka do plików TXT", folder}, {"Pokazuj jeden ekran <tak/nie>", "tak"},
            {"Czy łączyć karty dla zlecenia <tak/nie>", "nie"}, {"Czy zaokrąglać <tak/nie>", "tak"},
            {"Czas wyświetlania okna wynik 1 [s]", "1"}, {"Czas wyświetlania okna wynik 2 [s]", "1"},
            {"Wyświetlaj zdjecia1 po n cyklach zleceń", "10"}, {"Czas wyświetlania okna imi [s]", "1"},
            {"Szybkość przewijania [liczba = 200 wolno = 5 szybko]", "5"}}
        If ustawienia IsNot Nothing Then
            For Each u In ustawienia
                wartosci(u.Key) = u.Value
            Next
        End If
        For Each u In wartosci
            JK_Rejestry.Rejestr_Zapisz(u.Key, u.Value)
        Next

        JKTimer.Enabled = False
        start_apl = True
        _aktualneNR = 0
        _zdjecia1_cykl = 0
        Return folder
    End Function

End Module
