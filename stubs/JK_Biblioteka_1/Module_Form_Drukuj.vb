' Replaces Module_Form_Drukuj of the outside JK_Biblioteka_1 library. The report engine is a
' renderer and is not rebuilt: this plain stand-in writes the report's file name and its fields,
' one "name: value" a line, to standard output.
Public Module Module_Form_Drukuj

    Public Sub Drukuj_Raport(ByVal raport As String, Optional ByVal drugi As String = "", Optional ByVal pola As ArrayList = Nothing, Optional ByVal podglad As Boolean = False)
        Console.WriteLine(raport)
        If pola Is Nothing Then Exit Sub
        For Each pole In pola
            Console.WriteLine(pole(0) & ": " & pole(1))
        Next
    End Sub

End Module
