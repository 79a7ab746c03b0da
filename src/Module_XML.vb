Module Module_XML

    ''' <summary>
    ''' _pom2 is parallel to _pom: entry _i holds the jobs of order _i, so it needs at least
    ''' _pom.Count entries.
    ''' </summary>
    Sub Generuj_XML(ByVal _pom As ArrayList, ByVal _pom2 As ArrayList)
        Dim _str As String
        _str = "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "Windows-1250" + Chr(34) + "?>" + Chr(13) + Chr(10)
        _str = _str & "<JK_Pokaz_Zlecen_www_garlato_pl>" & Chr(13) + Chr(10)

        For _i As Integer = 0 To _pom.Count - 1
            _str = _str & "<PozZlecenie>" & Chr(13) + Chr(10)

            Dim _pom_s As ArrayList = CType(_pom(_i), ArrayList)
            For _ii As Integer = 0 To _pom_s.Count - 1
                ' Each field is a pair: item 0 becomes the tag name and item 1 its text.
                _str = _str & "<" & (_pom(_i)(_ii))(0) & ">" & _
                                  System.Security.SecurityElement.Escape(CStr((_pom(_i)(_ii))(1))) & _
                               "</" & (_pom(_i)(_ii))(0) & ">" & Chr(13) + Chr(10)
            Next

            Dim _pom_s2 As ArrayList = CType(_pom2(_i), ArrayList)
            For _ii As Integer = 0 To _pom_s2.Count - 1
                _str = _str & "<PozWykonanie>" & Chr(13) + Chr(10)
                Dim _pom_s3() As Object = _pom_s2(_ii)
                'poz 1-3 >> te dane nie są teraz w tabeli WYKONANE
                For _iii As Integer = 1 To _pom_s3.Count - 1
                    ' Tags are named p1, p2 and so on by position, so item 0 is never written.
                    _str = _str & "<" & "p" & CStr(_iii) & ">" & _
                                    System.Security.SecurityElement.Escape(CStr(_pom_s3(_iii))) & _
                                  "</" & "p" & _iii & ">" & Chr(13) + Chr(10)
                Next
                _str = _str & "</PozWykonanie>" & Chr(13) + Chr(10)
            Next

            _str = _str & "</PozZlecenie>" & Chr(13) + Chr(10)
        Next
        _str = _str & "</JK_Pokaz_Zlecen_www_garlato_pl>" & Chr(13) + Chr(10)

        Try
            ' False overwrites the file on each call, and the system code page must be 1250 to
            ' match the header.
            Dim _w As New System.IO.StreamWriter("c:\JK_Pokaz_Zlecen\wydruk.xml", False, System.Text.Encoding.Default)
            _w.Write(_str)

            _w.Close()
        Catch ex As Exception
            Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", ex.Message, , "ICO_OK")
        End Try

    End Sub

End Module
