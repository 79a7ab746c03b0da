''' <summary>
''' Drives the order display window through its handlers and checks what one order screen shows:
''' header labels, worker cards in FlowLayoutPanel111, their column totals, the description and the
''' progress bar. Each test prepares data with Przygotuj and shows the window inside NaWatku. It
''' then calls JKTimer_Tick directly to move to the next order. The settings passed in switch card
''' merging and rounding.
''' </summary>
Public Class TestyJednegoEkranu

    ''' <summary>
    ''' Nothing keeps the default settings; the settings are prepared before the shared form
    ''' instance is taken and shown.
    ''' </summary>
    Private Shared Function Pokaz(ByVal ustawienia As Dictionary(Of String, String)) As Form_PokazZlecen
        Przygotuj(ustawienia)
        Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
        okno.Show()
        Return okno
    End Function

    <Fact>
    Public Sub Karty_na_wiersz_z_zaokragleniem()
        NaWatku(Sub()
                    Dim okno = Pokaz(Nothing)
                    Assert.Equal("Z001 Hala stalowa", okno.Label_Zlecenie.Text)
                    Assert.Equal("200 h x 60 zł =  12 000", okno.Label_KRobocizny.Text.Trim)
                    Assert.Equal("4 800", okno.Label_Zysk.Text.Trim)
                    Assert.Equal("28 800 zł", okno.Label_Razem.Text.Trim)
                    Assert.Equal("10 dni", okno.Label_DoKonca.Text)
                    ' Each card reads name|hours|a|b|difference, where the difference is a minus b
                    ' and a trailing ! marks a negative one: 100-80=20, 50-60=-10!. Jan has two
                    ' cards because merging is off.
                    Assert.Equal({"Jan Spawacze|2|100|80|20", "Jan Spawacze|1|50|60|-10!", "Piotr Monterzy|0|30|45|-15!"}, Karty(okno.FlowLayoutPanel111))
                    ' Totals sum each column over all cards: 100+50+30=180, 80+60+45=185,
                    ' 20-10-15=-5, and the rounded hours 2+1+0=3.
                    Assert.Equal({"-5", "180", "185", "3"}, {okno.Label_Razem1.Text, okno.Label_Razem11.Text, okno.Label_Razem111.Text, okno.Label_Razem1111.Text})
                    Assert.Equal("Kontrakt dla firmy ACME. Waga całkowita 1500kg. Technolog prowadzący: Nowak, Mistrz prowadzący: Kowalski" & vbCrLf & vbCrLf & "Spawanie konstrukcji hali.", okno.Label_OpisZlecenia.Text)
                    Assert.Equal(45, okno.ProgressBar1.Value)

                    ' Keeps the first card so that, after the switch, it can be shown to be
                    ' disposed and not just removed.
                    Dim stara = okno.FlowLayoutPanel111.Controls(0)
                    JKTimer_Tick(JKTimer, EventArgs.Empty)
                    Assert.True(stara.IsDisposed)
                    Assert.Equal("(2/2)", okno.Label_NRZlecenia.Text)
                    Assert.Equal("-3 dni", okno.Label_DoKonca.Text)
                    Assert.Equal({"Anna Lakiernicy|1|40|16|24"}, Karty(okno.FlowLayoutPanel111))
                    Assert.Equal(80, okno.ProgressBar1.Value)
                    Assert.StartsWith("Kontrakt dla firmy Budex.", okno.Label_OpisZlecenia.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Karty_laczone_na_pracownika()
        NaWatku(Sub()
                    ' With merging, Jan's cards become one: 150-140=10, and his hours
                    ' 1.667+0.833=2.5 show as 2. The hours total drops from 3 to 2 while the money
                    ' totals stay the same.
                    Dim okno = Pokaz(New Dictionary(Of String, String) From {{"Czy łączyć karty dla zlecenia <tak/nie>", "tak"}})
                    Assert.Equal({"Jan Spawacze|2|150|140|10", "Piotr Monterzy|0|30|45|-15!"}, Karty(okno.FlowLayoutPanel111))
                    Assert.Equal({"-5", "180", "185", "2"}, {okno.Label_Razem1.Text, okno.Label_Razem11.Text, okno.Label_Razem111.Text, okno.Label_Razem1111.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub Karty_bez_zaokraglania_i_suma_godzin_za_kazdym_razem_ta_sama()
        NaWatku(Sub()
                    Dim okno = Pokaz(New Dictionary(Of String, String) From {{"Czy zaokrąglać <tak/nie>", "nie"}})
                    ' Without rounding, the values keep three decimals, and 1.667+0.833+0.500 add
                    ' up to the same 3 as the rounded hours.
                    Assert.Equal({"Jan Spawacze|1.667|100.000|80.000|20.000", "Jan Spawacze|0.833|50.000|60.000|-10.000!", "Piotr Monterzy|0.500|30.000|45.000|-15.000!"}, Karty(okno.FlowLayoutPanel111))
                    Assert.Equal({"-5.000", "180.000", "185.000", "3.000"}, {okno.Label_Razem1.Text, okno.Label_Razem11.Text, okno.Label_Razem111.Text, okno.Label_Razem1111.Text})
                    JKTimer_Tick(JKTimer, EventArgs.Empty)
                    Assert.Equal({"Anna Lakiernicy|0.800|40.000|15.500|24.500"}, Karty(okno.FlowLayoutPanel111))
                    Assert.Equal("0.800", okno.Label_Razem1111.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Listy_przewijaja_sie()
        NaWatku(Sub()
                    Dim folder = Przygotuj()
                    ' Thirty issued lines for Z001 and a sixty-line description overfill both
                    ' panels, so Czekaj waits until each has scrolled past 20.
                    For i = 1 To 30
                        File.AppendAllText(folder & "wydane.txt", "Z001;D;" & i & ";Jan" & vbLf)
                    Next
                    File.WriteAllText(folder & "Z001.txt", String.Join(vbCrLf, Enumerable.Repeat("Opis zlecenia.", 60)))
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Assert.True(Czekaj(Function() okno.FlowLayoutPanel111.VerticalScroll.Value > 20 And okno.FlowLayoutPanel2.VerticalScroll.Value > 20))
                End Sub)
    End Sub

End Class
