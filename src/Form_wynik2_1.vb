''' <summary>
''' The new layout of the second result screen, drawn as Form_wynik1_1 draws its rows.
''' </summary>
Public Class Form_wynik2_1

    Protected Overrides Function Wiersz(ByVal kto As String, ByVal wartosc As String, ByVal kolor As Color) As Control
        Return Form_wynik1_1.Pasek(kto, wartosc, kolor, Label_Tytul.Font)
    End Function

End Class
