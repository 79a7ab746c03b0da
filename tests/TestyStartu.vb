''' <summary>
''' Checks the state right after the display window is first shown: the first of two orders, its
''' three cards, the change timer and both form timers running.
''' </summary>
Public Class TestyStartu

    <Fact>
    Public Sub Start_pokazuje_pierwsze_zlecenie()
        NaWatku(Sub()
                    Przygotuj()
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Assert.Equal("Z001 Hala stalowa", okno.Label_Zlecenie.Text)
                    Assert.Equal("(1/2)", okno.Label_NRZlecenia.Text)
                    Assert.Equal(3, okno.FlowLayoutPanel111.Controls.Count)
                    Assert.Equal("Jan Spawacze", CType(okno.FlowLayoutPanel111.Controls(0), UserControl1).Label_Wykonawca.Text)
                    Assert.True(JKTimer.Enabled)
                    ' 30000 ms matches the default of 30 seconds per order that the settings grid
                    ' lists.
                    Assert.Equal(30000, JKTimer.Interval)
                    Assert.True(okno.Timer1.Enabled And okno.Timer2.Enabled)
                    okno.Close()
                End Sub)
    End Sub

End Class
