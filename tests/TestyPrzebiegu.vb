''' <summary>
''' Runs the display through several timer ticks and checks the screens shown between orders.
''' Przebieg calls JKTimer_Tick synchronously. Handlers registered beforehand through Obsluguj, or a
''' polling timer, record each results or photo screen while it is up. The asserts then compare the
''' recorded sequence and the state left behind: the shown order, hidden screens and running timers.
''' </summary>
Public Class TestyPrzebiegu

    ''' <summary>
    ''' Calls the tick handler directly, once per tick, without waiting for the timer interval.
    ''' </summary>
    Private Shared Sub Przebieg(ByVal ile_tykniec As Integer)
        For i = 1 To ile_tykniec
            JKTimer_Tick(JKTimer, EventArgs.Empty)
        Next
    End Sub

    <Theory>
    <InlineData("Tak", "Form_wynik1_1", "Form_wynik2_1")>
    <InlineData("Nie", "Form_wynik1", "Form_wynik2")>
    Public Sub Po_kazdym_przebiegu_ekrany_wynikow(ByVal nowe As String, ByVal pierwszy As String, ByVal drugi As String)
        NaWatku(Sub()
                    ' The new-style setting picks the _1 screen classes, which put the colour in
                    ' BackColor and size bars to the value; old-style screens colour the text
                    ' instead.
                    Dim folder = Przygotuj(New Dictionary(Of String, String) From {{"Ekrany po nowemu <Tak/Nie>", nowe}})
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Dim pokazane As New List(Of String)
                    ' Although typed for Form_wynik1, the handler also receives Form_wynik2 and
                    ' the _1 variants. It records each by type name, with one entry per row.
                    Dim zegar = Obsluguj(Of Form_wynik1)(
                        Sub(wynik)
                            Dim wiersze = wynik.FlowLayoutPanel1.Controls.Cast(Of Control).Select(Function(w) w.Controls(0).Text & " " & w.Controls(1).Text & " " & If(nowe = "Tak", w.Controls(1).BackColor, w.Controls(1).ForeColor).Name)
                            pokazane.Add(wynik.GetType.Name & ": " & String.Join(", ", wiersze))
                            ' Bar width is six pixels per unit: 45.5 gives 273.
                            If nowe = "Tak" Then Assert.All(wynik.FlowLayoutPanel1.Controls.Cast(Of Control), Sub(w) Assert.Equal(CInt(CDbl(w.Controls(1).Text) * 6), w.Controls(1).Width))
                            If TypeOf wynik Is Form_wynik2 Then Assert.Equal("Stan na " & Format(File.GetLastWriteTime(folder & "lista2.txt"), "dd.MM.yyyy HH:mm"), wynik.Label_Data.Text)
                        End Sub)
                    ' Four ticks over the two orders yield both results screens twice, in order,
                    ' and end back on Z001.
                    Przebieg(4)
                    zegar.Stop()
                    Dim wyniki1 = pierwszy & ": Jan 45.5 Red, Piotr 55 Blue, Anna 70 Green"
                    Dim wyniki2 = drugi & ": Brygada 1 30 Red, Brygada 2 90 Green"
                    Assert.Equal({wyniki1, wyniki2, wyniki1, wyniki2}, pokazane)
                    Assert.Equal("Z001 Hala stalowa", okno.Label_Zlecenie.Text)
                    Assert.False(Application.OpenForms.OfType(Of Form_wynik1).Any(Function(w) w.Visible))
                    Assert.True(JKTimer.Enabled And okno.Timer1.Enabled And okno.Timer2.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub Po_n_przebiegach_ekran_zdjec()
        NaWatku(Sub()
                    ' With the cycle count set to 0, two ticks are enough for the photo screen to
                    ' appear.
                    Dim folder = Przygotuj(New Dictionary(Of String, String) From {{"Wyświetlaj zdjecia1 po n cyklach zleceń", "0"}})
                    Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen.Show()
                    Dim obrazy As New List(Of String)
                    Dim ostatni As Image = Nothing
                    ' Polls every 20 ms and records an image only when it changes, so each picture
                    ' is listed once as its file name and width.
                    Dim zegar As New Windows.Forms.Timer With {.Interval = 20}
                    AddHandler zegar.Tick, Sub()
                                               For Each zdjecia In Application.OpenForms.OfType(Of Form_zdjecia1)()
                                                   If zdjecia.PictureBox1.Image IsNot Nothing And zdjecia.PictureBox1.Image IsNot ostatni Then
                                                       ostatni = zdjecia.PictureBox1.Image
                                                       obrazy.Add(Path.GetFileName(zdjecia.PictureBox1.ImageLocation) & " " & ostatni.Width)
                                                   End If
                                               Next
                                           End Sub
                    zegar.Start()
                    Przebieg(2)
                    ' The dated file name is built from today's day and month at assert time.
                    Assert.Equal({"obraz1.png 8", "brak.png 16", "imi_" & Format(Now, "ddMM") & ".jpg 8"}, obrazy)
                    Assert.Equal(0, _zdjecia1_cykl)
                    Assert.False(Application.OpenForms.OfType(Of Form_zdjecia1).Any(Function(z) z.Visible))

                    ' Rewriting ekrany.txt with a single entry leaves brak.png out of the next
                    ' run.
                    File.WriteAllText(folder & "ekrany.txt", "obraz1.png;1" & vbLf)
                    obrazy.Clear()
                    Przebieg(2)
                    zegar.Stop()
                    Assert.Equal({"obraz1.png 8", "imi_" & Format(Now, "ddMM") & ".jpg 8"}, obrazy)
                End Sub)
    End Sub

End Class
