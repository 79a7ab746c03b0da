' Replaces Form_Komunikat_Module of the outside JK_Biblioteka_1 library: a modal message in the
' named colour, with the buttons that are asked for; the icons are not drawn.
Public Module Form_Komunikat_Module

    Public Function Komunikat(ByVal kolor As String, ByVal ikona As String, ByVal tytul As String, ByVal tresc As String, Optional ByVal ok_tekst As String = "", Optional ByVal ok_ikona As String = "", Optional ByVal anuluj_tekst As String = "", Optional ByVal anuluj_ikona As String = "") As DialogResult
        Using okno As New Form_Komunikat
            okno.Text = tytul
            okno.Label_Tresc.Text = tresc
            okno.BackColor = If(kolor = "Czerwone", Color.LightCoral, If(kolor = "Zielone", Color.LightGreen, SystemColors.Control))
            okno.Button_OK.Visible = ok_tekst <> "" Or ok_ikona <> ""
            okno.Button_OK.Text = If(ok_tekst <> "", ok_tekst, "OK")
            okno.Button_Anuluj.Visible = anuluj_tekst <> "" Or anuluj_ikona <> ""
            okno.Button_Anuluj.Text = If(anuluj_tekst <> "", anuluj_tekst, "Anuluj")
            Return okno.ShowDialog()
        End Using
    End Function

End Module
