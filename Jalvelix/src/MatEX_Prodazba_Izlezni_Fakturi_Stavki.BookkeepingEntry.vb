' Turns the amounts on a sales invoice form into the rows of one bookkeeping entry in
' dt_nalog_Fin_Mat, through the single method _Krijo_Fin_Nalog of this partial form class. The
' date, description, month, customer account and ffid are worked out once. One branch, chosen by
' the account prefix, then adds its rows in a fixed order that starts with the invoice total and
' ends with service VAT or the group account row. Every row also carries PrintFID, DataDitaFund
' and Par_OldFID. Whenever a total, VAT, revenue or service row is added, its raw amount, and for
' revenue and service rows its account, is also stored in the form's fin_ and Fin_ fields for
' other code to read. Option Compare Text makes the String = tests in this file compare as text
' under the current culture rather than by binary value.
Option Compare Text

Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits Form


    ''' <summary>
    ''' Adds the rows of a bookkeeping entry for this invoice to dt_nalog_Fin_Mat. Rows are added
    ''' only when My.Settings.Firma_EdbMK is 1 and the first three characters of txt_PR1_konto are
    ''' 663, 660, 633 or 740. Any other case adds nothing. The method never clears the table and
    ''' never resets the fin_ and Fin_ fields, so values from an earlier call stay until a non-zero
    ''' amount overwrites them.
    ''' </summary>
    Public Sub _Krijo_Fin_Nalog()

        ' Assigning Text to a Date converts it with the current culture. Text that is not a valid
        ' date throws InvalidCastException before any row is added.
        Dim dat As Date = cmb_DataOD.Text
        ' The invoice number text is appended as it stands, with no trimming or check. This one
        ' string is the fourth value of every row the call adds, so all rows of one entry share
        ' it.
        Dim opisW As String = "Фактура - " & txt_Faktura_BR.Text
        Dim BrojnaS As Integer

        ' BrojnaS is the month, 1 to 12, of the invoice date and goes into every row.
        BrojnaS = dat.Month

        ' The same checkbox that adds " Clen32" to the description also switches the revenue rows
        ' below to the x1xx accounts. For invoice 15 the description becomes "Фактура - 15
        ' Clen32".
        If chkbox_clen32.Checked = True Then
            ' The suffix changes only the text. Each account choice below reads
            ' chkbox_clen32.Checked again on its own and never looks at opisW.
            opisW = opisW & " Clen32"
        End If


        ' Computed once from the invoice date and written into every row.
        Dim DataDitaFund As Date = krijo_Dita_Fund(dat)

        ' kontoufus ends up holding only the first three characters of the customer account.
        ' Wherever a row needs the customer account, it reads txt_Kup_Konto.Text directly.
        Dim kontoufus As String
        ' ffid fills the third value of only the invoice total row and the group account row.
        ' Every VAT, revenue and service row passes an empty string there instead.
        Dim ffid As String = ""
        ' Value is converted to String by this assignment. When the control's Value is Nothing,
        ' kontoufus is Nothing too, and the Substring call below throws NullReferenceException
        ' rather than ArgumentOutOfRangeException.
        kontoufus = txt_Kup_Konto.Value
        ' Substring(0, 3) throws when the customer account value has fewer than three characters,
        ' so this line fails before any row is added.
        kontoufus = kontoufus.Substring(0, 3)


        ' Only a setting of exactly 0 leaves ffid empty. Any other value puts the customer account
        ' in ffid. The later checks test for exactly 1, so a value such as 2 fills ffid but takes
        ' the non-1 branches.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            ' With 0, both the total row and the group account row get an empty third value, and
            ' the total row takes the customer account as its own account further down.
            ffid = ""
        Else

            ' ffid reads Text, the same property the non-1 branches use as the total row's
            ' account. With a setting such as 2, that row carries the customer account both as its
            ' account and as its third value.
            ffid = txt_Kup_Konto.Text
        End If

        ' Every local above is computed before this test. An unparsable date or a customer account
        ' shorter than three characters therefore throws even when this setting would lead to no
        ' rows. Inside, the prefix tests form one If/ElseIf chain, so at most one group is booked
        ' per call.
        If My.Settings.Firma_EdbMK = 1 Then


            ' Substring(0, 3) throws ArgumentOutOfRangeException when the account text is shorter
            ' than three characters. The same call is evaluated again in each ElseIf.
            If txt_PR1_konto.Text.Substring(0, 3) = "663" Then

                ' With subanalytics set to 1, the total goes to the fixed account 120000 and the
                ' customer account travels in ffid. Otherwise the customer account itself is the
                ' row account.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then


                    ' The test uses rumb of the value, so an amount that rumb turns into 0 adds no
                    ' row and leaves the stored field unchanged. The row gets the rumb value, but
                    ' Fin_IznosFaktura keeps the raw control value.
                    If rumb(VV_Vkupno.Value) <> 0 Then


                        ' Every Rows.Add passes eleven values by position, so the order must match
                        ' the columns of dt_nalog_Fin_Mat: date, account, ffid, description,
                        ' amount on one side, amount on the other, 101, month, PrintFID,
                        ' DataDitaFund, Par_OldFID. Adding, removing or reordering a column means
                        ' changing every call in this method.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "120000", ffid, opisW, rumb(VV_Vkupno.Value),
                                                  0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else


                    ' Reached for a setting of 0 and for any value other than 1.
                    If rumb(VV_Vkupno.Value) <> 0 Then


                        ' The total row puts the full rounded invoice amount on the first side.
                        ' Most later rows in this group use the second side; only the 664xx
                        ' mirrors and the 701000 row use the first.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_Kup_Konto.Text, ffid, opisW, rumb(VV_Vkupno.Value),
                                                 0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                        ' Fin_IznosFaktura gets the same raw value whichever subanalytics branch
                        ' ran. Only the row's account differs between the two.
                        Fin_IznosFaktura = VV_Vkupno.Value

                    End If

                End If


                ' For the 663 group, goods VAT per rate goes to 2300xx on the second amount side.
                ' The rate is the last two digits of the account: 230005, 230010, 230018.
                If rumb(VV_DDV5.Value) <> 0 Then


                    ' VAT rows put 0 in the fifth value and the rounded amount in the sixth, the
                    ' side opposite the total row, and leave the ffid value empty.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "230005", "", opisW, 0, rumb(VV_DDV5.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    ' Fin_DDV5 is set here and not by the mirrored 664005 row below, so the mirror
                    ' leaves nothing behind in the fields.
                    Fin_DDV5 = VV_DDV5.Value

                End If

                ' The 10% goods VAT is booked in the 663 and 633 groups but never in the 660
                ' group.
                If rumb(VV_DDV10.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "230010", "", opisW, 0, rumb(VV_DDV10.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    ' Fin_DDV10 is assigned only in the 663 and 633 groups.
                    Fin_DDV10 = VV_DDV10.Value

                End If

                If rumb(VV_DDV18.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "230018", "", opisW, 0, rumb(VV_DDV18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    ' Like the other Fin_DDV fields, Fin_DDV18 stores the raw control value, while
                    ' the row above got its rumb value.
                    Fin_DDV18 = VV_DDV18.Value

                End If

                ' Each goods VAT amount is booked a second time, at 664xx on the opposite side and
                ' with the same rumb value, so each rate appears once on each side.
                If rumb(VV_DDV5.Value) <> 0 Then


                    ' Example: VV_DDV5 50 gives 230005 with amounts (0, rumb(50)) above and 664005
                    ' with (rumb(50), 0) here.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "664005", "", opisW, rumb(VV_DDV5.Value),
                                              0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If


                If rumb(VV_DDV10.Value) <> 0 Then


                    ' Each mirror row repeats the test of its 2300xx row above. A rate that got a
                    ' VAT row therefore also gets its mirror.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "664010", "", opisW, rumb(VV_DDV10.Value),
                                              0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If

                If rumb(VV_DDV18.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "664018", "", opisW, rumb(VV_DDV18.Value),
                                              0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If


                ' Under Clen32 this group books only the 5% and 18% goods amounts, at 7411xx. The
                ' 0% and 10% amounts get no 741 row but still enter the 701000 sum below.
                If chkbox_clen32.Checked = True Then

                    ' Under Clen32, fin_Prodvr0, fin_konto0, fin_Prodvr10 and fin_Konto10 are not
                    ' assigned in this group. After the call they still hold whatever they held
                    ' before it.
                    If rumb(VV_Pro5.Value) <> 0 Then


                        ' Under Clen32, the 5% goods revenue goes to 741105 on the second side.
                        ' The 701000 row below takes it, together with the other rates, on the
                        ' first side.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "741105", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        ' Each fin_ pair keeps the amount and the account it was booked to, so
                        ' later code sees the account actually chosen for Clen32 or not.
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741105"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741118", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        ' Both the Clen32 branch and the plain branch write the 18% pair. After a
                        ' call, fin_konto18 shows which of 741118 or 741018 was booked.
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741118"
                    End If
                Else

                    ' Without Clen32, each of the four goods rates gets its own 7410xx row. The
                    ' rate forms the last two digits, with 00 for the zero rate.
                    If rumb(VV_Pro0.Value) <> 0 Then


                        ' A zero-rate sale still gets its own revenue row whenever its rumb value
                        ' is non-zero.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "741000", "", opisW, 0, rumb(VV_Pro0.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "741000"
                    End If

                    If rumb(VV_Pro5.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741005", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741005"
                    End If

                    If rumb(VV_Pro10.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741010", "", opisW, 0, rumb(VV_Pro10.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        ' fin_Prodvr10 and fin_Konto10 are assigned only in this non-Clen32 branch
                        ' of the group.
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "741010"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        ' Example without Clen32: Pro0 30 and Pro18 200 add rows 741000 and
                        ' 741018, and fin_konto0 and fin_konto18 become those two accounts.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "741018", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741018"
                    End If

                End If

                ' Each term goes through rumb before adding, so both the test and the row amount
                ' are sums of rounded parts. The 660 and 633 groups apply rumb once to the raw sum
                ' instead. Example under Clen32: Pro0 30 and Pro5 100 give a 741105 row of
                ' rumb(100), but a 701000 row built from rumb(30) and rumb(100).
                If rumb(VV_Pro0.Value) + rumb(VV_Pro5.Value) + rumb(VV_Pro10.Value) + rumb(VV_Pro18.Value) <> 0 Then


                    ' This row carries all goods revenue across the rates on the first side,
                    ' against the per-rate 741 rows on the second.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "701000", "", opisW, rumb(VV_Pro0.Value) + rumb(VV_Pro5.Value) + rumb(VV_Pro10.Value) + rumb(VV_Pro18.Value), 0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                End If

                ' Services come from the V_Usl fields, which hold amounts without VAT. Clen32
                ' moves them from 7400xx to 7401xx, and the rate again forms the last two digits.
                If chkbox_clen32.Checked = True Then

                    ' Service amounts are plain fields, read without .Value. They are visited 18,
                    ' 10, 5, 0, the reverse of the goods order, so the service rows reach the
                    ' table in that order.
                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740118", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        ' fin_uslvr18 keeps the raw field value while the row gets the rumb value,
                        ' the same split as for the goods fields.
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740110", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If

                    ' Example: V_Usl5BezDDV 100 under Clen32 adds 740105 with (0, rumb(100)), and
                    ' sets fin_uslvr5 to 100 and fin_usl5konto to 740105.
                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740105", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If

                    ' The zero-rate service row is checked last, after 5%.
                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740100", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If
                Else

                    ' Without Clen32, the same four service fields post to 7400xx and fill the
                    ' same fin_usl fields.
                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740018", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740010", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740005", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740000", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If


                ' Service VAT always goes to 2301xx, whatever the account group or Clen32 setting.
                If rumb(V_Usl5DDV) <> 0 Then

                    ' Unlike goods VAT in this group, service VAT gets no mirrored 664 row on the
                    ' first side.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "230105", "", opisW, 0, rumb(V_Usl5DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If

                If rumb(V_Usl10DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230110", "", opisW, 0, rumb(V_Usl10DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If

                ' Example without Clen32: V_Usl18BEzDDV 100 and V_Usl18DDV 18 add 740018 with (0,
                ' rumb(100)) above and 230118 with (0, rumb(18)) here.
                If rumb(V_Usl18DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230118", "", opisW, 0, rumb(V_Usl18DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If

                ' Both branches add the same row with the same values. The setting matters here
                ' only through ffid.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' Only VV_Pro0 gets its own rumb inside the sum; the other terms are added raw
                    ' and rounded once. Example: DDV5 5, DDV18 36, Pro5 100, Pro18 200 give 341
                    ' before the outer rumb.
                    If rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then


                        ' The revenue group account takes goods VAT plus goods revenue on the
                        ' second side, with ffid as its subaccount.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    End If

                Else
                    If rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then


                        ' The account is txt_PR1_konto.Value, while the group was chosen from the
                        ' first three characters of txt_PR1_konto.Text. The row carries whatever
                        ' Value holds, not the three-character prefix.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    End If
                End If
            ElseIf (txt_PR1_konto.Text.Substring(0, 3)) = "660" Then
                ' The 660 group books the total the same way as 663. VAT is booked only for the 5%
                ' and 18% rates, with no mirrored 664 rows.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If rumb(VV_Vkupno.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "120000", ffid, opisW, rumb(VV_Vkupno.Value),
                                                  0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else

                    If rumb(VV_Vkupno.Value) <> 0 Then


                        ' The total row matches the 663 group exactly. The groups diverge only
                        ' after it.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_Kup_Konto.Text, ffid, opisW, rumb(VV_Vkupno.Value),
                                                  0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                End If

                ' VV_DDV10 is not booked anywhere in this group, so Fin_DDV10 is left as it was
                ' before the call.
                If rumb(VV_DDV5.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "230005", "", opisW, 0, rumb(VV_DDV5.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    Fin_DDV5 = VV_DDV5.Value

                End If

                If rumb(VV_DDV18.Value) <> 0 Then


                    ' Fin_DDV18 is set here, and no 664018 mirror follows in this group.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "230018", "", opisW, 0, rumb(VV_DDV18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    Fin_DDV18 = VV_DDV18.Value

                End If

                ' As in the 663 group, Clen32 books only the 5% and 18% goods rows here.
                If chkbox_clen32.Checked = True Then

                    ' fin_Konto5 gets 741105 here, just as in the 663 group, so the field alone
                    ' does not show which group booked it.
                    If rumb(VV_Pro5.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741105", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741105"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741118", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741118"
                    End If
                Else

                    ' Without Clen32, the 660 group books the same four 7410xx accounts as the 663
                    ' group.
                    If rumb(VV_Pro0.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741000", "", opisW, 0, rumb(VV_Pro0.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "741000"
                    End If

                    If rumb(VV_Pro5.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741005", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741005"
                    End If

                    If rumb(VV_Pro10.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741010", "", opisW, 0, rumb(VV_Pro10.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "741010"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "741018", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741018"
                    End If
                End If


                ' Unlike the 663 group, rumb is applied once to the raw sum of the four goods
                ' amounts, both in this test and in the row.
                If rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) <> 0 Then
                    ' The terms appear in a different order from the test, but they are the same
                    ' four values.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "701000", "", opisW, rumb(VV_Pro0.Value + VV_Pro10.Value + VV_Pro18.Value + VV_Pro5.Value), 0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                End If


                ' The service rows in this group use the same accounts, order and fin_usl fields
                ' as in the 663 group.
                If chkbox_clen32.Checked = True Then

                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740118", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740110", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740105", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740100", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If
                Else

                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740018", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740010", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740005", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740000", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If


                ' Service VAT is booked for all three rates even though the goods VAT above skips
                ' 10%. A 10% service VAT amount still gets a 230110 row here.
                If rumb(V_Usl5DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230105", "", opisW, 0, rumb(V_Usl5DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If

                If rumb(V_Usl10DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230110", "", opisW, 0, rumb(V_Usl10DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If

                If rumb(V_Usl18DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230118", "", opisW, 0, rumb(V_Usl18DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If

                ' In the 660 group the group account gets only the goods revenue sum, without VAT.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' Both settings add the same row and differ only through ffid. Neither goods
                    ' VAT nor service VAT reaches the group account in this group.
                    If rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro0.Value + VV_Pro10.Value) <> 0 Then
                        ' As in the 663 group, the account is the Value of txt_PR1_konto rather
                        ' than its Text.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    End If
                Else
                    If rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro0.Value + VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro0.Value + VV_Pro10.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    End If

                End If
            ElseIf (txt_PR1_konto.Text.Substring(0, 3)) = "633" Then

                ' The 633 group books goods VAT to 2302xx, mirrored at 6642xx on the opposite
                ' side.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If rumb(VV_Vkupno.Value) <> 0 Then


                        ' Written on one line, but it passes the same eleven values in the same
                        ' order as the multi-line calls.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "120000", ffid, opisW, rumb(VV_Vkupno.Value), 0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else
                    If rumb(VV_Vkupno.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_Kup_Konto.Text, ffid, opisW, rumb(VV_Vkupno.Value), 0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value

                    End If
                End If
                ' Goods VAT in this group uses 2302xx, so it never shares an account with the
                ' 2301xx service VAT rows added later.
                If rumb(VV_DDV5.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "230205", "", opisW, 0, rumb(VV_DDV5.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    ' Fin_DDV5 gets the raw amount whichever group ran, so it does not show
                    ' whether 230005 or 230205 was booked.
                    Fin_DDV5 = VV_DDV5.Value

                End If

                If rumb(VV_DDV10.Value) <> 0 Then


                    ' 230210 is the 10% rate in the 2302xx series. Unlike in the 660 group, 10%
                    ' goods VAT is booked here.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "230210", "", opisW, 0, rumb(VV_DDV10.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    Fin_DDV10 = VV_DDV10.Value

                End If

                If rumb(VV_DDV18.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "230218", "", opisW, 0, rumb(VV_DDV18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    Fin_DDV18 = VV_DDV18.Value

                End If

                If rumb(VV_DDV5.Value) <> 0 Then


                    ' Example: VV_DDV5 10 gives 230205 with (0, rumb(10)) above and 664205 with
                    ' (rumb(10), 0) here.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "664205", "", opisW, rumb(VV_DDV5.Value), 0,
                                                   101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If

                If rumb(VV_DDV10.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "664210", "", opisW, rumb(VV_DDV10.Value), 0,
                                                   101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If

                If rumb(VV_DDV18.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(dat, "664218", "", opisW, rumb(VV_DDV18.Value), 0,
                                                   101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                End If

                ' In the 633 group all four goods rates are booked in both modes, to 7401xx under
                ' Clen32 and to 7400xx otherwise. These are the same accounts the service rows use
                ' below.
                If chkbox_clen32.Checked = True Then

                    If rumb(VV_Pro0.Value) <> 0 Then


                        ' Goods and services in the 633 group can post to the same account, for
                        ' example 740100, as separate rows. fin_konto0 and fin_usl0konto then hold
                        ' the same account.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "740100", "", opisW, 0, rumb(VV_Pro0.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "740100"
                    End If

                    If rumb(VV_Pro5.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740105", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "740105"
                    End If

                    If rumb(VV_Pro10.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740110", "", opisW, 0, rumb(VV_Pro10.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "740110"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740118", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "740118"
                    End If
                Else

                    ' Without Clen32, the goods rows use 7400xx, the same accounts the service
                    ' rows below use without Clen32.
                    If rumb(VV_Pro0.Value) <> 0 Then


                        ' fin_konto0 becomes 740000, the account that the zero-rate service row
                        ' below also uses without Clen32.
                        dt_nalog_Fin_Mat.Rows.Add(dat, "740000", "", opisW, 0, rumb(VV_Pro0.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "740000"
                    End If

                    If rumb(VV_Pro5.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740005", "", opisW, 0, rumb(VV_Pro5.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "740005"
                    End If

                    If rumb(VV_Pro10.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740010", "", opisW, 0, rumb(VV_Pro10.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "740010"
                    End If

                    If rumb(VV_Pro18.Value) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740018", "", opisW, 0, rumb(VV_Pro18.Value),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "740018"
                    End If
                End If

                ' As in the 660 group, rumb is applied once to the raw sum.
                If rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) <> 0 Then


                    ' The 633 group counts goods revenue against 700000, not 701000 as in the 663
                    ' and 660 groups.
                    dt_nalog_Fin_Mat.Rows.Add(dat, "700000", "", opisW, rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value), 0,
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                End If

                ' Service rows may post to the same accounts as the goods rows above. An account
                ' such as 740118 can then appear twice in one entry, with separate amounts.
                If chkbox_clen32.Checked = True Then

                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740118", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        ' fin_uslvr18 and Fin_ProdVred18 hold their own amounts even when both
                        ' rows went to 740118.
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740110", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740105", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740100", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If
                Else

                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740018", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740010", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740005", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740000", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If


                If rumb(V_Usl5DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230105", "", opisW, 0, rumb(V_Usl5DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If

                If rumb(V_Usl10DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230110", "", opisW, 0, rumb(V_Usl10DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If

                If rumb(V_Usl18DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230118", "", opisW, 0, rumb(V_Usl18DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If

                ' With subanalytics 1, the group account gets goods VAT for all three rates plus
                ' all four goods amounts.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' VV_Pro0 is added raw here, not rounded on its own as in the 663 group, and a
                    ' single rumb covers the whole seven-term sum. Example: DDV18 36, Pro0 10 and
                    ' Pro18 200, with the rest 0, give rumb(246).
                    If rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then

                        ' The row amount repeats the same seven values in a different order, with
                        ' ffid as the third value.
                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_Pro0.Value + VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)

                    End If
                Else
                    ' Without subanalytics 1, the sum here is built from goods VAT and all four
                    ' goods amounts.
                    If rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then

                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_PR1_konto.Value, ffid, opisW, 0, rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value),
                                              101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    End If

                End If
            ElseIf (txt_PR1_konto.Text.Substring(0, 3)) = "740" Then
                ' The 740 group books only the invoice total, services without VAT and service
                ' VAT. It adds no goods, goods VAT or group account rows.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' No goods rows follow in this group. Whatever VV_Vkupno holds goes only into
                    ' this total row, and goods revenue and goods VAT get no rows of their own.
                    If rumb(VV_Vkupno.Value) <> 0 Then

                        dt_nalog_Fin_Mat.Rows.Add(dat, "120000", ffid, opisW, rumb(VV_Vkupno.Value), 0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value

                    End If

                Else
                    If rumb(VV_Vkupno.Value) <> 0 Then

                        dt_nalog_Fin_Mat.Rows.Add(dat, txt_Kup_Konto.Text, ffid, opisW, rumb(VV_Vkupno.Value), 0, 101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value

                    End If

                End If
                ' Clen32 selects the 7401xx service accounts here as in the other groups.
                If chkbox_clen32.Checked = True Then

                    ' These are the only revenue rows of the 740 group. No fin_Prodvr, fin_konto
                    ' or Fin_DDV field is assigned here, so those keep their earlier values.
                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740118", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740110", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740105", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If

                    ' The 0% service row comes last, as in every group.
                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740100", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If
                Else

                    ' Without Clen32, the services post to 7400xx, as in the other groups.
                    If rumb(V_Usl18BEzDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740018", "", opisW, 0, rumb(V_Usl18BEzDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If

                    If rumb(V_Usl10BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740010", "", opisW, 0, rumb(V_Usl10BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If

                    If rumb(V_Usl5BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740005", "", opisW, 0, rumb(V_Usl5BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If

                    If rumb(V_Usl0BezDDV) <> 0 Then


                        dt_nalog_Fin_Mat.Rows.Add(dat, "740000", "", opisW, 0, rumb(V_Usl0BezDDV),
                                                  101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If


                ' Service VAT is the last set of rows for this group. With no group account row,
                ' the method ends after these three checks.
                If rumb(V_Usl5DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230105", "", opisW, 0, rumb(V_Usl5DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If

                If rumb(V_Usl10DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230110", "", opisW, 0, rumb(V_Usl10DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If

                If rumb(V_Usl18DDV) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(dat, "230118", "", opisW, 0, rumb(V_Usl18DDV),
                                             101, BrojnaS, PrintFID, DataDitaFund, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If

            End If

        End If

    End Sub

End Class
