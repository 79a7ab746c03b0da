''' <summary>
''' Tests the settings window and the display's toolbar buttons. Obsluguj registers a handler for
''' the next Form_Log_Serwer or Form_Autor before the action that opens it. The handler finds the
''' DataGridView1 grid by name through Kontrolka, reads or edits it, and confirms with Button_OK.
''' The stored values are then read back through JK_Rejestry.
''' </summary>
Public Class TestyUstawien

    ''' <summary>
    ''' Sets column 1 of every row whose column 0 equals the name; a name not in the grid changes
    ''' nothing.
    ''' </summary>
    Private Shared Sub Ustaw(ByVal ustawienia As Form_Log_Serwer, ByVal nazwa As String, ByVal wartosc As String)
        For Each wiersz As DataGridViewRow In Kontrolka(Of DataGridView)(ustawienia, "DataGridView1").Rows
            If wiersz.Cells(0).Value = nazwa Then wiersz.Cells(1).Value = wartosc
        Next
    End Sub

    <Fact>
    Public Sub Pierwszy_start_pyta_o_ustawienia()
        NaWatku(Sub()
                    Dim folder = Przygotuj()
                    ' Clearing the stored settings makes showing the window open the settings form
                    ' first. The handler fills that form with the data folder.
                    Wyczysc_Ustawienia()
                    Dim nazwy As New List(Of String)
                    Obsluguj(Of Form_Log_Serwer)(Sub(ustawienia)
                                                     For Each wiersz As DataGridViewRow In Kontrolka(Of DataGridView)(ustawienia, "DataGridView1").Rows
                                                         nazwy.Add(wiersz.Cells(0).Value & "=" & wiersz.Cells(1).Value)
                                                     Next
                                                     Ustaw(ustawienia, "Ścieżka do plików TXT", folder)
                                                     Kontrolka(Of Button)(ustawienia, "Button_OK").PerformClick()
                                                 End Sub)
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    ' Eighteen rows are offered, each recorded as name=value before any edit.
                    Assert.Equal(18, nazwy.Count)
                    Assert.Contains("Czas zmiany zlecenia [s]=30", nazwy)
                    Assert.Equal(True, okno.Tag)
                    Assert.Equal(folder, JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"))
                    Assert.Equal("Z001 Hala stalowa", okno.Label_Zlecenie.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Konfiguracja_zapisuje_zmiany_i_pokazuje_uwage()
        NaWatku(Sub()
                    Przygotuj()
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Obsluguj(Of Form_Log_Serwer)(Sub(ustawienia)
                                                     Ustaw(ustawienia, "Czas zmiany zlecenia [s]", "45")
                                                     Kontrolka(Of Button)(ustawienia, "Button_OK").PerformClick()
                                                 End Sub)
                    Dim teksty As New List(Of String)
                    ' Odpowiadaj answers the following message box with OK and stores its text, so
                    ' the restart notice can be checked.
                    Odpowiadaj(teksty, DialogResult.OK)
                    okno.TSB_Konfiguracja.PerformClick()
                    Assert.Equal("45", JK_Rejestry.Rejestr_Odczytaj("Czas zmiany zlecenia [s]"))
                    Assert.Equal({"Aby zmiany zostały wprowadzone uruchom ponownie aplikację!"}, teksty)
                    ' The form timers run again once the configuration window closes.
                    Assert.True(okno.Timer1.Enabled And okno.Timer2.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub Autor_otwiera_okno_o_programie()
        NaWatku(Sub()
                    Przygotuj()
                    Dim okno = Global.JK_Pokaz_Zlecen.My.MyProject.Forms.Form_PokazZlecen
                    okno.Show()
                    Dim otwarte = 0
                    ' The handler closes the window and counts its calls, proving one click opens
                    ' it exactly once.
                    Obsluguj(Of Form_Autor)(Sub(autor)
                                                otwarte += 1
                                                autor.Close()
                                            End Sub)
                    okno.TSB_Autor.PerformClick()
                    Assert.Equal(1, otwarte)
                End Sub)
    End Sub

End Class
