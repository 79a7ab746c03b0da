''' <summary>
''' The new layout of the first result screen: each row a bar as long as its value.
''' </summary>
Public Class Form_wynik1_1

    Protected Overrides Function Wiersz(ByVal kto As String, ByVal wartosc As String, ByVal kolor As Color) As Control
        Return Pasek(kto, wartosc, kolor, Label_Tytul.Font)
    End Function

    ''' <summary>
    ''' The name on the left, then the bar in the threshold colour, 6 px to a unit of the value.
    ''' </summary>
    Friend Shared Function Pasek(ByVal kto As String, ByVal wartosc As String, ByVal kolor As Color, ByVal czcionka As Font) As Control
        Dim pozycja As New Panel With {.Size = New Size(960, 40)}
        pozycja.Controls.Add(New Label With {.Text = kto.Trim, .Font = czcionka, .Size = New Size(300, 38)})
        pozycja.Controls.Add(New Label With {.Text = wartosc.Trim, .Font = czcionka, .BackColor = kolor, .ForeColor = Color.White, .Location = New Point(310, 2), .Size = New Size(Math.Max(0, CInt(CDbl(wartosc) * 6)), 34)})
        Return pozycja
    End Function

End Class
