' Runs a timed slideshow of the pictures listed in _zdjecia1, then shows one extra picture named
' after today's date, then closes. Load resets the counters, fills the list and starts Timer1.
' Each tick loads the next file from the folder read through Rejestr_Odczytaj and sets the next
' interval.
Imports JK_Biblioteka_1.JK_Rejestry
Imports JK_Biblioteka_1.Module_JK_Funkcje

Public Class Form_zdjecia1
    Dim numer_zdjecia As Integer = 0
    Dim imi_pokazane As Boolean = False

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each entry holds a file name at index 0 and a time in seconds at index 1. numer_zdjecia
        ' counts the pictures shown so far.
        If _zdjecia1.Count > 0 And numer_zdjecia < _zdjecia1.Count Then
            numer_zdjecia += 1
            Try
                PictureBox1.Load(JK_Biblioteka_1.Module_JK_Funkcje.JK_Path_Separator(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") & _zdjecia1(numer_zdjecia - 1)(0))
                Timer1.Interval = _zdjecia1(numer_zdjecia - 1)(1) * 1000
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                PictureBox1.Refresh()
            Catch ex As Exception
                ' On a load failure the interval from the previous tick stays.
                PictureBox1.Image = My.Resources.Resources.ZAMKNIJ
                PictureBox1.Refresh()
            End Try
        Else
            _zdjecia1_cykl = 0
            If Not imi_pokazane Then
                Try
                    ' For example, on 5 March the file is imi_0503.jpg. A failure still sets
                    ' imi_pokazane, so the next tick closes the form.
                    PictureBox1.Load(JK_Biblioteka_1.Module_JK_Funkcje.JK_Path_Separator(JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") + "imi_" + Format(Now, "ddMM") + ".jpg")
                    Timer1.Interval = CInt(JK_Rejestry.Rejestr_Odczytaj("Czas wyświetlania okna imi [s]").ToString()) * 1000
                    PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                    PictureBox1.Refresh()
                Catch ex As Exception
                End Try
                imi_pokazane = True
            Else
                Timer1.Enabled = False
                Me.Hide()
                Me.Close()
            End If
        End If
    End Sub


    Private Sub Form_zdjecia1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imi_pokazane = False
        numer_zdjecia = 0
        Timer1.Enabled = False
        wczytaj_zdjecia1()
        If _zdjecia1.Count > 0 Then
            ' A 10 ms first tick shows the first picture almost at once.
            Timer1.Interval = 10
            Timer1.Enabled = True
        End If
    End Sub
End Class
