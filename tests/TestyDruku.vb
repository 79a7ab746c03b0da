''' <summary>
''' Checks the print button of the order display in its three paths: all orders, the current order
''' in either orientation, and printing from the first of the two screens. Wydruk captures what the
''' report stub writes to standard output: the report name, then its fields. The all-orders path
''' also writes files under c:\JK_Pokaz_Zlecen, which the test reads back. Each test runs through
''' NaWatku on a folder from Przygotuj, and Odpowiadaj answers the message boxes a click raises, in
''' order.
''' </summary>
Public Class TestyDruku

    ''' <summary>
    ''' The Finally puts the previous writer back even when the action throws, so later tests write
    ''' to the real console again.
    ''' </summary>
    Private Shared Function Wydruk(ByVal akcja As Action) As String
        Dim wyjscie As New StringWriter
        Dim poprzednie = Console.Out
        Console.SetOut(wyjscie)
        Try
            akcja()
        Finally
            Console.SetOut(poprzednie)
        End Try
        Return wyjscie.ToString
    End Function

    <Fact>
    Public Sub Druk_wszystkich_zlecen()
        NaWatku(Sub()
                    Dim folder = Przygotuj()
                    ' Adds XML-special characters, a semicolon and a CRLF to the description. The
                    ' text export must still have one line per order, and the XML must give the
                    ' text back with its CRLF read as LF.
                    File.WriteAllText(folder & "Z001.txt", "Spawanie <konstrukcji> hali & dachu;" & vbCrLf & "etap 1.")
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    ' Old export files are removed so the checks below read only what this click
                    ' writes.
                    Directory.CreateDirectory("c:/JK_Pokaz_Zlecen")
                    For Each plik In {"wydruk.txt", "wydruk2.txt", "wydruk.xml"}
                        File.Delete("c:/JK_Pokaz_Zlecen/" & plik)
                    Next
                    Dim teksty As New List(Of String)
                    ' OK on the first question picks all orders; that report gets no fields, so
                    ' the captured output is its name alone.
                    Dim odpowiedzi = Odpowiadaj(teksty, DialogResult.OK)
                    Dim raport = Wydruk(Sub() okno.ToolStripButton3.PerformClick())
                    Assert.Equal({"Wybierz rodzaj wydruku!"}, teksty)
                    Assert.Equal("JK_Pokaz_Zlecen_pozW.rpt", raport.Trim)
                    Dim wiersze = File.ReadAllLines("c:\JK_Pokaz_Zlecen\wydruk.txt", Text.Encoding.Default)
                    Assert.Equal(3, wiersze.Length)
                    Assert.Equal("zlecenie;termin;do_konca;koszt_1_rgb;koszt_mat;koszt_matR;koszt_usl_obcych;koszt_usl_obcychR;zysk_firmy;koszt_rob;razem;informacje_do_zlecenia;s1;s2;s3;", wiersze(0))
                    ' For Z001, profit is 20% of 10 000 + 2 000 + 12 000 = 4 800, the total is 28
                    ' 800, and labour is 12 000 / 60 = 200 h. 180 and 185 are the planned and done
                    ' sums (100+50+30 and 80+60+45), and -5 is their difference.
                    Assert.Equal("Z001 Hala stalowa;" & Termin(10) & ";10 dni;  60; 10 000; 9 500; 2 000; 2 100; 4 800;  200 h x 60 zł =  12 000; 28 800 zł;Kontrakt dla firmy ACME. Waga całkowita 1500kg. Technolog prowadzący: Nowak, Mistrz prowadzący: Kowalski  Spawanie <konstrukcji> hali & dachu, etap 1.;Zysk firmy 20%:;45;0;180;185;-5;", wiersze(1))
                    ' Z002 has no rows in material.txt or usluga.txt, so both of those costs are
                    ' 0.
                    Assert.StartsWith("Z002 Most;" & Termin(-3) & ";-3 dni;  50; 4 000;  0; 1 000;  0; 1 000;", wiersze(2))
                    ' Anna's row applies Z002's factors: 20 x 2 = 40 planned, 10 x 1.55 = 15.5
                    ' rounded to 16 done, so the result is 40 - 16 = 24.
                    Assert.Equal({"zlecenie;Wykonawca;Zadane;Przepr;Wynik;", "Z001 Hala stalowa;Jan Spawacze;100;80;20;0", "Z001 Hala stalowa;Jan Spawacze;50;60;-10;0", "Z001 Hala stalowa;Piotr Monterzy;30;45;-15;0", "Z002 Most;Anna Lakiernicy;40;16;24;0"},
                                 File.ReadAllLines("c:\JK_Pokaz_Zlecen\wydruk2.txt", Text.Encoding.Default))
                    Dim dokument = Xml.Linq.XDocument.Load("c:\JK_Pokaz_Zlecen\wydruk.xml")
                    Assert.Equal({"Z001 Hala stalowa", "Z002 Most"}, dokument.Root.Elements("PozZlecenie").Select(Function(z) z.Element("zlecenie").Value))
                    Assert.Equal({3, 1}, dokument.Root.Elements("PozZlecenie").Select(Function(z) z.Elements("PozWykonanie").Count))
                    Assert.Equal("-15", dokument.Root.Elements("PozZlecenie").First.Elements("PozWykonanie").Last.Element("p4").Value)
                    Assert.EndsWith("Spawanie <konstrukcji> hali & dachu;" & vbLf & "etap 1.", dokument.Root.Element("PozZlecenie").Element("informacje_do_zlecenia").Value)
                    Assert.Equal(45, okno.ProgressBar1.Value)

                    ' Stopped so that its now empty queue is not dequeued for the boxes of the
                    ' second click.
                    odpowiedzi.Stop()
                    teksty.Clear()
                    File.Delete("c:/JK_Pokaz_Zlecen/wydruk.xml")
                    ' A folder named wydruk.xml makes the XML write fail; the second box, answered
                    ' OK, must name that file.
                    Directory.CreateDirectory("c:/JK_Pokaz_Zlecen/wydruk.xml")
                    Odpowiadaj(teksty, DialogResult.OK, DialogResult.OK)
                    Wydruk(Sub() okno.ToolStripButton3.PerformClick())
                    Directory.Delete("c:/JK_Pokaz_Zlecen/wydruk.xml")
                    Assert.Equal(2, teksty.Count)
                    Assert.Contains("wydruk.xml", teksty(1))
                End Sub)
    End Sub

    ''' <summary>
    ''' Cancel on the first question picks the current order, and the answer to the orientation
    ''' question picks the report file.
    ''' </summary>
    <Theory>
    <InlineData(DialogResult.OK, "jk_pokaz_zlecen.rpt")>
    <InlineData(DialogResult.Cancel, "jk_pokaz_zlecen_poz.rpt")>
    Public Sub Druk_biezacego_zlecenia(ByVal orientacja As DialogResult, ByVal raport As String)
        NaWatku(Sub()
                    Przygotuj()
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Dim teksty As New List(Of String)
                    Odpowiadaj(teksty, DialogResult.Cancel, orientacja)
                    Dim pola = Wydruk(Sub() okno.ToolStripButton3.PerformClick())
                    Assert.Equal({"Wybierz rodzaj wydruku!", "Wybierz orientację wydruku!"}, teksty)
                    ' CRs are dropped so line endings don't matter; a field with one value per
                    ' work row holds those values on separate lines.
                    Assert.StartsWith(raport & vbLf & "zlecenie: Z001 Hala stalowa" & vbLf & "termin: " & Termin(10) & vbLf, pola.Replace(vbCr, ""))
                    Assert.Contains("wykonawca: Jan Spawacze" & vbLf & "Jan Spawacze" & vbLf & "Piotr Monterzy" & vbLf, pola.Replace(vbCr, ""))
                    Assert.Contains("przepracowane:  - 80" & vbLf & " - 60" & vbLf & " - 45" & vbLf, pola.Replace(vbCr, ""))
                    Assert.EndsWith("planowane_suma: 3" & vbLf & "zadane_suma: 180" & vbLf & "przepracowane_suma: 185" & vbLf & "wynik_suma: -5" & vbLf, pola.Replace(vbCr, ""))
                End Sub)
    End Sub

    <Fact>
    Public Sub Druk_z_ekranu_dwoch_ekranow()
        NaWatku(Sub()
                    ' Two screens with a 100 s display time, so nothing switches mid-test; this
                    ' path raises no message box, so none is answered.
                    Przygotuj(New Dictionary(Of String, String) From {{"Pokazuj jeden ekran <tak/nie>", "nie"}, {"Czas wyświetlania okna1 [s]", "100"}})
                    Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen.Show()
                    Dim pola = Wydruk(Sub() Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen2Em1.ToolStripButton3.PerformClick()).Replace(vbCr, "")
                    Assert.StartsWith("jk_pokaz_zlecen.rpt" & vbLf & "zlecenie: Z001 Hala stalowa" & vbLf, pola)
                    Assert.Contains("razem:  28 800 zł" & vbLf, pola)
                    Assert.EndsWith("wykonawca: Jan Spawacze" & vbLf & "Jan Spawacze" & vbLf & "Piotr Monterzy" & vbLf & vbLf & "zadane: 100" & vbLf & "50" & vbLf & "30" & vbLf & vbLf &
                                    "przepracowane: 80" & vbLf & "60" & vbLf & "45" & vbLf & vbLf & "wynik: 20" & vbLf & "-10" & vbLf & "-15" & vbLf & vbLf, pola)
                End Sub)
    End Sub

End Class
