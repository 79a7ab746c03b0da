''' <summary>
''' The second result screen: the rows of lista2.txt and the date of that file.
''' </summary>
Public Class Form_wynik2

    Protected Overrides Function Wiersze() As ArrayList
        Return _wydajnosc2
    End Function

    Protected Overrides Function Czas_Wyswietlania() As String
        Return "Czas wyświetlania okna wynik 2 [s]"
    End Function

    Private Sub Form_wynik2_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        Label_Data.Text = "Stan na " & Format(data_pliku, "dd.MM.yyyy HH:mm")
    End Sub

End Class
