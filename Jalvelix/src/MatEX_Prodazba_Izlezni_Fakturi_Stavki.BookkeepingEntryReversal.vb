' Builds the reversing journal rows for the invoice shown on this form and appends them to the
' form's dt_nalog_Fin_Mat table; nothing is saved here. _Krijo_Fin_Nalog_Storno reads the date,
' the invoice number, the buyer account and the amount controls. Only when My.Settings.Firma_EdbMK
' is 1, it picks one block of postings by the first three characters of txt_PR1_konto. Every row
' shares the date, description, the constant 102, the month, PrintFID, DF and Par_OldFID, and
' carries one negated amount in either its fifth or its sixth value. As rows are added, it also
' records the positive amounts and chosen accounts in the form-level Fin_ and fin_ fields, and
' Option Compare Text makes every string test in the file a case-insensitive text comparison.
Option Compare Text

Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.OleDb

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends rows only and never clears dt_nalog_Fin_Mat, so a second call for the same invoice
    ''' adds a second full set of rows. It also never resets the Fin_ and fin_ fields. A field whose
    ''' row is skipped because its amount is zero keeps whatever an earlier call or other code left
    ''' in it. Each Rows.Add passes eleven values by position, so their order must stay aligned with
    ''' the column order of dt_nalog_Fin_Mat.
    ''' </summary>
    Public Sub _Krijo_Fin_Nalog_Storno()
        Dim MesecVnes As Integer
        ' The combo text is converted implicitly to Date. Text that does not parse as a date
        ' throws InvalidCastException here, before any row is added or any field changed.
        Dim _Datum_Dokument As Date = cmb_DataOD.Text
        ' This text becomes the description of every row added below, so all rows of one reversal
        ' can be recognised by the invoice number taken from txt_Faktura_BR.
        Dim _Opis As String = "Storno -Fra - " & txt_Faktura_BR.Text

        ' The month number, 1 to 12, of the document date is written as the eighth value of every
        ' row.
        MesecVnes = _Datum_Dokument.Month

        ' The suffix is added once, before any row is built, so every row of a clen32 reversal
        ' carries it, not just the rows whose accounts change with the checkbox.
        If chkbox_clen32.Checked Then
            _Opis = _Opis & " Clen32"
        End If

        ' DF is computed once from the document date by krijo_Dita_Fund and passed unchanged as
        ' the tenth value of every row.
        Dim DF As Date = krijo_Dita_Fund(_Datum_Dokument)
        Dim Kup_Kon6 As String
        Dim Subanalitika_Kon As String = ""

        ' CType of an empty Value gives Nothing, and Substring on Nothing then throws
        ' NullReferenceException. A value shorter than three characters throws
        ' ArgumentOutOfRangeException on the next line.
        Kup_Kon6 = CType(txt_Kup_Konto.Value, String)
        Kup_Kon6 = Kup_Kon6.Substring(0, 3)

        ' Only a setting of 0 leaves the subaccount empty. Any other value, not only 1, copies the
        ' buyer account text into it. The blocks below test for exactly 1, so a setting such as 2
        ' takes their Else paths with the buyer account in both the account and subaccount
        ' positions.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Subanalitika_Kon = ""
        Else
            Subanalitika_Kon = txt_Kup_Konto.Text
        End If


        ' With any other value of Firma_EdbMK the method ends without adding rows or touching the
        ' Fin_ and fin_ fields.
        If My.Settings.Firma_EdbMK = 1 Then

            ' The chain tests the prefixes 663, 660, 633 and 740 in that order, and each ElseIf
            ' takes a fresh Substring. A prefix matching none of them adds nothing. A
            ' txt_PR1_konto text shorter than three characters throws ArgumentOutOfRangeException
            ' at this first test.
            If txt_PR1_konto.Text.Substring(0, 3) = "663" Then

                ' With the subaccount setting at 1, the total row goes to the fixed account
                ' 120000, and the buyer account travels in the subaccount position. Otherwise the
                ' buyer account itself is the posted account.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' Every amount in this method follows one pattern: pass it through
                    ' Funkcionet_Perbashketa.rumb, add a row only if that result is non-zero, and
                    ' store it multiplied by -1. For example, VV_Vkupno of 1180 gives a row with
                    ' -rumb(1180) as the fifth value and 0 as the sixth.
                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "120000", Subanalitika_Kon, _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        ' The field keeps the raw, positive control value, not the processed and
                        ' negated amount written into the row. It is assigned only when the row is
                        ' actually added.
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else

                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        ' Here the subaccount is empty when the setting is 0. For any other value
                        ' except 1, it equals the same buyer account text used as the account.
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_Kup_Konto.Text, Subanalitika_Kon, _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                End If

                ' Each VV_DDV rate gets its own row in the 2300xx series, with the amount in the
                ' sixth value. For example, VV_DDV5 of 50 and VV_DDV18 of 180 give rows 230005 and
                ' 230018 with -50 and -180 in the sixth position, and no 230010 row when VV_DDV10
                ' is zero.
                If Funkcionet_Perbashketa.rumb(VV_DDV5.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230005", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    ' Fin_DDV5, Fin_DDV10 and Fin_DDV18 take the positive control value only when
                    ' the matching row is written.
                    Fin_DDV5 = VV_DDV5.Value
                End If

                If Funkcionet_Perbashketa.rumb(VV_DDV10.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230010", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV10.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV10 = VV_DDV10.Value
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV18.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230018", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV18 = VV_DDV18.Value
                End If

                ' The same three VAT amounts are posted again to 6640xx, this time as the fifth
                ' value. Each non-zero rate in this block therefore yields a pair of rows with
                ' equal negated amounts on opposite sides. No field is recorded for this second
                ' row of the pair.
                If Funkcionet_Perbashketa.rumb(VV_DDV5.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664005", "", _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_DDV5.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If

                If Funkcionet_Perbashketa.rumb(VV_DDV10.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664010", "", _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_DDV10.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV18.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664018", "", _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_DDV18.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If

                ' Under clen32 only rates 5 and 18 get 7411xx rows. VV_Pro0 and VV_Pro10 receive
                ' no account row here, yet they are still added into the 701000 total below.
                If chkbox_clen32.Checked Then 'Clen 32.ст.2
                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741105", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        ' The account field is set along with the value, so later readers of
                        ' fin_Konto5 can tell whether 741105 or 741005 was used for this call.
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741105"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741118", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741118"
                    End If
                Else
                    ' Without clen32, each of the four product rates goes to its own 7410xx
                    ' account, with the amount in the sixth value.
                    If Funkcionet_Perbashketa.rumb(VV_Pro0.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741000", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro0.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "741000"
                    End If


                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741005", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741005"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741010", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro10.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "741010"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741018", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741018"
                    End If
                End If

                ' The 701000 row sums the four product amounts after passing each one through rumb
                ' separately. Worked through with clen32 checked, VV_Pro0 100, VV_Pro5 50,
                ' VV_Pro10 0 and VV_Pro18 200 give 741105 with -50 and 741118 with -200 in the
                ' sixth position, and 701000 with -350 in the fifth.
                If Funkcionet_Perbashketa.rumb(VV_Pro0.Value) + Funkcionet_Perbashketa.rumb(VV_Pro5.Value) + Funkcionet_Perbashketa.rumb(VV_Pro10.Value) + Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "701000", "", _Opis,
                                             (Funkcionet_Perbashketa.rumb(VV_Pro0.Value) + Funkcionet_Perbashketa.rumb(VV_Pro5.Value) + Funkcionet_Perbashketa.rumb(VV_Pro10.Value) + Funkcionet_Perbashketa.rumb(VV_Pro18.Value)) * -1, 0, 102,
                                             MesecVnes, PrintFID, DF, Par_OldFID)

                End If

                ' Service amounts come from the form fields V_Usl…BezDDV, not from controls. With
                ' clen32 they post to 7401xx accounts, and otherwise to 7400xx, each in the sixth
                ' value.
                If chkbox_clen32.Checked Then
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740118", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        ' Each fin_usl… value and account pair is written together, so the account
                        ' always matches the last service row actually added for that rate.
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740110", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740105", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740100", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If

                Else
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740018", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740010", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740005", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740000", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If


                ' Service VAT rows go to the 2301xx series whether or not clen32 is checked.
                ' Unlike the product VAT, they have no 664 counterpart rows.
                If Funkcionet_Perbashketa.rumb(V_Usl5DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230105", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl5DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl10DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230110", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl10DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl18DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230118", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl18DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If
                ' The closing row goes to the account in txt_PR1_konto, with the subaccount chosen
                ' earlier. Its sixth value is the negated sum of the three VAT and four product
                ' amounts, and the service amounts are left out. For example, VAT 180 plus
                ' products 1000 gives -rumb(1180). This branch applies rumb to VV_Pro0 in the test
                ' but not inside the posted amount.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + Funkcionet_Perbashketa.rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + VV_Pro0.Value + VV_Pro10.Value + VV_Pro5.Value + VV_Pro18.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)

                    End If
                Else
                    ' Same account, subaccount and amount as the branch above, except that VV_Pro0
                    ' also passes through rumb inside the posted sum.
                    If Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + Funkcionet_Perbashketa.rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                                                 0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV5.Value + VV_DDV10.Value + Funkcionet_Perbashketa.rumb(VV_Pro0.Value) + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) * -1, 102,
                                                 MesecVnes, PrintFID, DF, Par_OldFID)

                    End If
                End If

            ElseIf txt_PR1_konto.Text.Substring(0, 3) = "660" Then

                ' The 660 block starts with the same total row as 663. After that, it posts VAT
                ' only at rates 5 and 18, adds no 664 rows, and leaves VAT out of its closing row.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "120000", Subanalitika_Kon, _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else

                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_Kup_Konto.Text, Subanalitika_Kon, _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)

                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                End If

                ' VV_DDV10 is never read in this block, so a rate-10 VAT amount produces no row
                ' and leaves Fin_DDV10 untouched.
                If Funkcionet_Perbashketa.rumb(VV_DDV5.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230005", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV5 = VV_DDV5.Value
                End If

                If Funkcionet_Perbashketa.rumb(VV_DDV18.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230018", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV18 = VV_DDV18.Value
                End If

                ' The product rows use the same 741 accounts and the same clen32 split as the 663
                ' block, including no row for VV_Pro0 and VV_Pro10 under clen32.
                If chkbox_clen32.Checked Then 'Clen 32.ст.2

                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741105", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741105"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741118", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741118"
                    End If
                Else

                    If Funkcionet_Perbashketa.rumb(VV_Pro0.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741000", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro0.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "741000"
                    End If


                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741005", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "741005"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741010", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro10.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "741010"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "741018", "", _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "741018"
                    End If

                End If

                ' Here rumb is applied once to the raw sum of the four product amounts, whereas
                ' the 663 block adds four separately processed values. The 701000 amount is
                ' therefore rumb(Pro0 + Pro5 + Pro10 + Pro18) negated.
                If Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "701000", "", _Opis,
                     Funkcionet_Perbashketa.rumb(VV_Pro0.Value + VV_Pro10.Value + VV_Pro18.Value + VV_Pro5.Value) * -1, 0, 102,
                     MesecVnes, PrintFID, DF, Par_OldFID)
                End If

                ' Service rows and their fin_usl… fields follow exactly the same accounts and
                ' rules as in the 663 block.
                If chkbox_clen32.Checked Then
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740118", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740110", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740105", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740100", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If

                Else
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740018", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740010", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740005", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"

                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740000", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If

                End If



                ' Service VAT posts to the 2301xx series in this block as well, in the sixth
                ' value.
                If Funkcionet_Perbashketa.rumb(V_Usl5DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230105", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl5DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl10DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230110", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl10DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl18DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230118", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl18DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If
                ' The closing row against txt_PR1_konto carries only the negated product sum, for
                ' example -rumb(1000) for products of 1000 with VAT of 180. The two setting
                ' branches add identical rows, differing only in where the subaccount came from.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro0.Value + VV_Pro10.Value) <> 0 Then

                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro0.Value + VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                                                  0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                    End If
                End If

            ElseIf txt_PR1_konto.Text.Substring(0, 3) = "633" Then


                '5.Vizirano

                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' In the 633 block the total row matches the other blocks. VAT then moves to
                    ' the 2302xx and 6642xx series, products go to 740 accounts, and their total
                    ' goes to 700000.
                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "120000", Subanalitika_Kon, _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else

                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_Kup_Konto.Text, Subanalitika_Kon, _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                End If

                ' All three VAT rates are posted here, to 230205, 230210 and 230218, as the sixth
                ' value.
                If Funkcionet_Perbashketa.rumb(VV_DDV5.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230205", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV5.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV5 = VV_DDV5.Value
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV10.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230210", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV10.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV10 = VV_DDV10.Value
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV18.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230218", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value) * -1, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                    Fin_DDV18 = VV_DDV18.Value
                End If


                'Vizirani DDV 
                If Funkcionet_Perbashketa.rumb(VV_DDV5.Value) <> 0 Then
                    ' The counterpart rows for the same VAT amounts use the 6642xx series as the
                    ' fifth value, again without recording any field.
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664205", "", _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_DDV5.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV10.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664210", "", _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_DDV10.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If
                If Funkcionet_Perbashketa.rumb(VV_DDV18.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "664218", "", _Opis,
                                               Funkcionet_Perbashketa.rumb(VV_DDV18.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                End If


                ' Unlike the 663 and 660 blocks, clen32 here posts all four product rates, to
                ' 7401xx. The same 740 accounts also receive the service rows below. For example,
                ' with no clen32, both VV_Pro18 and V_Usl18BEzDDV produce separate 740018 rows,
                ' and fin_konto18 and fin_usl18konto both end up holding 740018.
                If chkbox_clen32.Checked Then 'Clen 32.ст.3

                    If Funkcionet_Perbashketa.rumb(VV_Pro0.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740100", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro0.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "740100"
                    End If

                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740105", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "740105"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740110", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro10.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "740110"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740118", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "740118"
                    End If

                Else
                    ' Without clen32, the four product rates post to 7400xx, again the same
                    ' accounts the service rows use further down.
                    If Funkcionet_Perbashketa.rumb(VV_Pro0.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740000", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro0.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr0 = VV_Pro0.Value
                        fin_konto0 = "740000"
                    End If

                    If Funkcionet_Perbashketa.rumb(VV_Pro5.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740005", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro5.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr5 = VV_Pro5.Value
                        fin_Konto5 = "740005"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro10.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740010", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro10.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_Prodvr10 = VV_Pro10.Value
                        fin_Konto10 = "740010"
                    End If
                    If Funkcionet_Perbashketa.rumb(VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740018", "", _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_Pro18.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_ProdVred18 = VV_Pro18.Value
                        fin_konto18 = "740018"
                    End If

                End If

                ' This block's product total goes to 700000 instead of 701000, computed as one
                ' rumb of the raw sum, and is written in the fifth value.
                If Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) <> 0 Then


                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "700000", "", _Opis,
                      Funkcionet_Perbashketa.rumb(VV_Pro5.Value + VV_Pro18.Value + VV_Pro10.Value + VV_Pro0.Value) * -1, 0, 102,
                      MesecVnes, PrintFID, DF, Par_OldFID)

                End If


                ' Service rows are identical to the earlier blocks. Any of them may land on an
                ' account that already got a product row above, which gives two rows with that
                ' account.
                If chkbox_clen32.Checked Then
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740118", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740110", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740105", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740100", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If

                Else
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740018", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740010", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740005", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740000", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If

                End If

                ' Service VAT stays in the 2301xx series here, while this block's product VAT used
                ' 2302xx.
                If Funkcionet_Perbashketa.rumb(V_Usl5DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230105", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl5DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl10DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230110", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl10DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl18DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230118", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl18DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If

                ' The closing row includes both VAT and products, as in the 663 block, but not the
                ' services. The two setting branches produce the same account, subaccount and
                ' amount. For example, VAT 180 and products 1000 give -rumb(1180) in the sixth
                ' value.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                              0, Funkcionet_Perbashketa.rumb(VV_Pro0.Value + VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) * -1, 102,
                              MesecVnes, PrintFID, DF, Par_OldFID)

                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_PR1_konto.Value, Subanalitika_Kon, _Opis,
                                              0, Funkcionet_Perbashketa.rumb(VV_DDV18.Value + VV_DDV10.Value + VV_DDV5.Value + VV_Pro0.Value + VV_Pro5.Value + VV_Pro10.Value + VV_Pro18.Value) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)

                    End If

                End If

            ElseIf txt_PR1_konto.Text.Substring(0, 3) = "740" Then

                ' The 740 block posts only the total row, the service rows and the service VAT
                ' rows. VV_DDV and VV_Pro amounts are not read, and there is no closing row
                ' against txt_PR1_konto.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "120000", Subanalitika_Kon, _Opis,
                                              Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, txt_Kup_Konto.Text, Subanalitika_Kon, _Opis,
                                                Funkcionet_Perbashketa.rumb(VV_Vkupno.Value) * -1, 0, 102, MesecVnes, PrintFID, DF, Par_OldFID)
                        Fin_IznosFaktura = VV_Vkupno.Value
                    End If
                End If

                If chkbox_clen32.Checked Then 'Clen 32.ст.2 od 2.1.2018 e DDV vo bez ddv stavka


                    ' Service amounts are split by rate exactly as in the other blocks, with
                    ' 7401xx accounts when clen32 is checked.
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740118", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740118"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740110", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740110"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740105", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740105"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740100", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740100"
                    End If
                Else
                    ' Without clen32, the services post to 7400xx accounts and the fin_usl… fields
                    ' record those accounts instead.
                    If (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740018", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl18BEzDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr18 = V_Usl18BEzDDV
                        fin_usl18konto = "740018"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740010", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl10BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr10 = V_Usl10BezDDV
                        fin_usl10konto = "740010"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740005", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl5BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr5 = V_Usl5BezDDV
                        fin_usl5konto = "740005"
                    End If
                    If (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "740000", "", _Opis,
                                                  0, (Funkcionet_Perbashketa.rumb(V_Usl0BezDDV)) * -1, 102,
                                                  MesecVnes, PrintFID, DF, Par_OldFID)
                        fin_uslvr0 = V_Usl0BezDDV
                        fin_usl0konto = "740000"
                    End If
                End If

                ' Service VAT closes the block using the same 2301xx accounts as in every other
                ' block. The method then ends with no further checks.
                If Funkcionet_Perbashketa.rumb(V_Usl5DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230105", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl5DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv5 = V_Usl5DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl10DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230110", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl10DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv10 = V_Usl10DDV
                End If
                If Funkcionet_Perbashketa.rumb(V_Usl18DDV) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(_Datum_Dokument, "230118", "", _Opis,
                                              0, (Funkcionet_Perbashketa.rumb(V_Usl18DDV)) * -1, 102,
                                              MesecVnes, PrintFID, DF, Par_OldFID)
                    fin_uslddv18 = V_Usl18DDV
                End If
            End If
        End If


    End Sub
End Class
