''' <summary>
''' Builds one XML document in memory from a list of orders and their parallel lists of job rows,
''' then saves it to a fixed file. Each order becomes a PozZlecenie element holding its fields,
''' followed by one PozWykonanie element per job row. If writing fails, the exception message is
''' passed to Komunikat.
''' </summary>
Module Module_XML

    ''' <summary>
    ''' wykonania is parallel to zlecenia: entry i holds the jobs of order i, so it needs at least
    ''' zlecenia.Count entries.
    ''' </summary>
    Sub Generuj_XML(ByVal zlecenia As ArrayList, ByVal wykonania As ArrayList)
        Dim xml As String
        xml = "<?xml version=""1.0"" encoding=""Windows-1250""?>" + vbCrLf
        xml = xml & "<JK_Pokaz_Zlecen_www_garlato_pl>" & vbCrLf

        For i As Integer = 0 To zlecenia.Count - 1
            xml = xml & "<PozZlecenie>" & vbCrLf

            ' Each field is a pair: element (0) is used unchanged as the tag name, and only
            ' element (1) is escaped as the text.
            Dim pola As ArrayList = CType(zlecenia(i), ArrayList)
            For j As Integer = 0 To pola.Count - 1
                xml = xml & "<" & pola(j)(0) & ">" & _
                                  System.Security.SecurityElement.Escape(CStr(pola(j)(1))) & _
                               "</" & pola(j)(0) & ">" & vbCrLf
            Next

            Dim wiersze As ArrayList = CType(wykonania(i), ArrayList)
            For j As Integer = 0 To wiersze.Count - 1
                xml = xml & "<PozWykonanie>" & vbCrLf
                Dim wiersz() As Object = wiersze(j)
                'poz 1-3 >> te dane nie są teraz w tabeli WYKONANE
                For k As Integer = 1 To wiersz.Count - 1
                    ' Tag numbers follow array indices, so a row of four values gives p1 to p3,
                    ' and element 0 is never written.
                    xml = xml & "<p" & k & ">" & _
                                    System.Security.SecurityElement.Escape(CStr(wiersz(k))) & _
                                  "</p" & k & ">" & vbCrLf
                Next
                xml = xml & "</PozWykonanie>" & vbCrLf
            Next

            xml = xml & "</PozZlecenie>" & vbCrLf
        Next
        xml = xml & "</JK_Pokaz_Zlecen_www_garlato_pl>" & vbCrLf

        Try
            ' False overwrites any existing file. Encoding.Default uses the system ANSI code page,
            ' so the bytes match the declared Windows-1250 only on such systems.
            Dim plik As New System.IO.StreamWriter("c:\JK_Pokaz_Zlecen\wydruk.xml", False, System.Text.Encoding.Default)
            plik.Write(xml)

            plik.Close()
        Catch ex As Exception
            Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", ex.Message, , "ICO_OK")
        End Try

    End Sub

End Module
