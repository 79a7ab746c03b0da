' Replaces Module_JK_Funkcje of the outside JK_Biblioteka_1 library.
Public Module Module_JK_Funkcje

    ''' <summary>
    ''' The path ending in a separator: unchanged when it already ends in \ or /, else with the
    ''' separator appended.
    ''' </summary>
    Public Function JK_Path_Separator(ByVal sciezka As String, ByVal separator As String) As String
        If sciezka.EndsWith("\") Or sciezka.EndsWith("/") Then Return sciezka
        Return sciezka & separator
    End Function

End Module
