' Builds a per-order report from module-level lists. For each order id in _aktualne it does four
' things. It fills one Form_PokazZlecen instance with cost, deadline and profit figures from the
' matching _zlecenie row. It builds worker cards in the form's panel from _wydanie, _brygady and
' _rozlicz. It attaches a description read from a text file. It then reads the labels and cards
' back into two semicolon-separated texts and two per-order lists. The form is the shared state:
' later steps read values back from its labels, so the label-filling steps must run first for each
' order. After the loop the texts are written to two fixed files under c:\JK_Pokaz_Zlecen, the
' lists go to Generuj_XML, and Drukuj_Raport is called with a report file name.
Partial Public Module Module1
    ''' <summary>
    ''' Reads _aktualne, _zlecenie, _wydanie, _brygady, _rozlicz, _zaawans, _material and _usluga,
    ''' plus registry settings for card merging, rounding and the text-file folder. The one form
    ''' instance is reused for every order, so any label not rewritten for an order keeps the
    ''' previous order's text.
    ''' </summary>
    Public Sub JK_Do_Druku()
        ' Declared outside the Try blocks so that the separate Close blocks at the end can reach
        ' the writers even when opening failed and they are Nothing.
        Dim Raport_txt, Raport2_txt As IO.StreamWriter
        Dim Form_Pokaz_Zlecen As New Form_PokazZlecen
        Dim Tekst_Raport As String = ""
        Dim Tekst_Raport2 As String = ""
        ' Each gets one entry per order: a list of key/value pairs and a list of split card lines
        ' respectively.
        Dim _KartaDomyslna_Zbiorcza As ArrayList = New ArrayList()
        Dim _KartaDomyslna_Zbiorcza_Suma As ArrayList = New ArrayList()

        Dim i As Integer = 0
        ' Per-order card totals, reset before the panel is read back and summed from the card
        ' label texts.
        Dim Planowane_1_RH, Zadane_suma_suma, Przepracowane_suma_suma, Wynik_suma_suma As Double
        Dim _KartaDomyslna, _KartaDomyslna2 As ArrayList
        Dim dane_zlecenie As Object


        For i = 0 To _aktualne.Count - 1
            Dim jednoZLecenie As String = _aktualne.Item(i)


            dane_zlecenie = New Object
            'tworzę sobie self do prowadzonego zlecenia
            For Each _zlecenie_row As Object In _zlecenie
                ' Column 0 of an _zlecenie row is the order id, and only the first match is used.
                ' With no match dane_zlecenie stays a bare Object, so the indexing below throws and the
                ' Catch fills zeros.
                If _zlecenie_row(0) = jednoZLecenie Then
                    dane_zlecenie = _zlecenie_row
                    Exit For
                End If
            Next

            Try

                ' Hours are column 8 divided by the rate in column 4, rounded half away from zero.
                ' For example, 2000 and 40 give 50 h at 40 zł for 2000.
                Form_Pokaz_Zlecen.Label_KRobocizny.Text = Format(Math.Round(CDbl(dane_zlecenie(8)) / CDbl(dane_zlecenie(4)), 0, MidpointRounding.AwayFromZero), "# ### ##0") & " h x " & CDbl(dane_zlecenie(4)) & " zł = " & Format(CDbl(dane_zlecenie(8)), "# ### ##0")
                Form_Pokaz_Zlecen.Label_KObcych.Text = Format(CDbl(dane_zlecenie(7)), "# ### ##0")
                Form_Pokaz_Zlecen.Label_KMaterialow.Text = Format(CDbl(dane_zlecenie(6)), "# ### ##0")

                Form_Pokaz_Zlecen.Label_Godzina.Text = Format(CDbl(dane_zlecenie(4)), "# ### ##0")
                ' Column 2 is taken as text with the day at characters 1-2, the month at 4-5 and
                ' the year at 7-10, and is rebuilt as year-month-day before the implicit
                ' conversion to Date. Text that does not convert throws, and the Catch then resets
                ' every label.
                Dim _termin As Date = Mid(dane_zlecenie(2).ToString.Trim, 7, 4) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 4, 2) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 1, 2)
                ' Days from today to the deadline; the figure is negative once the deadline has
                ' passed.
                Form_Pokaz_Zlecen.Label_DoKonca.Text = Format(DateDiff(DateInterval.Day, Now.Date, _termin), "####0") & " dni"
                Form_Pokaz_Zlecen.Label_Termin.Text = dane_zlecenie(2).ToString.Trim

                Form_Pokaz_Zlecen.Label_Zlecenie.Text = jednoZLecenie & " " & dane_zlecenie(1).ToString.Trim

                Form_Pokaz_Zlecen.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"


                Form_Pokaz_Zlecen.Label_Procent.Text = "Zysk firmy " & Format(CDbl(dane_zlecenie(9)), "##0") & "%:"
                ' Profit is the column 9 percentage of materials + outside services + labour. With
                ' columns 6, 7 and 8 at 1000, 500 and 2000 and a 10 percent rate, this gives 350.
                Form_Pokaz_Zlecen.Label_Zysk.Text = Format(dane_zlecenie(9) / 100 * (CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7)) + CDbl(dane_zlecenie(8))), "# ### ##0")
                ' The total is the three costs plus the same profit. The example above gives 3850.
                Form_Pokaz_Zlecen.Label_Razem.Text = Format(CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7)) + dane_zlecenie(9) / 100 * (CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7)) + CDbl(dane_zlecenie(8))) + CDbl(dane_zlecenie(8)), "# ### ##0 zł")

            Catch ex As Exception
                Form_Pokaz_Zlecen.Label_KRobocizny.Text = 0
                Form_Pokaz_Zlecen.Label_Procent.Text = "Zysk firmy 0%:"
                Form_Pokaz_Zlecen.Label_Zysk.Text = 0
                Form_Pokaz_Zlecen.Label_KObcych.Text = 0
                Form_Pokaz_Zlecen.Label_KMaterialow.Text = 0
                Form_Pokaz_Zlecen.Label_Godzina.Text = 0
                Form_Pokaz_Zlecen.Label_DoKonca.Text = 0 & " dni"
                Form_Pokaz_Zlecen.Label_Termin.Text = ""
                Form_Pokaz_Zlecen.Label_Zlecenie.Text = jednoZLecenie
                Form_Pokaz_Zlecen.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"
                Form_Pokaz_Zlecen.Label_Razem.Text = 0
            End Try
            ' An exception while building cards shows its message and stops card building for this
            ' order only; the outer loop then continues with the description.
            Try
                Form_Pokaz_Zlecen.FlowLayoutPanel111.Controls.Clear()

                Dim Suma_Wynik As Double = 0
                Dim Suma_Zadane As Double = 0
                Dim Suma_Przepr As Double = 0

                ' Read once per order. Only "tak" in any letter case selects merged cards; any
                ' other value gives one card per issue row.
                Dim Czy_Laczyc_karty As Boolean = JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy łączyć karty dla zlecenia <tak/nie>").ToString.ToUpper = "TAK"
                Dim _lacz As New ArrayList
                ' In each issue row, column 0 is the order id, columns 1 and 2 are matched against
                ' _rozlicz, and column 3 is the worker id.
                For Each _wydanie_row As Object() In _wydanie
                    If _wydanie_row(0) = jednoZLecenie Then

                        If Not Czy_Laczyc_karty Then
                            'Opisywanie powstawania RH dla poszcz. pracowników dla danego zlecenia
                            Dim karta As New UserControl1
                            karta.Label_Wykonawca.Text = _wydanie_row(3).Trim
                            Dim _brygada As String = "!!! Brak brygady !!!"
                            For Each _brygady_row As Object() In _brygady
                                ' The _rozlicz lookup happens only inside a brigade match. A
                                ' worker with no _brygady row gets a card showing only the
                                ' missing-brigade text, and the number labels keep their designer
                                ' values.
                                If _brygady_row(0) = _wydanie_row(3) Then
                                    _brygada = _brygady_row(1).Trim
                                    For Each _rozlicz_row As Object() In _rozlicz
                                        If _rozlicz_row(0) = jednoZLecenie And _rozlicz_row(1) = _wydanie_row(1) And _rozlicz_row(2) = _wydanie_row(2) Then
                                            ' With "tak", each product is rounded before the
                                            ' subtraction. Math.Round uses round-half-to-even
                                            ' here, so 2.5 becomes 2.
                                            If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                                ' Assigned value is _rozlicz column 3 times order
                                                ' column 3; worked value is column 4 times order
                                                ' column 5. For example, 8×50=400 and 10×45=450 give
                                                ' a result of -50, and the card is shown in red.
                                                karta.Label_Zadane.Text = Format(Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0), "######0")
                                                karta.Label_Przepr.Text = Format(Math.Round(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                karta.Label_Wynik.Text = Format(Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                Suma_Wynik += Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), 0)
                                                Suma_Zadane += Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0)
                                                Suma_Przepr += Math.Round(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), 0)
                                            Else

                                                karta.Label_Zadane.Text = Format(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), "####0.000")
                                                karta.Label_Przepr.Text = Format(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                karta.Label_Wynik.Text = Format(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)) - CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                Suma_Wynik += CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)) - CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5))
                                                Suma_Zadane += CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3))
                                                Suma_Przepr += CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5))
                                            End If
                                            ' The sign test uses unrounded products. For example,
                                            ' 400.2 - 400.4 displays as 400 - 400 = 0 in rounded
                                            ' mode, but the card still turns red.
                                            If CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)) - CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)) < 0 Then
                                                karta.Label_Przepr.ForeColor = Color.Red
                                                karta.Label_Wykonawca.ForeColor = Color.Red
                                                karta.Label_Wynik.ForeColor = Color.Red
                                                karta.Label_Zadane.ForeColor = Color.Red
                                            End If
                                            ' In this mode only the first matching _rozlicz row
                                            ' feeds a card; the merged mode sums every match.
                                            Exit For
                                        End If
                                    Next
                                    Exit For
                                End If
                            Next
                            ' Runs whether or not a brigade was found, so the card always shows
                            ' the worker id followed by the brigade text.
                            karta.Label_Wykonawca.Text = karta.Label_Wykonawca.Text & " " & _brygada
                            karta.Width = 609
                            Form_Pokaz_Zlecen.FlowLayoutPanel111.Controls.Add(karta)

                        Else

                            ' nowa stays True only for the first issue row of this (order,
                            ' worker) pair. Later rows are added into the existing _lacz entry
                            ' instead of creating a new one.
                            Dim nowa As Boolean = True
                            ' _lacz is rebuilt for each order and column 0 always equals
                            ' jednoZLecenie here, so the match effectively keys on the worker id
                            ' alone.
                            For Each _lacz_row In _lacz
                                If _lacz_row(0) = _wydanie_row(0) And _lacz_row(1) = _wydanie_row(3) Then
                                    nowa = False
                                    Exit For
                                End If
                            Next

                            Dim _brygada As String = "!!! Brak Brygady !!!"


                            For Each _brygady_row In _brygady
                                If _brygady_row(0) = _wydanie_row(3) Then
                                    _brygada = _brygady_row(1)
                                    Exit For
                                End If
                            Next
                            ' Per-issue-row amounts, summed over every matching _rozlicz row and
                            ' then merged into the worker's _lacz entry.
                            Dim Zadane_pracownika, Przepr_pracownika, Godziny_pracownika As Double
                            Zadane_pracownika = 0
                            Przepr_pracownika = 0
                            Godziny_pracownika = 0
                            For Each _rozlicz_row As Object() In _rozlicz
                                If _rozlicz_row(0) = jednoZLecenie And _rozlicz_row(1) = _wydanie_row(1) And _rozlicz_row(2) = _wydanie_row(2) Then
                                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                        Zadane_pracownika += Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0)
                                        Przepr_pracownika += Math.Round(CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5)), 0)
                                        ' Hours are the rounded assigned value divided by the
                                        ' hourly rate label text, which is converted implicitly to
                                        ' Double. For example, 400 over "40" adds 10 h.
                                        Godziny_pracownika += Math.Round(Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0) / Form_Pokaz_Zlecen.Label_Godzina.Text, 0)
                                    Else
                                        Zadane_pracownika += CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3))
                                        Przepr_pracownika += CDbl(_rozlicz_row(4)) * CDbl(dane_zlecenie(5))
                                        ' In unrounded mode the assigned value is still rounded,
                                        ' but the quotient is not. For example, 400 over "30" adds
                                        ' 13.333 h.
                                        Godziny_pracownika += Math.Round(CDbl(_rozlicz_row(3)) * CDbl(dane_zlecenie(3)), 0) / Form_Pokaz_Zlecen.Label_Godzina.Text
                                    End If
                                End If
                            Next
                            ' The total labels refreshed below show these additions.
                            Suma_Wynik += Zadane_pracownika - Przepr_pracownika
                            Suma_Zadane += Zadane_pracownika
                            Suma_Przepr += Przepr_pracownika
                            'najpierw przerabiam na h a następnie sumuję
                            If nowa Then
                                ' Entry layout: order id, worker id, brigade, assigned, worked,
                                ' hours.
                                _lacz.Add({_wydanie_row(0), _wydanie_row(3), _brygada, Zadane_pracownika, Przepr_pracownika, Godziny_pracownika})
                            Else
                                For Each _lacz_row In _lacz
                                    If _lacz_row(0) = _wydanie_row(0) And _lacz_row(1) = _wydanie_row(3) Then
                                        ' _lacz holds references to the arrays, so these additions
                                        ' update the stored entry in place.
                                        _lacz_row(3) += Zadane_pracownika
                                        _lacz_row(4) += Przepr_pracownika
                                        _lacz_row(5) += Godziny_pracownika
                                        Exit For
                                    End If
                                Next

                            End If


                        End If

                    End If

                    ' This sits inside the loop over all issue rows, so the labels are refreshed
                    ' after every row and end with the order's totals. When _wydanie is empty they
                    ' keep the previous order's text.
                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                        Form_Pokaz_Zlecen.Label_Razem1.Text = Format(Suma_Wynik, "######0")
                        Form_Pokaz_Zlecen.Label_Razem11.Text = Format(Suma_Zadane, "######0")
                        Form_Pokaz_Zlecen.Label_Razem111.Text = Format(Suma_Przepr, "######0")
                    Else
                        Form_Pokaz_Zlecen.Label_Razem1.Text = Format(Suma_Wynik, "####0.000")
                        Form_Pokaz_Zlecen.Label_Razem11.Text = Format(Suma_Zadane, "####0.000")
                        Form_Pokaz_Zlecen.Label_Razem111.Text = Format(Suma_Przepr, "####0.000")
                    End If
                Next

                ' Merged cards are built only after every issue row has been accumulated, so each
                ' worker's totals are complete.
                If Czy_Laczyc_karty Then
                    For Each _lacz_row As Object In _lacz
                        Dim karta As New UserControl1
                        ' Values are shown as plain Double text without the formats used for
                        ' separate cards.
                        karta.Label_Godziny.Text = _lacz_row(5)
                        karta.Label_Wykonawca.Text = _lacz_row(1).Trim & " " & _lacz_row(2).Trim
                        karta.Label_Zadane.Text = _lacz_row(3)
                        karta.Label_Przepr.Text = _lacz_row(4)
                        karta.Label_Wynik.Text = _lacz_row(3) - _lacz_row(4)
                        ' These additions come after the last refresh of the total labels, so they
                        ' do not change what the form shows.
                        Suma_Wynik += _lacz_row(3) - _lacz_row(4)
                        Suma_Zadane += _lacz_row(3)
                        Suma_Przepr += _lacz_row(4)
                        If _lacz_row(3) - _lacz_row(4) < 0 Then
                            karta.Label_Przepr.ForeColor = Color.Red
                            karta.Label_Wykonawca.ForeColor = Color.Red
                            karta.Label_Wynik.ForeColor = Color.Red
                            karta.Label_Zadane.ForeColor = Color.Red
                        End If
                        karta.Width = 609
                        Form_Pokaz_Zlecen.FlowLayoutPanel111.Controls.Add(karta)
                    Next

                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Dim opis As String = ""
            Try

                ' The file is <folder><order id>.txt, read with the system default encoding. A
                ' backslash is inserted unless InStrRev finds the last backslash at position 1.
                Dim Input_Raport_txt As New System.IO.StreamReader((JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(Not InStrRev(JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT"), "\") = 1, "\", "") & jednoZLecenie & ".txt").ToString, System.Text.Encoding.Default)
                opis = Input_Raport_txt.ReadToEnd()
                Input_Raport_txt.Close()
            Catch ex As Exception
                ' On failure opis stays empty. The label is set again from opis below anyway.
                Form_Pokaz_Zlecen.Label_OpisZlecenia.Text = ""
            End Try
            Try
                ' If dane_zlecenie has no columns 10-13, the header line is skipped and only the file
                ' text is shown.
                opis = "Kontrakt dla firmy " & dane_zlecenie(10) & ". Waga całkowita " & dane_zlecenie(11) & "kg. Technolog prowadzący: " & dane_zlecenie(12) & ", Mistrz prowadzący: " & dane_zlecenie(13) & vbNewLine & vbNewLine & opis
            Catch ex As Exception
            End Try
            ' Reset so that an order without a _zaawans row shows 0. A stored value outside the
            ' bar's Minimum to Maximum range makes the assignment throw, and nothing in this
            ' method catches that.
            Form_Pokaz_Zlecen.ProgressBar1.Value = 0
            For Each _zaawans_row In _zaawans
                If _zaawans_row(0) = jednoZLecenie Then
                    Form_Pokaz_Zlecen.ProgressBar1.Value = _zaawans_row(1)
                    Exit For
                End If
            Next
            Form_Pokaz_Zlecen.Label_OpisZlecenia.Text = opis
            ' New lists for each order, because the previous ones are still referenced from the
            ' collection lists.
            _KartaDomyslna = New ArrayList
            _KartaDomyslna2 = New ArrayList
            ' Pairs of key and value. Only the values go into the text line, so the order of these
            ' Add calls fixes the column order.
            _KartaDomyslna.Add({"zlecenie", Form_Pokaz_Zlecen.Label_Zlecenie.Text})
            _KartaDomyslna.Add({"termin", Form_Pokaz_Zlecen.Label_Termin.Text})
            _KartaDomyslna.Add({"do_konca", Form_Pokaz_Zlecen.Label_DoKonca.Text})
            _KartaDomyslna.Add({"koszt_1_rgb", Form_Pokaz_Zlecen.Label_Godzina.Text})
            _KartaDomyslna.Add({"koszt_mat", Form_Pokaz_Zlecen.Label_KMaterialow.Text})
            ' The assignment stores the text "0", which is used when _material has no row for this
            ' order.
            Dim Koszt_Materialy_R As String = 0
            For Each _material_row In _material
                If _material_row(0) = jednoZLecenie Then
                    Koszt_Materialy_R = _material_row(1)
                    Exit For
                End If
            Next
            Try
                ' If the value is not numeric, it is kept as read, so the line keeps all its fields.
                _KartaDomyslna.Add({"koszt_matR", Format(CDbl(Koszt_Materialy_R), "# ### ##0")})
            Catch ex As Exception
                _KartaDomyslna.Add({"koszt_matR", Koszt_Materialy_R})
            End Try

            _KartaDomyslna.Add({"koszt_usl_obcych", Form_Pokaz_Zlecen.Label_KObcych.Text})
            ' Same default and lookup as for materials, using _usluga.
            Dim Koszt_Obce_R As String = 0
            For Each _usluga_row In _usluga
                If _usluga_row(0) = jednoZLecenie Then
                    Koszt_Obce_R = _usluga_row(1)
                    Exit For
                End If
            Next
            Try
                _KartaDomyslna.Add({"koszt_usl_obcychR", Format(CDbl(Koszt_Obce_R), "# ### ##0")})
            Catch ex As Exception
                _KartaDomyslna.Add({"koszt_usl_obcychR", Koszt_Obce_R})
            End Try
            _KartaDomyslna.Add({"zysk_firmy", Form_Pokaz_Zlecen.Label_Zysk.Text})
            _KartaDomyslna.Add({"koszt_rob", Form_Pokaz_Zlecen.Label_KRobocizny.Text})
            _KartaDomyslna.Add({"razem", Form_Pokaz_Zlecen.Label_Razem.Text})
            _KartaDomyslna.Add({"informacje_do_zlecenia", Form_Pokaz_Zlecen.Label_OpisZlecenia.Text})
            _KartaDomyslna.Add({"zysk_firmy_proc", Form_Pokaz_Zlecen.Label_Procent.Text})
            For Each _zaawans_row In _zaawans
                If _zaawans_row(0) = jednoZLecenie Then
                    ' This pair is added only when a progress row exists; without one the line has
                    ' one field fewer and the sums that follow move one column left.
                    _KartaDomyslna.Add({"zaawansowanie", _zaawans_row(1)})
                    Exit For
                End If
            Next
            Planowane_1_RH = 0
            Zadane_suma_suma = 0
            Przepracowane_suma_suma = 0
            Wynik_suma_suma = 0
            ' Every control other than a ScrollBar is cast to UserControl1, so the panel must hold
            ' only cards.
            For Each element As Object In Form_Pokaz_Zlecen.FlowLayoutPanel111.Controls
                If Not (TypeOf element Is ScrollBar) Then
                    Dim karta As UserControl1 = element
                    ' One line per card: order text, worker, assigned, worked, result and hours.
                    Tekst_Raport2 &= Form_Pokaz_Zlecen.Label_Zlecenie.Text & ";" & karta.Label_Wykonawca.Text & ";" & karta.Label_Zadane.Text & ";" & karta.Label_Przepr.Text & ";" & karta.Label_Wynik.Text & ";" & karta.Label_Godziny.Text & vbNewLine
                    _KartaDomyslna2.Add((Form_Pokaz_Zlecen.Label_Zlecenie.Text & ";" & karta.Label_Wykonawca.Text & ";" & karta.Label_Zadane.Text & ";" & karta.Label_Przepr.Text & ";" & karta.Label_Wynik.Text & ";" & karta.Label_Godziny.Text).Split(New Char() {";"}))

                    ' Label texts are converted implicitly to Double. Text that is not numeric
                    ' throws here, outside any Try.
                    Planowane_1_RH += karta.Label_Godziny.Text
                    Zadane_suma_suma += karta.Label_Zadane.Text
                    Przepracowane_suma_suma += karta.Label_Przepr.Text
                    Wynik_suma_suma += karta.Label_Wynik.Text

                End If
            Next
            _KartaDomyslna.Add({"planowane_suma", Planowane_1_RH})
            _KartaDomyslna.Add({"zadane_suma", Zadane_suma_suma})
            _KartaDomyslna.Add({"przepracowane_suma", Przepracowane_suma_suma})
            _KartaDomyslna.Add({"wynik_suma", Wynik_suma_suma})

            ' Always true at this point, because pairs were added unconditionally above.
            If _KartaDomyslna.Count > 0 Then
                Dim _linia As String = ""
                For Each _domyslna_row In _KartaDomyslna
                    ' CR is removed, LF becomes a space and ";" becomes ",", so each value stays
                    ' one field on one line. For example, "a;b" becomes "a,b".
                    _linia &= Replace(Replace(Replace(CStr(_domyslna_row(1)), vbCr, ""), vbLf, " "), ";", ",") & ";"
                Next
                Tekst_Raport &= _linia & vbNewLine
            End If


            ' Collected across all orders and passed to Generuj_XML after the loop.
            _KartaDomyslna_Zbiorcza.Add(_KartaDomyslna)
            _KartaDomyslna_Zbiorcza_Suma.Add(_KartaDomyslna2)
        Next



        ' The header is prepended once, after all order lines have been built.
        Tekst_Raport = "zlecenie;termin;do_konca;koszt_1_rgb;koszt_mat;koszt_matR;koszt_usl_obcych;koszt_usl_obcychR;zysk_firmy;koszt_rob;razem;informacje_do_zlecenia;s1;s2;s3;" & vbNewLine & Tekst_Raport
        Try
            ' The folder must already exist. If opening or writing fails, the text is cleared, the
            ' file is not produced and the user is told.
            Raport_txt = New System.IO.StreamWriter("c:\JK_Pokaz_Zlecen\wydruk.txt", False, System.Text.Encoding.Default)
            Raport_txt.Write(Tekst_Raport)
        Catch ex As Exception
            Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", ex.Message, , "ICO_OK")
            Tekst_Raport = ""
        End Try
        Try
            ' Close flushes the StreamWriter buffer, so the file content depends on it. When
            ' opening failed, Raport_txt is Nothing and the resulting exception is ignored.
            Raport_txt.Close()
        Catch ex As Exception
        End Try

        ' Header for the per-card file; each data line below has six fields.
        Tekst_Raport2 = "zlecenie;Wykonawca;Zadane;Przepr;Wynik;" & vbNewLine & Tekst_Raport2

        Try
            ' Overwrites the file each run, with the same folder rule and failure handling as the
            ' first file.
            Raport2_txt = New System.IO.StreamWriter("c:\JK_Pokaz_Zlecen\wydruk2.txt", False, System.Text.Encoding.Default)
            Raport2_txt.Write(Tekst_Raport2)
        Catch ex As Exception
            Komunikat("Czerwone", "ICO_Uwaga", "Uwaga", ex.Message, , "ICO_OK")
            Tekst_Raport2 = ""
        End Try
        Try
            Raport2_txt.Close()
        Catch ex As Exception
        End Try
        ' Called even when one or both files failed to write.
        Generuj_XML(_KartaDomyslna_Zbiorcza, _KartaDomyslna_Zbiorcza_Suma)

        ' Receives only the report file name and fixed arguments; the data reaches it through the
        ' files and lists produced above.
        JK_Biblioteka_1.Module_Form_Drukuj.Drukuj_Raport("JK_Pokaz_Zlecen_pozW.rpt", "", Nothing, True)
    End Sub

End Module
