' Shows one order per call on the shop-floor display forms, then moves `_aktualneNR` on to the
' next entry of `_aktualne`. When a full cycle starts, the method pauses every display timer and
' shows the result dialogs, and every few cycles a photo form. It then fills either the
' single-screen form `Form_PokazZlecen` or the pair `Form_PokazZlecen2Em1`/`Form_PokazZlecen2Em2`.
' Each screen gets cost labels from the matching `_zlecenie` row, per-worker cards built from
' `_wydanie`, `_brygady` and `_rozlicz`, a description read from a text file and a progress value
' from `_zaawans`. All switches (one or two screens, rounding, merged cards, text path) are read
' again through `Rejestr_Odczytaj` on each call, so changing a setting takes effect on the next
' order.
Partial Module Module1
    ''' <summary>
    ''' One call handles exactly one order: the one at index `_aktualneNR`. Module state it relies
    ''' on is `_aktualneNR`, `start_apl`, `_zdjecia1_cykl` and the row lists `_aktualne`,
    ''' `_zlecenie`, `_wydanie`, `_brygady`, `_rozlicz` and `_zaawans`, which must be loaded before
    ''' the first call.
    ''' </summary>
    Public Sub JKTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JKTimer.Tick
        'Wykonuje się tylko na początku programu = aktualneNR =0
        If _aktualneNR = 0 And start_apl = False Then
            ' WinForms timers keep ticking while a modal dialog pumps messages. Disabling all of
            ' them stops this method and the forms' own handlers from re-entering while the
            ' dialogs below are open.
            JKTimer.Enabled = False 'Wyłączam timer1 na czas wczytywania
            Form_PokazZlecen2Em1.Timer1.Enabled = False
            Form_PokazZlecen2Em1.Timer3.Enabled = False
            Form_PokazZlecen2Em2.Timer2.Enabled = False
            Form_PokazZlecen2Em2.Timer3.Enabled = False
            Form_PokazZlecen.Timer1.Enabled = False
            Form_PokazZlecen.Timer2.Enabled = False
            'z formularza startowego wyjść automatycznie
            If (JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ekrany po nowemu <Tak/Nie>")).ToString.Trim.ToUpper <> "TAK" Then
                Form_wynik1.ShowDialog()
                Form_wynik2.ShowDialog()
            Else
                Form_wynik1_1.ShowDialog()
                Form_wynik2_1.ShowDialog()
            End If
            ' The counter goes up once per cycle and is never reset in this method. With the
            ' setting at 3, the photo form opens on the pass where the counter reaches 4. `CInt`
            ' on a non-numeric setting throws here, outside any `Try`.
            _zdjecia1_cykl = _zdjecia1_cykl + 1
            If _zdjecia1_cykl = CInt((JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Wyświetlaj zdjecia1 po n cyklach zleceń")).ToString) + 1 Then
                ' A fresh instance is made on each showing. `TopMost` keeps it above the display
                ' forms, and `Close` runs after the dialog returns.
                Dim frm As New Form_zdjecia1
                frm.TopMost = True
                frm.ShowDialog()
                frm.Close()
            End If
            ' `JKTimer` is switched back on only in one-screen mode, and `Form_PokazZlecen`'s two
            ' timers copy its state. In two-screen mode all three stay off after this point.
            JKTimer.Enabled = JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>").ToString.ToUpper = "TAK"
            Form_PokazZlecen.Timer1.Enabled = JKTimer.Enabled
            Form_PokazZlecen.Timer2.Enabled = JKTimer.Enabled
        End If
        start_apl = False
        'Panel zbierają wszytkie dane
        Dim jednoZLecenie As String = _aktualne(_aktualneNR) 'Numer aktualnego zlecenia
        ' If no `_zlecenie` row matches, this stays a plain Object. Every later index into it then
        ' throws inside a `Try`, and the catch branches fill in zeros.
        Dim dane_zlecenie As New Object 'wszytkie dane z NOW Zlecenia
        ' The scan is linear and the first row whose column 0 equals the order number wins. Later
        ' duplicates are never read.
        For Each wiersz_zlecenia In _zlecenie
            If wiersz_zlecenia(0) = jednoZLecenie Then
                dane_zlecenie = wiersz_zlecenia

                Exit For
            End If
        Next

        ' This test picks the branch: one-screen layout on `Form_PokazZlecen`, or the two-screen
        ' pair.
        If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Pokazuj jeden ekran <tak/nie>").ToString.ToUpper = "TAK" Then
            Try
                ' Hours are labour cost (column 8) divided by the hourly rate (column 4), rounded
                ' half away from zero. For example, 12500 / 50 gives "250 h x 50 zł = " followed
                ' by 12500 in the spaced pattern. Each "# ### ##0" pattern has no decimals, so it
                ' also rounds the value.
                Form_PokazZlecen.Label_KRobocizny.Text = Format(Math.Round((CDbl(dane_zlecenie(8)) / CDbl(dane_zlecenie(4))), 0, MidpointRounding.AwayFromZero), "# ### ##0") & " h x " & CDbl(dane_zlecenie(4)) & " zł = " & Format(CDbl(dane_zlecenie(8)), "# ### ##0")
                Form_PokazZlecen.Label_KObcych.Text = Format(CDbl(dane_zlecenie(7)), "# ### ##0")
                Form_PokazZlecen.Label_KMaterialow.Text = Format(CDbl(dane_zlecenie(6)), "# ### ##0")
                Form_PokazZlecen.Label_Godzina.Text = Format(CDbl(dane_zlecenie(4)), "# ### ##0")
                ' Takes characters 1–2, 4–5 and 7–10 of a dd.mm.yyyy-style text and joins them as
                ' yyyy-mm-dd, which is then converted implicitly to Date. Text of another shape
                ' makes the conversion throw, and control moves to the catch below.
                Dim DataPoprawna As Date = Mid(dane_zlecenie(2).ToString.Trim, 7, 4) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 4, 2) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 1, 2)
                ' The count turns negative once the deadline has passed.
                Form_PokazZlecen.Label_DoKonca.Text = Format(DateDiff(DateInterval.Day, Now.Date, DataPoprawna), "####0") & " dni" 'Termin realizacji
                Form_PokazZlecen.Label_Termin.Text = dane_zlecenie(2).ToString.Trim
                Form_PokazZlecen.Label_Zlecenie.Text = jednoZLecenie & " " & dane_zlecenie(1).ToString.Trim
                ' The position is shown 1-based: index 0 of five orders reads "(1/5)".
                Form_PokazZlecen.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"

                ' Profit is the column 9 percentage applied to materials (6) plus outside costs
                ' (7) plus labour (8). With 1000, 500, 2500 and 20%, profit is 800 and the grand
                ' total is 1000 + 500 + 800 + 2500 = 4800. Column 9 is divided late-bound, without
                ' `CDbl`.
                Form_PokazZlecen.Label_Procent.Text = "Zysk firmy " & Format(CDbl(dane_zlecenie(9)), "##0") & "%:"
                Form_PokazZlecen.Label_Zysk.Text = Format((((dane_zlecenie(9) / 100) * ((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + CDbl(dane_zlecenie(8))))), "# ### ##0")
                Form_PokazZlecen.Label_Razem.Text = Format((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + ((dane_zlecenie(9) / 100) * ((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + CDbl(dane_zlecenie(8)))) + CDbl(dane_zlecenie(8)), "# ### ##0 zł")
            Catch ex As Exception
                ' Whichever step failed, every label in the group is reset here, so values written
                ' before the failure are overwritten. Integer 0 becomes the text "0", and the
                ' order title keeps only the number.
                Form_PokazZlecen.Label_KRobocizny.Text = 0
                Form_PokazZlecen.Label_Procent.Text = "Zysk firmy 0%:"
                Form_PokazZlecen.Label_Zysk.Text = 0
                Form_PokazZlecen.Label_KObcych.Text = 0
                Form_PokazZlecen.Label_KMaterialow.Text = 0
                Form_PokazZlecen.Label_Godzina.Text = 0
                Form_PokazZlecen.Label_DoKonca.Text = 0 & " dni"  'Termin realizacji
                Form_PokazZlecen.Label_Termin.Text = ""
                Form_PokazZlecen.Label_Zlecenie.Text = jednoZLecenie
                Form_PokazZlecen.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"

                Form_PokazZlecen.Label_Razem.Text = 0
            End Try
            Try
                ' The panel is cleared each tick, so it holds only the cards of the current order; the
                ' old cards are disposed.
                For i = Form_PokazZlecen.FlowLayoutPanel111.Controls.Count - 1 To 0 Step -1
                    ' Disposing a child removes it from `Controls`, so walking from the last index
                    ' down keeps the remaining indexes valid. The `Clear` that follows finds
                    ' nothing left.
                    Form_PokazZlecen.FlowLayoutPanel111.Controls(i).Dispose()
                Next
                Form_PokazZlecen.FlowLayoutPanel111.Controls.Clear()
                ' The totals start at zero for each order and are written to the `Label_Razem*`
                ' labels from inside the row loop.
                Dim Suma_Wynik As Double = 0
                Dim Suma_Zadane As Double = 0
                Dim Suma_Przepr As Double = 0
                Dim Suma_Godzin As Double = 0
                Dim Czy_Laczyc_karty As Boolean = JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy łączyć karty dla zlecenia <tak/nie>").ToString.ToUpper = "TAK"
                'Tworzenie podsumowania wszytkich ludzi pracujących nad zleceniem
                Dim ktoposumowaniePracownikow As New ArrayList
                ' `_wydanie` columns as used: 0 is the order, 1 and 2 are keys matched against
                ' `_rozlicz` columns 1 and 2, and 3 is the worker key used for `_brygady`.
                For Each dane_wydanie As Object() In _wydanie
                    'Dla danego Zlecenia
                    If dane_wydanie(0) = jednoZLecenie Then
                        'Karta dla każdego wiersza
                        If Not Czy_Laczyc_karty Then
                            ' One card is made per matching `_wydanie` row, so a worker with
                            ' several rows gets several cards.
                            Dim karta As New UserControl1
                            karta.Label_Wykonawca.Text = dane_wydanie(3).Trim
                            Dim brygada As String = "!!! Brak brygady !!!"
                            ' The `_rozlicz` search is nested inside the brigade match. A worker
                            ' with no `_brygady` row gets a card with the placeholder brigade and
                            ' empty figures, and adds nothing to the totals.
                            For Each dane_brygady As Object() In _brygady
                                If dane_brygady(0) = dane_wydanie(3) Then
                                    brygada = dane_brygady(1).Trim
                                    'Rozliczenie w rozbiciu Jak suma dla danego zlecenia/brygady/kto
                                    For Each dane_rozliczenie As Object() In _rozlicz
                                        ' Only the first `_rozlicz` row with the same order and
                                        ' both keys is used. The `Exit For` below ignores any
                                        ' further matches.
                                        If dane_rozliczenie(0) = jednoZLecenie And dane_rozliczenie(1) = dane_wydanie(1) And dane_rozliczenie(2) = dane_wydanie(2) Then
                                            ' In rounding mode, each product is rounded before it
                                            ' is subtracted or summed. `Math.Round` without a mode
                                            ' rounds halves to even, so a product of 2.5 becomes 2
                                            ' and 3.5 becomes 4.
                                            If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                                'Zaokrąglanie w każdym składniku ewidencji
                                                karta.Label_Zadane.Text = Format(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0), "######0")
                                                karta.Label_Przepr.Text = Format(Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                karta.Label_Wynik.Text = Format(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                ' The divisor is the hourly rate read back from
                                                ' Label_Godzina. That is the whole number the "# ###
                                                ' ##0" format produced, not dane_zlecenie(4)
                                                ' itself.
                                                karta.Label_Godziny.Text = Format(Math.Round(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) / CDbl(Form_PokazZlecen.Label_Godzina.Text), 0), "######0")
                                                Suma_Wynik = Suma_Wynik + (Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0))
                                                Suma_Zadane = Suma_Zadane + Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0)
                                                Suma_Przepr = Suma_Przepr + Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0)
                                                Suma_Godzin = Suma_Godzin + CDbl(karta.Label_Wynik.Text)
                                            Else
                                                'Słynna poprawka
                                                karta.Label_Zadane.Text = Format(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), "####0.000")
                                                karta.Label_Przepr.Text = Format(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                karta.Label_Wynik.Text = Format(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                ' The hours divide the whole-number zadane product
                                                ' by the displayed hourly rate, then keep four
                                                ' decimals and show three. For example, 125 / 50
                                                ' gives "2.500".
                                                karta.Label_Godziny.Text = Format(Math.Round(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) / CDbl(Form_PokazZlecen.Label_Godzina.Text), 4), "####0.000")
                                                Suma_Wynik = Suma_Wynik + (CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)))
                                                Suma_Zadane = Suma_Zadane + CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3))
                                                Suma_Przepr = Suma_Przepr + CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5))
                                                Suma_Godzin = Suma_Godzin + CDbl(karta.Label_Godziny.Text)
                                            End If
                                            ' The red test uses the unrounded difference in both
                                            ' modes. Products of 10.4 and 10.45 give −0.05, so the
                                            ' card turns red even though rounding mode shows 10 −
                                            ' 10 = 0.
                                            If CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)) < 0 Then
                                                karta.Label_Przepr.ForeColor = Color.Red
                                                karta.Label_Wykonawca.ForeColor = Color.Red
                                                karta.Label_Wynik.ForeColor = Color.Red
                                                karta.Label_Zadane.ForeColor = Color.Red
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    Exit For
                                End If
                            Next
                            ' The brigade name is appended only after the lookup, so the
                            ' placeholder shows whenever no `_brygady` row matched.
                            karta.Label_Wykonawca.Text = karta.Label_Wykonawca.Text & " " & brygada
                            karta.Width = 609
                            Form_PokazZlecen.FlowLayoutPanel111.Controls.Add(karta)
                        Else
                            'Karty łączone dla pracownika
                            Dim nowa As Boolean = True
                            For Each kto In ktoposumowaniePracownikow
                                If kto(0) = dane_wydanie(0) And kto(1) = dane_wydanie(3) Then
                                    nowa = False
                                    Exit For
                                End If
                            Next
                            'Szukam brygady do pracownika
                            Dim brygada As String = "!!! Brak Brygady !!!"
                            ' Unlike the per-row branch, the brigade name is stored untrimmed
                            ' here. It is trimmed when the merged card is built.
                            For Each dane_brygady In _brygady
                                If dane_brygady(0) = dane_wydanie(3) Then
                                    brygada = dane_brygady(1)
                                    Exit For
                                End If
                            Next
                            Dim Zadane_pracownika As Double = 0
                            Dim Przepr_pracownika As Double = 0
                            Dim Godziny_pracownika As Double = 0
                            ' Here every matching `_rozlicz` row is added up, not just the first.
                            ' A worker's merged total can therefore include rows that the per-row
                            ' cards would skip.
                            For Each dane_rozliczenie As Object() In _rozlicz
                                If dane_rozliczenie(0) = jednoZLecenie And dane_rozliczenie(1) = dane_wydanie(1) And dane_rozliczenie(2) = dane_wydanie(2) Then
                                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                        Zadane_pracownika = Zadane_pracownika + Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0)
                                        Przepr_pracownika = Przepr_pracownika + Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0)
                                        Godziny_pracownika = Godziny_pracownika + Math.Round(Zadane_pracownika / Form_PokazZlecen.Label_Godzina.Text, 0)
                                    Else
                                        Zadane_pracownika = Zadane_pracownika + CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3))
                                        Przepr_pracownika = Przepr_pracownika + CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5))
                                        Godziny_pracownika = Godziny_pracownika + Zadane_pracownika / Form_PokazZlecen.Label_Godzina.Text
                                    End If
                                End If
                            Next
                            ' The row's amounts go into the running totals now, and the same
                            ' amounts go into the worker's entry below.
                            Suma_Wynik = Suma_Wynik + ((Zadane_pracownika - Przepr_pracownika))
                            Suma_Zadane = Suma_Zadane + (Zadane_pracownika)
                            Suma_Przepr = Suma_Przepr + (Przepr_pracownika)
                            If nowa = True Then
                                ' A worker seen for the first time is stored with this row's sums.
                                ' A repeat worker has the sums added to the existing array's
                                ' elements 3 and 4.
                                ktoposumowaniePracownikow.Add({dane_wydanie(0), dane_wydanie(3), brygada, Zadane_pracownika, Przepr_pracownika})
                            Else
                                For Each kto In ktoposumowaniePracownikow
                                    If kto(0) = dane_wydanie(0) And kto(1) = dane_wydanie(3) Then
                                        kto(3) = kto(3) + Zadane_pracownika
                                        kto(4) = kto(4) + Przepr_pracownika
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                    ' The totals labels are rewritten after every `_wydanie` row, including rows
                    ' of other orders, so the last row leaves the final values. If `_wydanie` is
                    ' empty, the loop body never runs and the labels keep the previous order's
                    ' text.
                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                        Form_PokazZlecen.Label_Razem1.Text = Format(Suma_Wynik, "######0")
                        Form_PokazZlecen.Label_Razem11.Text = Format(Suma_Zadane, "######0")
                        Form_PokazZlecen.Label_Razem111.Text = Format(Suma_Przepr, "######0")
                        ' Total hours are the displayed zadane total parsed back from its label,
                        ' divided by the displayed hourly rate, and rounded.
                        Form_PokazZlecen.Label_Razem1111.Text = Format(Math.Round(CDbl(Form_PokazZlecen.Label_Razem11.Text) / CDbl(Form_PokazZlecen.Label_Godzina.Text), 0), "######0")
                    Else
                        Form_PokazZlecen.Label_Razem1.Text = Format(Suma_Wynik, "####0.000")
                        Form_PokazZlecen.Label_Razem11.Text = Format(Suma_Zadane, "####0.000")
                        Form_PokazZlecen.Label_Razem111.Text = Format(Suma_Przepr, "####0.000")
                        Form_PokazZlecen.Label_Razem1111.Text = Format(Suma_Godzin, "####0.000")
                    End If
                Next
                ' Merged cards are built only after all rows are summed, one card per worker in
                ' order of first appearance.
                If Czy_Laczyc_karty Then
                    'Karty łączone dla pracownika
                    Form_PokazZlecen.Label_Razem1111.Text = "0"
                    For Each kto In ktoposumowaniePracownikow
                        Dim karta As New UserControl1
                        karta.Label_Wykonawca.Text = kto(1).Trim & " " & kto(2).Trim
                        ' The raw Double is assigned with no format pattern, so outside rounding
                        ' mode the card can show every decimal of the sum.
                        karta.Label_Zadane.Text = kto(3)
                        karta.Label_Przepr.Text = kto(4)
                        karta.Label_Wynik.Text = kto(3) - kto(4)
                        ' Per-worker hours are rounded to whole hours whatever the rounding
                        ' setting.
                        karta.Label_Godziny.Text = Format(Math.Round(kto(3) / CDbl(Form_PokazZlecen.Label_Godzina.Text), 0), "######0")
                        If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                            ' The label is read back, the worker's rounded hours are added and the
                            ' result is written again. With zadane 130 and a rate of 50, 2.6
                            ' rounds to 3.
                            Form_PokazZlecen.Label_Razem1111.Text = CDbl(Form_PokazZlecen.Label_Razem1111.Text) + CDbl(Format(CDbl(Format(Math.Round(((kto(3)) / CDbl(Form_PokazZlecen.Label_Godzina.Text)), 0), "######0")), "######0"))
                        Else
                            ' Here too the quotient is rounded to 0 decimals before formatting, so
                            ' this branch also adds whole hours.
                            Form_PokazZlecen.Label_Razem1111.Text = CDbl(Form_PokazZlecen.Label_Razem1111.Text) + CDbl(Format(CDbl(Format(Math.Round(((kto(3)) / CDbl(Form_PokazZlecen.Label_Godzina.Text)), 0), "####0.000")), "####0.000"))
                        End If
                        Suma_Wynik = Suma_Wynik + (kto(3) - kto(4))
                        Suma_Zadane = Suma_Zadane + (kto(3))
                        Suma_Przepr = Suma_Przepr + (kto(4))
                        If (kto(3) - kto(4)) < 0 Then
                            karta.Label_Przepr.ForeColor = Color.Red
                            karta.Label_Wykonawca.ForeColor = Color.Red
                            karta.Label_Wynik.ForeColor = Color.Red
                            karta.Label_Zadane.ForeColor = Color.Red
                            karta.Label_Godziny.ForeColor = Color.Red
                        End If
                        karta.Width = 609
                        Form_PokazZlecen.FlowLayoutPanel111.Controls.Add(karta)
                    Next
                End If
            Catch ex As Exception
            End Try
            Dim opisZlecenia As String = ""
            Try
                ' A backslash is appended unless the last backslash in the setting is its first
                ' character. For example, "D:\opisy" becomes "D:\opisy\" followed by the order
                ' number and ".txt". `Encoding.Default` reads the file in the system's default
                ' code page.
                Dim plik As New System.IO.StreamReader((JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT").ToString, "\") <> 1, "\", "")).ToString & "" & jednoZLecenie & ".txt", System.Text.Encoding.Default)
                opisZlecenia = plik.ReadToEnd
                plik.Close()
            Catch ex As Exception
                ' When the file is missing or unreadable, the description stays empty. The label
                ' cleared here is set again from `opisZlecenia` at the end of the branch.
                Form_PokazZlecen.Label_OpisZlecenia.Text = ""
            End Try

            Dim tekstKontraktu As String = ""
            Try
                ' The contract header is put in front of the file text. If `dane_zlecenie` has no
                ' columns 10–13, the catch leaves only the file text.
                tekstKontraktu = "Kontrakt dla firmy " & dane_zlecenie(10) & ". Waga całkowita " & dane_zlecenie(11) & "kg. Technolog prowadzący: " & dane_zlecenie(12) & ", Mistrz prowadzący: " & dane_zlecenie(13)
                opisZlecenia = tekstKontraktu & vbCrLf & vbCrLf & opisZlecenia
            Catch ex As Exception
            End Try
            ' The bar is reset to 0 so that an order with no `_zaawans` row shows none. A value
            ' outside the bar's Minimum–Maximum range throws, and this loop has no `Try`.
            Form_PokazZlecen.ProgressBar1.Value = 0
            For Each dane_zaawans In _zaawans
                If dane_zaawans(0) = jednoZLecenie Then
                    Form_PokazZlecen.ProgressBar1.Value = dane_zaawans(1)
                    Exit For
                End If
            Next
            Form_PokazZlecen.Label_OpisZlecenia.Text = opisZlecenia
        Else 'Jezeli pokazuj dwa
            ' The `Em1` timers are stopped while its labels are filled and restarted at the end of
            ' this branch. The `Em2` timers stay off.
            Form_PokazZlecen2Em1.Timer1.Enabled = False
            Form_PokazZlecen2Em1.Timer3.Enabled = False
            Form_PokazZlecen2Em2.Timer2.Enabled = False
            Form_PokazZlecen2Em2.Timer3.Enabled = False
            ' The cost figures are the same as in the one-screen branch but go to `Em1`. `Em2`
            ' receives only the order title and position.
            Try
                Form_PokazZlecen2Em1.Label_KRobocizny.Text = Format(Math.Round((CDbl(dane_zlecenie(8)) / CDbl(dane_zlecenie(4))), 0, MidpointRounding.AwayFromZero), "# ### ##0") & " h x " & CDbl(dane_zlecenie(4)) & " zł = " & Format(CDbl(dane_zlecenie(8)), "# ### ##0")
                Form_PokazZlecen2Em1.Label_KObcych.Text = Format(CDbl(dane_zlecenie(7)), "# ### ##0")
                Form_PokazZlecen2Em1.Label_KMaterialow.Text = Format(CDbl(dane_zlecenie(6)), "# ### ##0")
                Form_PokazZlecen2Em1.Label_Godzina.Text = Format(CDbl(dane_zlecenie(4)), "# ### ##0")

                Dim DataPoprawna As Date = Mid(dane_zlecenie(2).ToString.Trim, 7, 4) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 4, 2) & "-" & Mid(dane_zlecenie(2).ToString.Trim, 1, 2)
                Form_PokazZlecen2Em1.Label_DoKonca.Text = Format(DateDiff(DateInterval.Day, Now.Date, DataPoprawna), "####0") & " dni"
                Form_PokazZlecen2Em1.Label_Termin.Text = dane_zlecenie(2).ToString.Trim
                Form_PokazZlecen2Em1.Label_Zlecenie.Text = jednoZLecenie.ToString.Trim & " " & dane_zlecenie(1).ToString.Trim
                Form_PokazZlecen2Em2.Label_Zlecenie.Text = jednoZLecenie.ToString.Trim & " " & dane_zlecenie(1).ToString.Trim
                Form_PokazZlecen2Em1.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"
                Form_PokazZlecen2Em2.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"
                'Tu prym wiedzie cena kosztów: 
                Form_PokazZlecen2Em1.Label_Procent.Text = "Zysk firmy " & Format(CDbl(dane_zlecenie(9)), "##0") & "%:"
                Form_PokazZlecen2Em1.Label_Zysk.Text = Format((((dane_zlecenie(9) / 100) * ((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + CDbl(dane_zlecenie(8))))), "# ### ##0")
                Form_PokazZlecen2Em1.Label_Razem.Text = Format((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + ((dane_zlecenie(9) / 100) * ((CDbl(dane_zlecenie(6)) + CDbl(dane_zlecenie(7))) + CDbl(dane_zlecenie(8)))) + CDbl(dane_zlecenie(8)), "# ### ##0 zł")
            Catch ex As Exception
                Form_PokazZlecen2Em1.Label_KRobocizny.Text = 0
                Form_PokazZlecen2Em1.Label_Procent.Text = "Zysk firmy 0%:"
                Form_PokazZlecen2Em1.Label_Zysk.Text = 0
                Form_PokazZlecen2Em1.Label_KObcych.Text = 0
                Form_PokazZlecen2Em1.Label_KMaterialow.Text = 0
                Form_PokazZlecen2Em1.Label_Godzina.Text = 0
                Form_PokazZlecen2Em1.Label_DoKonca.Text = 0 & " dni"  'Termin realizacji
                Form_PokazZlecen2Em1.Label_Termin.Text = ""
                Form_PokazZlecen2Em1.Label_Zlecenie.Text = jednoZLecenie
                Form_PokazZlecen2Em2.Label_Zlecenie.Text = jednoZLecenie
                Form_PokazZlecen2Em1.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"
                Form_PokazZlecen2Em2.Label_NRZlecenia.Text = "(" & _aktualneNR + 1 & "/" & _aktualne.Count & ")"
                Form_PokazZlecen2Em1.Label_Razem.Text = 0
            End Try
            Try
                For i = Form_PokazZlecen2Em1.FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
                    Form_PokazZlecen2Em1.FlowLayoutPanel1.Controls(i).Dispose()
                Next
                Form_PokazZlecen2Em1.FlowLayoutPanel1.Controls.Clear()
                Dim Suma_Wynik As Double = 0
                Dim Suma_Zadane As Double = 0
                Dim Suma_Przepr As Double = 0
                Dim Czy_Laczyc_karty As Boolean = JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy łączyć karty dla zlecenia <tak/nie>").ToString.ToUpper = "TAK"
                'Tworzenie podsumowania wszytkich ludzi pracujących nad zleceniem
                Dim ktoposumowaniePracownikow As New ArrayList
                For Each dane_wydanie As Object() In _wydanie
                    ' A card is created for every `_wydanie` row, but it is added to the panel
                    ' only when the row matches the current order and cards are not merged.
                    Dim karta As New UserControl2
                    'Dla danego Zlecenia
                    If dane_wydanie(0) = jednoZLecenie Then
                        'Karta dla każdego wiersza
                        If Not Czy_Laczyc_karty Then
                            karta.Label_Wykonawca.Text = dane_wydanie(3).Trim
                            Dim brygada As String = "!!! Brak brygady !!!"
                            For Each dane_brygady As Object() In _brygady
                                If dane_brygady(0) = dane_wydanie(3) Then
                                    brygada = dane_brygady(1).Trim
                                    'Rozliczenie w rozbiciu Jak suma dla danego zlecenia/brygady/kto
                                    For Each dane_rozliczenie As Object() In _rozlicz
                                        If dane_rozliczenie(0) = jednoZLecenie And dane_rozliczenie(1) = dane_wydanie(1) And dane_rozliczenie(2) = dane_wydanie(2) Then
                                            If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                                'Zaokrąglanie w każdym składniku ewidencji
                                                karta.Label_Zadane.Text = Format(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0), "######0")
                                                karta.Label_Przepr.Text = Format(Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                karta.Label_Wynik.Text = Format(Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0), "######0")
                                                Suma_Wynik = Suma_Wynik + (Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0) - Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0))
                                                Suma_Zadane = Suma_Zadane + Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0)
                                                Suma_Przepr = Suma_Przepr + Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0)
                                            Else
                                                'Słynna poprawka
                                                karta.Label_Zadane.Text = Format(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), "####0.000")
                                                karta.Label_Przepr.Text = Format(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                karta.Label_Wynik.Text = Format(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), "####0.000")
                                                Suma_Wynik = Suma_Wynik + (CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)))
                                                Suma_Zadane = Suma_Zadane + CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3))
                                                Suma_Przepr = Suma_Przepr + CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5))
                                            End If
                                            If CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)) - CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)) < 0 Then
                                                karta.Label_Przepr.ForeColor = Color.Red
                                                karta.Label_Wykonawca.ForeColor = Color.Red
                                                karta.Label_Wynik.ForeColor = Color.Red
                                                karta.Label_Zadane.ForeColor = Color.Red
                                                ' `Label_Strata` marks a losing card in this layout,
                                                ' in addition to the red labels.
                                                karta.Label_Strata.Visible = True
                                            Else
                                                karta.Label_Strata.Visible = False
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    Exit For
                                End If
                            Next
                            karta.Label_Wykonawca.Text = karta.Label_Wykonawca.Text & " " & brygada
                            karta.Width = 952
                            Form_PokazZlecen2Em1.FlowLayoutPanel1.Controls.Add(karta)
                        Else
                            'Karty łączone dla pracownika
                            Dim nowa As Boolean = True
                            For Each kto In ktoposumowaniePracownikow
                                If kto(0) = dane_wydanie(0) And kto(1) = dane_wydanie(3) Then
                                    nowa = False
                                    Exit For
                                End If
                            Next
                            'Szukam brygady do pracownika
                            Dim brygada As String = "!!! Brak Brygady !!!"
                            For Each dane_brygady In _brygady
                                If dane_brygady(0) = dane_wydanie(3) Then
                                    brygada = dane_brygady(1)
                                    Exit For
                                End If
                            Next

                            Dim Zadane_pracownika As Double = 0
                            Dim Przepr_pracownika As Double = 0
                            For Each dane_rozliczenie As Object() In _rozlicz
                                If dane_rozliczenie(0) = jednoZLecenie And dane_rozliczenie(1) = dane_wydanie(1) And dane_rozliczenie(2) = dane_wydanie(2) Then
                                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                                        Zadane_pracownika = Zadane_pracownika + Math.Round(CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3)), 0)
                                        Przepr_pracownika = Przepr_pracownika + Math.Round(CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5)), 0)
                                    Else
                                        Zadane_pracownika = Zadane_pracownika + CDbl(dane_rozliczenie(3)) * CDbl(dane_zlecenie(3))
                                        Przepr_pracownika = Przepr_pracownika + CDbl(dane_rozliczenie(4)) * CDbl(dane_zlecenie(5))
                                    End If
                                End If
                            Next
                            Suma_Wynik = Suma_Wynik + ((Zadane_pracownika - Przepr_pracownika))
                            Suma_Zadane = Suma_Zadane + (Zadane_pracownika)
                            Suma_Przepr = Suma_Przepr + (Przepr_pracownika)
                            If nowa = True Then
                                ktoposumowaniePracownikow.Add({dane_wydanie(0), dane_wydanie(3), brygada, Zadane_pracownika, Przepr_pracownika})
                            Else
                                For Each kto In ktoposumowaniePracownikow
                                    If kto(0) = dane_wydanie(0) And kto(1) = dane_wydanie(3) Then
                                        kto(3) = kto(3) + Zadane_pracownika
                                        kto(4) = kto(4) + Przepr_pracownika
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                    If JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Czy zaokrąglać <tak/nie>").ToString.ToUpper.Trim = "TAK" Then
                        Form_PokazZlecen2Em1.Label_Razem1.Text = Format(Suma_Wynik, "######0")
                        Form_PokazZlecen2Em1.Label_Razem11.Text = Format(Suma_Zadane, "######0")
                        Form_PokazZlecen2Em1.Label_Razem111.Text = Format(Suma_Przepr, "######0")
                    Else
                        Form_PokazZlecen2Em1.Label_Razem1.Text = Format(Suma_Wynik, "####0.000")
                        Form_PokazZlecen2Em1.Label_Razem11.Text = Format(Suma_Zadane, "####0.000")
                        Form_PokazZlecen2Em1.Label_Razem111.Text = Format(Suma_Przepr, "####0.000")
                    End If
                    ' The form-level loss marker follows the running total and is updated after
                    ' each row, so its final state reflects the whole order.
                    Form_PokazZlecen2Em1.Label_Strata.Visible = Suma_Wynik < 0
                Next
                ' Merged cards use the same entries as the one-screen branch but with the wider
                ' `UserControl2` width. No hours are computed here.
                If Czy_Laczyc_karty Then
                    'Karty łączone dla pracownika
                    For Each kto In ktoposumowaniePracownikow
                        Dim karta As New UserControl2
                        karta.Label_Wykonawca.Text = kto(1).Trim & " " & kto(2).Trim
                        karta.Label_Zadane.Text = kto(3)
                        karta.Label_Przepr.Text = kto(4)
                        karta.Label_Wynik.Text = kto(3) - kto(4)
                        Suma_Wynik = Suma_Wynik + (kto(3) - kto(4))
                        Suma_Zadane = Suma_Zadane + (kto(3))
                        Suma_Przepr = Suma_Przepr + (kto(4))
                        If (kto(3) - kto(4)) < 0 Then
                            karta.Label_Przepr.ForeColor = Color.Red
                            karta.Label_Wykonawca.ForeColor = Color.Red
                            karta.Label_Wynik.ForeColor = Color.Red
                            karta.Label_Zadane.ForeColor = Color.Red
                            karta.Label_Strata.Visible = True
                        Else
                            karta.Label_Strata.Visible = False
                        End If
                        karta.Width = 952
                        Form_PokazZlecen2Em1.FlowLayoutPanel1.Controls.Add(karta)
                    Next
                End If
            Catch ex As Exception
            End Try
            Dim opisZlecenia2 As String = ""

            Try
                Dim plik As New System.IO.StreamReader(((JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT") + IIf(InStrRev(JK_Biblioteka_1.JK_Rejestry.Rejestr_Odczytaj("Ścieżka do plików TXT").ToString, "\") <> 1, "\", "")).ToString & "" & jednoZLecenie & ".txt").ToString, System.Text.Encoding.Default)
                opisZlecenia2 = plik.ReadToEnd
                plik.Close()
            Catch ex As Exception
                ' The `Em2` description is cleared when the file can't be read, then set again
                ' from `opisZlecenia2` below.
                Form_PokazZlecen2Em2.Label_OpisZlecenia.Text = ""
            End Try
            Try
                ' If any of columns 10–13 can't be read, the assignment does not run and
                ' `opisZlecenia2` keeps only the file text.
                opisZlecenia2 = "Kontrakt dla firmy " & dane_zlecenie(10) & ". Waga całkowita " & dane_zlecenie(11) & "kg. Technolog prowadzący: " & dane_zlecenie(12) & ", Mistrz prowadzący: " & dane_zlecenie(13) & vbCrLf & vbCrLf & opisZlecenia2
            Catch ex As Exception
            End Try
            ' In this branch too, progress is written to `ProgressBar1` on `Form_PokazZlecen`.
            Form_PokazZlecen.ProgressBar1.Value = 0
            For Each dane_zaawans In _zaawans
                If dane_zaawans(0) = jednoZLecenie Then
                    Form_PokazZlecen.ProgressBar1.Value = dane_zaawans(1)
                    Exit For
                End If
            Next

            Form_PokazZlecen2Em2.Label_OpisZlecenia.Text = opisZlecenia2
            Form_PokazZlecen2Em1.Timer1.Enabled = True
            Form_PokazZlecen2Em1.Timer3.Enabled = True
            ' If `Em2` is on screen, the display switches back to `Em1` so that each new order
            ' starts on the first screen.
            If Form_PokazZlecen2Em2.Visible = True Then
                Form_PokazZlecen2Em1.Show()
                Form_PokazZlecen2Em2.Hide()
            End If
        End If
        ' With five orders, index 4 moves to 5, which is beyond `Count − 1`, so the index wraps to
        ' 0 and `start` is called. The next call at index 0 enters the opening block only if
        ' `start_apl` is then False.
        _aktualneNR = _aktualneNR + 1
        If _aktualneNR > _aktualne.Count - 1 Then
            _aktualneNR = 0
            start()
        End If
    End Sub
End Module
