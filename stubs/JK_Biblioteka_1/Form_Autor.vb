' Replaces Form_Autor of the outside JK_Biblioteka_1 library: an About box with the program's
' name and version.
Public Class Form_Autor

    Private Sub Form_Autor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label_Program.Text = Application.ProductName & " " & Application.ProductVersion
    End Sub

End Class
