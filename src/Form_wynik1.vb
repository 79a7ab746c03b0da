''' <summary>
''' The result screen shown after each full pass: one row a line of lista.txt, the value in the
''' colour of its threshold. It closes itself after its time, and as the same default instance is
''' shown again after every pass, it refills its rows and restarts the timer each time it shows.
''' </summary>
Public Class Form_wynik1

    Protected Overridable Function Wiersze() As ArrayList
        Return _wydajnosc1
    End Function

    Protected Overridable Function Czas_Wyswietlania() As String
        Return "Czas wyświetlania okna wynik 1 [s]"
    End Function

    Private Sub Form_wynik1_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        For i = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            FlowLayoutPanel1.Controls(i).Dispose()
        Next
        FlowLayoutPanel1.Controls.Clear()
        For Each pozycja In Wiersze()
            FlowLayoutPanel1.Controls.Add(Wiersz(pozycja(0), pozycja(1), Kolor_Progu(pozycja(1))))
        Next
        Timer1.Interval = CInt(JK_Rejestry.Rejestr_Odczytaj(Czas_Wyswietlania())) * 1000
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Below "Próg poniżej" the colour "Próg poniżej - kolor", above "Próg powyżej" the colour
    ''' "Próg powyżej - kolor", else "Próg pomiędzy - kolor".
    ''' </summary>
    Public Shared Function Kolor_Progu(ByVal wartosc As String) As Color
        If CDbl(wartosc) < CDbl(JK_Rejestry.Rejestr_Odczytaj("Próg poniżej")) Then
            Return Color.FromName(JK_Rejestry.Rejestr_Odczytaj("Próg poniżej - kolor"))
        ElseIf CDbl(wartosc) > CDbl(JK_Rejestry.Rejestr_Odczytaj("Próg powyżej")) Then
            Return Color.FromName(JK_Rejestry.Rejestr_Odczytaj("Próg powyżej - kolor"))
        End If
        Return Color.FromName(JK_Rejestry.Rejestr_Odczytaj("Próg pomiędzy - kolor"))
    End Function

    ''' <summary>
    ''' One row: who on the left, the value in its colour on the right.
    ''' </summary>
    Protected Overridable Function Wiersz(ByVal kto As String, ByVal wartosc As String, ByVal kolor As Color) As Control
        Dim pozycja As New Panel With {.Size = New Size(960, 40)}
        pozycja.Controls.Add(New Label With {.Text = kto.Trim, .Font = Label_Tytul.Font, .Size = New Size(700, 38)})
        pozycja.Controls.Add(New Label With {.Text = wartosc.Trim, .Font = Label_Tytul.Font, .ForeColor = kolor, .Location = New Point(710, 0), .Size = New Size(240, 38), .TextAlign = ContentAlignment.TopRight})
        Return pozycja
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Close()
    End Sub

End Class
