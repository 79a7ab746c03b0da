' Replaces Form_Log_Serwer of the outside JK_Biblioteka_1 library: the settings dialog, one row
' a setting of DGV_Par_Dodatkowe with its current value.
Public Class Form_Log_Serwer

    Private Sub Form_Log_Serwer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        For Each parametr In DGV_Par_Dodatkowe
            DataGridView1.Rows.Add(parametr(0), Rejestr_Odczytaj(parametr(0)))
        Next
    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        DataGridView1.EndEdit()
        For Each wiersz As DataGridViewRow In DataGridView1.Rows
            Rejestr_Zapisz(wiersz.Cells(0).Value, If(wiersz.Cells(1).Value, "").ToString)
        Next
        DialogResult = DialogResult.OK
    End Sub

End Class
