' Replaces JK_Rejestry of the outside JK_Biblioteka_1 library: the program's settings, kept in the
' registry under HKEY_CURRENT_USER\Software\<program name>.
Imports Microsoft.Win32

Public Module JK_Rejestry

    Private Function Klucz() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey("Software\" & Application.ProductName)
    End Function

    ''' <summary>
    ''' The stored value; else the default registered for the name in DGV_Par_Dodatkowe; else "".
    ''' </summary>
    Public Function Rejestr_Odczytaj(ByVal nazwa As String) As String
        Using k = Klucz()
            Dim wartosc = k.GetValue(nazwa)
            If wartosc IsNot Nothing Then Return wartosc.ToString
        End Using
        If DGV_Par_Dodatkowe IsNot Nothing Then
            For Each parametr In DGV_Par_Dodatkowe
                If parametr(0) = nazwa Then Return parametr(1).ToString
            Next
        End If
        Return ""
    End Function

    Public Sub Rejestr_Zapisz(ByVal nazwa As String, ByVal wartosc As String)
        Using k = Klucz()
            k.SetValue(nazwa, wartosc)
        End Using
    End Sub

    Public Function Rejestr_Czy_jest(ByVal nazwa As String) As Boolean
        Using k = Klucz()
            Return k.GetValue(nazwa) IsNot Nothing
        End Using
    End Function

End Module
