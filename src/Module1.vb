' Loads semicolon-delimited text files from one folder into public ArrayLists that the rest of the
' program shares. The folder comes from JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT").
' Each loader clears its list, opens its file with the system default encoding, and usually skips
' one header line. It then appends each remaining line until the end of the file. start runs every
' loader except wczytaj_zdjecia1, and no loader reads another's list, so their order has no
' effect. All errors are swallowed, so a file that can't be opened leaves its list empty.
Imports System.IO
Imports JK_Biblioteka_1
Partial Public Module Module1

    ''' <summary>
    ''' Set only by wczytaj_wydajnosc2 to the last-write time of lista2.txt. It keeps its previous
    ''' value when that file can't be opened, because the assignment comes after the StreamReader is
    ''' created.
    ''' </summary>
    Public data_pliku As DateTime
    Public KierunekScrollWDol As Boolean = True
    Public KierunekScrollWDol2 As Boolean = True
    Public Szybkosc As Integer = 5
    Public PokazujEkran1 As Integer = 10
    Public PokazujEkran2 As Integer = 10

    Public WithEvents JKTimer As New Timer


    Public start_apl As Boolean = True
    Public _zaawans As New ArrayList
    Public _zdjecia1 As New ArrayList
    ''' <summary>
    ''' Unlike the NR counters below, this is not reset when wczytaj_zdjecia1 reloads its list.
    ''' </summary>
    Public _zdjecia1_cykl As Integer = 0
    Public _wydajnosc1 As New ArrayList
    Public _wydajnosc2 As New ArrayList
    Public _aktualne As New ArrayList
    ''' <summary>
    ''' Each NR counter starts at 0 and is set back to 0 by its list's loader, so any position it
    ''' holds restarts whenever that list is reloaded.
    ''' </summary>
    Public _aktualneNR As Integer = 0
    Public _material As New ArrayList
    Public _materialNR As Integer = 0
    Public _usluga As New ArrayList
    Public _uslugaNR As Integer = 0
    Public _zlecenie As New ArrayList
    Public _zlecenieNR As Integer = 0
    Public _wydanie As New ArrayList
    Public _wydanieNR As Integer = 0
    Public _rozlicz As New ArrayList
    Public _rozliczNR As Integer = 0
    Public _brygady As New ArrayList
    Public _brygadyNR As Integer = 0


    ''' <summary>
    ''' Reloads nine lists but not _zdjecia1, which needs its own call to wczytaj_zdjecia1.
    ''' </summary>
    Public Sub start()
        wczytaj_zaawans()
        wczytaj_aktualne()
        wczytaj_brygady()
        wczytaj_rozlicz()
        wczytaj_wydanie()
        wczytaj_zlecenie()
        wczytaj_wydajnosc1()
        wczytaj_wydajnosc2()
        wczytaj_material()
        wczytaj_usluga()
    End Sub


    Public Sub wczytaj_zaawans()
        ' Clearing before opening means a failed open leaves the list empty rather than keeping
        ' the old contents.
        _zaawans.Clear()
        Dim objReader As StreamReader
        Try
            ' This loader does not skip a header line. The folder goes through JK_Path_Separator
            ' with "\" before the file name is appended.
            objReader = New StreamReader(JK_Path_Separator(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") & "zaawans.txt", System.Text.Encoding.Default)
            ' The loop has no exit test of its own. At end of file ReadLine returns Nothing, Split
            ' on it throws, and the empty Catch ends the load with every earlier line kept. Each
            ' entry is one line's field array, so "a;b;" gives three items, the last one empty.
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _zaawans.Add(pozycja)
            Loop
        Catch ex As Exception

        End Try
        ' This needs its own Try because objReader is still Nothing if the constructor threw. It
        ' also closes the file after the loop has ended by an exception.
        Try
            objReader.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Reads ekrany.txt the same way as wczytaj_zaawans: no header skip, and every line is stored
    ''' as a field array.
    ''' </summary>
    Public Sub wczytaj_zdjecia1()
        _zdjecia1.Clear()
        Dim objReader As StreamReader
        Try
            objReader = New StreamReader(JK_Path_Separator(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") & "ekrany.txt", System.Text.Encoding.Default)
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _zdjecia1.Add(pozycja)
            Loop
        Catch ex As Exception

        End Try
        Try
            objReader.Close()
        Catch ex As Exception

        End Try
    End Sub


    Public Sub wczytaj_wydajnosc1()
        _wydajnosc1.Clear()
        Dim objReader As StreamReader
        Try
            ' A "\" is appended whenever the last backslash in the path is not its first
            ' character, whether or not the path already ends with one. For example, "C:\dane" has
            ' its last backslash at 3, giving "C:\dane\lista.txt".
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "lista.txt", System.Text.Encoding.Default)
            ' Discards the first line as a header. An empty file makes the loop's first ReadLine
            ' return Nothing, so the list stays empty.
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _wydajnosc1.Add(pozycja)
            Loop
        Catch ex As Exception

        End Try
        Try
            objReader.Close()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub wczytaj_wydajnosc2()
        _wydajnosc2.Clear()
        Dim objReader As StreamReader
        Try
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "lista2.txt", System.Text.Encoding.Default)

            Dim f_Info As System.IO.FileInfo
            ' The folder is read again here to build the same path, and its FileInfo supplies the
            ' timestamp.
            f_Info = FileIO.FileSystem.GetFileInfo((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "lista2.txt")

            data_pliku = f_Info.LastWriteTime

            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _wydajnosc2.Add(pozycja)
            Loop
        Catch ex As Exception

        End Try
        Try
            objReader.Close()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub wczytaj_aktualne()
        ' Only this loader and the five after it reset their NR counter.
        _aktualneNR = 0
        _aktualne.Clear()
        Dim objReader As StreamReader
        Try
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "aktualne.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                ' Only the trimmed first field of each line is stored, as a String rather than an
                ' array. A blank line therefore adds "".
                _aktualne.Add(pozycja(0).Trim())
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub wczytaj_material()
        _materialNR = 0
        _material.Clear()
        Dim objReader As StreamReader
        Try
            ' Same header-skipping pattern as wczytaj_wydajnosc1, with each line stored as a field
            ' array.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "material.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _material.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub wczytaj_usluga()
        _uslugaNR = 0
        _usluga.Clear()
        Dim objReader As StreamReader
        Try
            ' Same pattern as wczytaj_material, reading usluga.txt.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "usluga.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _usluga.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub wczytaj_zlecenie()
        _zlecenieNR = 0
        _zlecenie.Clear()
        Dim objReader As StreamReader
        Try
            ' Same pattern, reading zlecenie.txt.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "zlecenie.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _zlecenie.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub wczytaj_wydanie()
        _wydanieNR = 0
        _wydanie.Clear()
        Dim objReader As StreamReader
        Try
            ' The file name is wydane.txt, which differs from the list name _wydanie.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "wydane.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _wydanie.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub wczytaj_rozlicz()
        _rozliczNR = 0
        _rozlicz.Clear()
        Dim objReader As StreamReader
        Try
            ' Same header-skipping pattern, reading rozlicz.txt into _rozlicz.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "rozlicz.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _rozlicz.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub wczytaj_brygady()
        _brygadyNR = 0
        _brygady.Clear()
        Dim objReader As StreamReader
        Try
            ' Same pattern, reading brygady.txt. start calls this loader third.
            objReader = New StreamReader((JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") <> 1, "\", "")).ToString & "brygady.txt", System.Text.Encoding.Default)
            objReader.ReadLine()
            Do While True
                Dim pozycja As String() = objReader.ReadLine.Split(";")
                _brygady.Add(pozycja)
            Loop
        Catch ex As Exception
        End Try
        Try
            objReader.Close()
        Catch ex As Exception
        End Try
    End Sub

End Module
