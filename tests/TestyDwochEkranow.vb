''' <summary>
''' Checks the two-screen mode. The first screen shows an order's figures with one card per work
''' row, and the second shows its description. Each screen gives way to the other when its display
''' time runs out, and the next order appears after the second. The other test checks the button
''' that switches between one screen and two, and the setting it writes.
''' </summary>
Public Class TestyDwochEkranow

    <Fact>
    Public Sub Dwa_ekrany_na_zmiane_kolejne_zlecenia()
        NaWatku(Sub()
                    ' One-second display times let Czekaj, with its 10 s limit, see both switches.
                    Przygotuj(New Dictionary(Of String, String) From {{"Pokazuj jeden ekran <tak/nie>", "nie"}, {"Czas wyświetlania okna1 [s]", "1"}, {"Czas wyświetlania okna2 [s]", "1"}})
                    Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen.Show()
                    Dim em1 = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen2Em1
                    Dim em2 = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen2Em2
                    Assert.True(em1.Visible)
                    Assert.Equal({"Z001 Hala stalowa", "(1/2)", "28 800 zł"}, {em1.Label_Zlecenie.Text, em1.Label_NRZlecenia.Text, em1.Label_Razem.Text.Trim})
                    Dim karty = em1.FlowLayoutPanel1.Controls.Cast(Of UserControl2).ToList()
                    Assert.Equal({"Jan Spawacze 100 80 20", "Jan Spawacze 50 60 -10", "Piotr Monterzy 30 45 -15"}, karty.Select(Function(k) k.Label_Wykonawca.Text & " " & k.Label_Zadane.Text & " " & k.Label_Przepr.Text & " " & k.Label_Wynik.Text))
                    ' The loss mark shows on both rows with a negative result, -10 and -15.
                    Assert.Equal({False, True, True}, karty.Select(Function(k) k.Label_Strata.Visible))
                    Assert.Equal(Color.Red, karty(2).Label_Wynik.ForeColor)
                    ' The totals are planned 180 (100+50+30) and done 185 (80+60+45), giving -5,
                    ' so the screen's own loss mark shows as well.
                    Assert.Equal({"-5", "180", "185"}, {em1.Label_Razem1.Text, em1.Label_Razem11.Text, em1.Label_Razem111.Text})
                    Assert.True(em1.Label_Strata.Visible)
                    ' The text joins the client, weight, technologist and master from
                    ' zlecenie.txt, then a blank line, then the contents of Z001.txt.
                    Assert.Equal("Kontrakt dla firmy ACME. Waga całkowita 1500kg. Technolog prowadzący: Nowak, Mistrz prowadzący: Kowalski" & vbCrLf & vbCrLf & "Spawanie konstrukcji hali.", em2.Label_OpisZlecenia.Text)

                    Assert.True(Czekaj(Function() em2.Visible And Not em1.Visible))
                    Assert.True(em2.Timer2.Enabled)
                    Assert.True(Czekaj(Function() em1.Visible And Not em2.Visible))
                    Assert.Equal({"Z002 Most", "(2/2)"}, {em1.Label_Zlecenie.Text, em1.Label_NRZlecenia.Text})
                    Assert.Equal("Z002 Most", em2.Label_Zlecenie.Text)
                    ' The cards of Z001 are disposed when the next order fills the panel.
                    Assert.True(karty(0).IsDisposed)
                    Assert.True(em1.Timer1.Enabled)
                    ' The single-screen timer stays off in two-screen mode.
                    Assert.False(JKTimer.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub Przycisk_1_2_przelacza_w_obie_strony()
        NaWatku(Sub()
                    ' The default setting here is one screen, and the 100 s display times keep the
                    ' timers from switching screens during the checks.
                    Przygotuj(New Dictionary(Of String, String) From {{"Czas wyświetlania okna1 [s]", "100"}, {"Czas wyświetlania okna2 [s]", "100"}})
                    Dim formy = Global.JK_Pokaz_Zlecen.My.MyProject.Forms
                    Dim jeden = formy.Form_PokazZlecen
                    jeden.Show()
                    ' Switching to two screens stores NIE, disposes the single-screen form and
                    ' shows the first order on the first screen.
                    jeden.ToolStripButton1.PerformClick()
                    Assert.Equal("NIE", JK_Rejestry.Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>"))
                    Assert.True(jeden.IsDisposed)
                    Assert.True(formy.Form_PokazZlecen2Em1.Visible)
                    Assert.Equal("Z001 Hala stalowa", formy.Form_PokazZlecen2Em1.Label_Zlecenie.Text)

                    formy.Form_PokazZlecen2Em1.ToolStripButton1.PerformClick()
                    Assert.Equal("TAK", JK_Rejestry.Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>"))
                    Assert.False(formy.Form_PokazZlecen2Em1.Visible)
                    Assert.True(formy.Form_PokazZlecen.Visible And JKTimer.Enabled And formy.Form_PokazZlecen.Timer1.Enabled)
                    Assert.Equal("Z001 Hala stalowa", formy.Form_PokazZlecen.Label_Zlecenie.Text)

                    ' Set back to NIE so that the second screen's button is seen writing TAK
                    ' again.
                    JK_Rejestry.Rejestr_Zapisz("Pokazuj jeden ekran <tak/nie>", "NIE")
                    formy.Form_PokazZlecen2Em2.Show()
                    formy.Form_PokazZlecen2Em2.ToolStripButton1.PerformClick()
                    ' The second screen's button stops its Timer3 as well as hiding the screen.
                    Assert.False(formy.Form_PokazZlecen2Em2.Visible Or formy.Form_PokazZlecen2Em2.Timer3.Enabled)
                    Assert.Equal("TAK", JK_Rejestry.Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>"))
                    Assert.True(formy.Form_PokazZlecen.Visible)
                End Sub)
    End Sub

End Class
