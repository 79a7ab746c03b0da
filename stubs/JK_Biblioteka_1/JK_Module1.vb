' Replaces JK_Module1 of the outside JK_Biblioteka_1 library. There is no database here
' (_Czy_Jest_SQL is False): Ustal_Connection only makes sure that the settings are there.
Public Module JK_Module1

    ''' <summary>
    ''' The settings the program uses: pairs of name and default value.
    ''' </summary>
    Public DGV_Par_Dodatkowe As New ArrayList
    Public _Wspolpraca_Z_Optima As Boolean
    Public _Czy_Jest_SQL As Boolean
    Public _Sprawdzac_Wersje As Boolean

    ''' <summary>
    ''' On the first start, with no setting stored, the settings dialog opens. The form's Tag
    ''' becomes True when the settings are there, False when the user cancelled the dialog.
    ''' </summary>
    Public Sub Ustal_Connection(ByVal formularz As Form)
        For Each parametr In DGV_Par_Dodatkowe
            If Rejestr_Czy_jest(parametr(0)) Then
                formularz.Tag = True
                Exit Sub
            End If
        Next
        Using ustawienia As New Form_Log_Serwer
            formularz.Tag = ustawienia.ShowDialog() = DialogResult.OK
        End Using
    End Sub

End Module
