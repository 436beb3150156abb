' Builds the financial journal lines for a PLT calculation by appending rows to dt_nalog_Fin_Mat,
' with accounts chosen by two settings and by the first three characters of txt_PR1_konto.
' _Krijo_Fin_Nalog reads the date, invoice and account fields of the form, then adds one row for
' each amount whose rumb result is non-zero. Every row shares the same date, month, Dita, PrintFid
' and Par_OldFid, and puts its amount in either the fifth or the sixth column with zero in the
' other. Tax amounts come from Kthe_Vleren_Shitse, which sums the DG_TatimeOUT grid by rate, and
' from Kthe_Vleren_Furnizuse. Option Compare Text makes the string comparisons here
' case-insensitive.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    '==========================================================================================================================

    Public Sub _Krijo_Fin_Nalog()
        Dim Muaji As Integer

        Dim Data As Date = CDate(cmb_Data.Value)
        ' Supplier and purchase rows use DokNr alone, while tax and margin rows prefix it with
        ' "PLT - " and the calculation number. For invoice 123 and calculation 45 this gives "
        ' Фактура - 123" and "PLT - 45 Фактура - 123".
        Dim DokNr As String = " Фактура - " & txt_Faktura_BR.Text
        ' Month returns 1 to 12, and it is stored in every row beside the full date.
        Muaji = Month(Data)
        Dim Dita As Date = krijo_Dita_Fund(Data)
        Dim D_Konto_3 As String
        Dim D_Konto As String = ""
        D_Konto_3 = txt_Dob_Konto.Value
        D_Konto_3 = D_Konto_3.Substring(0, 3)
        ' When Prg_Fin_Subanalitika is 0, the supplier account goes into the account column with
        ' an empty sub-account. For any other value D_Konto holds the supplier account, so with
        ' the value 1 the row below posts to "220000" with the supplier as sub-account.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            D_Konto = ""
        Else
            D_Konto = txt_Dob_Konto.Text
        End If

        ' Firma_EdbMK = 1 adds the tax postings (664xxx, 130xxx and the 999/994 pairs). The Else
        ' branch posts only the supplier, purchase and margin rows.
        If My.Settings.Firma_EdbMK = 1 Then
            ' txt_PR1_konto.Text needs at least three characters, or Substring throws. If the
            ' prefix is neither "663" nor "660", no rows are added in either main branch.
            If txt_PR1_konto.Text.Substring(0, 3) = "663" Then
                'FAKTURA (parcijalno / konacno / avansno)
                If My.Settings.Prg_Fin_Subanalitika = 1 Then

                    ' The supplier row carries the invoice total in the sixth column. The same
                    ' rule for picking 220000 or the supplier account repeats in all four prefix
                    ' branches.
                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, "220000", D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                Else

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_Dob_Konto.Text, D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                End If
                ' NABAVNA VO  NETO    *****************************************************************************************************************

                If rumb(V_Vkupno.Value) <> 0 Then
                    ' For prefix 663 the purchase row takes V_Vkupno as a single figure, in the
                    ' fifth column, opposite the supplier row.
                    dt_nalog_Fin_Mat.Rows.Add(Data, txt_PR1_konto.Text, "", DokNr, rumb(V_Vkupno.Value), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)

                End If

                ' DANOK     5%
                If rumb(Kthe_Vleren_Shitse(5, 2)) <> 0 Then
                    ' Output tax per rate is the column-2 sum from DG_TatimeOUT for that rate,
                    ' posted to 664005 or 664018 in the sixth column.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(5, 2)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If

                ' DANOK     18%
                If rumb(Kthe_Vleren_Shitse(18, 2)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(18, 2)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' Potrazuvanje od Danok  5 %
                If rumb(Kthe_Vleren_Furnizuse(5, 2)) <> 0 Then
                    ' The 130005 and 130018 rows take Kthe_Vleren_Furnizuse with the same rate and
                    ' the argument 2, posted in the fifth column.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "130005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Furnizuse(5, 2)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' Potrazuvanje od Danok  18 %
                If rumb(Kthe_Vleren_Furnizuse(18, 2)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "130018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Furnizuse(18, 2)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If

                ' MARZA         669000
                If rumb(V_Marza.Value) <> 0 Then
                    ' The margin from V_Marza goes to 669000 in the sixth column, in every branch
                    ' that adds rows.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "669000", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(V_Marza.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If

                ' DDV EVIDENCA
                ' Dodadena DDV obvrska    999005
                If rumb(Kthe_Vleren_Shitse(5, 1)) <> 0 Then
                    'DDV EVIDENCA
                    '  999005 
                    dt_nalog_Fin_Mat.Rows.Add(Data, "999005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(5, 1)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    ' 994005
                    dt_nalog_Fin_Mat.Rows.Add(Data, "994005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Shitse(5, 1)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' Vlez DDV obvrska
                If rumb(Kthe_Vleren_Shitse(18, 1)) <> 0 Then

                    ' Each 999/994 pair posts the same base amount once in each amount column, so
                    ' the pair nets to zero. Only the 5 and 18 rates get these pairs.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "999018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(18, 1)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    ' 994018
                    dt_nalog_Fin_Mat.Rows.Add(Data, "994018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Shitse(18, 1)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)


                End If
            ElseIf txt_PR1_konto.Text.Substring(0, 3) = "660" Then
                'FAKTURA (parcijalno / konacno / avansno)
                If My.Settings.Prg_Fin_Subanalitika = 1 Then

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, "220000", D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                Else

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_Dob_Konto.Text, D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                End If
                ' NABAVNA VO  NETO    *****************************************************************************************************************

                If rumb(Kthe_Vleren_Shitse(0, 1) + _
                        Kthe_Vleren_Shitse(5, 1) + _
                        Kthe_Vleren_Shitse(10, 1) + _
                        Kthe_Vleren_Shitse(18, 1)) <> 0 Then
                    ' For prefix 660 the purchase amount is rebuilt as the sum of the column-1
                    ' bases for rates 0, 5, 10 and 18, instead of V_Vkupno. Bases of 100, 200, 0
                    ' and 50 post 350.
                    dt_nalog_Fin_Mat.Rows.Add(Data, txt_PR1_konto.Text, "", DokNr, rumb(Kthe_Vleren_Shitse(0, 1) + _
                                                                                        Kthe_Vleren_Shitse(5, 1) + _
                                                                                        Kthe_Vleren_Shitse(10, 1) + _
                                                                                        Kthe_Vleren_Shitse(18, 1)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)

                End If

                ' Potrazuvanje od Danok  5 %
                If rumb(Kthe_Vleren_Furnizuse(5, 2)) <> 0 Then
                    ' The 660 branch has no 664xxx output-tax rows, but it keeps the 130xxx,
                    ' margin and 999/994 rows of the 663 branch.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "130005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Furnizuse(5, 2)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' Potrazuvanje od Danok  18 %
                If rumb(Kthe_Vleren_Furnizuse(18, 2)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "130018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Furnizuse(18, 2)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' MARZA         669000
                If rumb(V_Marza.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "669000", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(V_Marza.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' DDV EVIDENCA
                ' Dodadena DDV obvrska    999005
                If rumb(Kthe_Vleren_Shitse(5, 1)) <> 0 Then
                    'DDV EVIDENCA
                    '  999005 
                    dt_nalog_Fin_Mat.Rows.Add(Data, "999005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(5, 1)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    ' 994005
                    dt_nalog_Fin_Mat.Rows.Add(Data, "994005", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Shitse(5, 1)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
                ' Vlez DDV obvrska
                If rumb(Kthe_Vleren_Shitse(18, 1)) <> 0 Then

                    dt_nalog_Fin_Mat.Rows.Add(Data, "999018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(Kthe_Vleren_Shitse(18, 1)), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    ' 994018
                    dt_nalog_Fin_Mat.Rows.Add(Data, "994018", "", "PLT - " & txt_Br_Kalk.Value & DokNr, rumb(Kthe_Vleren_Shitse(18, 1)), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If
            End If

        Else
            '=============================================================================================================================================================================

            If txt_PR1_konto.Text.Substring(0, 3) = "663" Then

                'FAKTURA (parcijalno / konacno / avansno)
                If My.Settings.Prg_Fin_Subanalitika = 1 Then

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        ' Without Firma_EdbMK the 663 prefix posts only the supplier, purchase
                        ' (V_Vkupno) and margin rows.
                        dt_nalog_Fin_Mat.Rows.Add(Data, "220000", D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                Else

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_Dob_Konto.Text, D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                End If
                ' NABAVNA VO  NETO    *****************************************************************************************************************

                If rumb(V_Vkupno.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, txt_PR1_konto.Text, "", DokNr, rumb(V_Vkupno.Value), 0, 100, Muaji, PrintFid, Dita, Par_OldFid)

                End If


                ' MARZA         669000
                If rumb(V_Marza.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "669000", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(V_Marza.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If

            ElseIf txt_PR1_konto.Text.Substring(0, 3) = "660" Then

                'FAKTURA (parcijalno / konacno / avansno)
                If My.Settings.Prg_Fin_Subanalitika = 1 Then

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        ' Without Firma_EdbMK the 660 prefix posts only the supplier and margin
                        ' rows, with no purchase row.
                        dt_nalog_Fin_Mat.Rows.Add(Data, "220000", D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                Else

                    If rumb(txt_Iznos_Faktura_SoDDB.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_Dob_Konto.Text, D_Konto, DokNr, 0, rumb(txt_Iznos_Faktura_SoDDB.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                    End If
                End If
                ' MARZA         669000
                If rumb(V_Marza.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "669000", "", "PLT - " & txt_Br_Kalk.Value & DokNr, 0, rumb(V_Marza.Value), 100, Muaji, PrintFid, Dita, Par_OldFid)
                End If


            End If

        End If


    End Sub
    ''' <summary>
    ''' Sums DG_TatimeOUT over the rows whose column 0 equals the rate TVSH. Osn_Shit 1 adds column
    ''' 1 and Osn_Shit 2 adds column 2, and any other value returns 0. For rows (5, 100, 5), (5,
    ''' 200, 10) and (18, 50, 9), the call (5, 1) gives 300 and (5, 2) gives 15.
    ''' </summary>
    Function Kthe_Vleren_Shitse(ByVal TVSH As Double, ByVal Osn_Shit As Byte) As Double
        ' Osn_Shit=1  da vrati osnovica
        ' Osn_Shit=2  da vrati shitse
        Kthe_Vleren_Shitse = 0
        If Osn_Shit = 2 Then
            For I As Integer = 0 To DG_TatimeOUT.RowCount - 1
                ' The cell value is compared late-bound against the Double rate, so the cell must
                ' hold a number or text that converts to one. A rate missing from the grid leaves
                ' the result 0, and the caller then skips that row.
                If TVSH = DG_TatimeOUT.Item(0, I).Value Then
                    Kthe_Vleren_Shitse = Kthe_Vleren_Shitse + DG_TatimeOUT.Item(2, I).Value
                End If

            Next
        End If
        ' The two checks on Osn_Shit are separate Ifs, not an ElseIf, but at most one can match,
        ' so a grid row is never added twice.
        If Osn_Shit = 1 Then
            For I As Integer = 0 To DG_TatimeOUT.RowCount - 1
                If TVSH = DG_TatimeOUT.Item(0, I).Value Then
                    Kthe_Vleren_Shitse = Kthe_Vleren_Shitse + DG_TatimeOUT.Item(1, I).Value
                End If

            Next
        End If
    End Function
 
End Class
