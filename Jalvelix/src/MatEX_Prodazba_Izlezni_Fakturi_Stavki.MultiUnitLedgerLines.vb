Option Compare Text
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Telerik.Reporting
Imports Jalvelix.Financiska.Nalozi
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits Form

    ''' <summary>
    ''' Builds the ledger lines for the invoice PrintFID into dt_nalog_Fin_Mat. Every row has the
    ''' same column order: date, account, sub-description, description, fifth-column amount,
    ''' sixth-column amount, 101, month, PrintFID, value date, Par_OldFID. The customer amount goes
    ''' in the fifth column, and VAT, services and revenue go in the sixth.
    ''' </summary>
    Public Sub _Multi_OE_GetDATA_fAKTURA()

        Dim _Kreditni_Rezident_Finansiska_Vrednost As Double
        Dim _Kreditni_Nerezident_Finansiska_Vrednost As Double
        Dim _Kreditni_Nerezident_Finansiska_Vrednost_Kamata As Double
        Dim _Debitni_Rezident_Finansiska_Vrednost As Double
        Dim _Debitni_Nerezident_Finansiska_Vrednost As Double

        Dim iDebitni_Rezident_Finansiska_Vrednost_Kamata As Double
        Dim iDebitni_Nerezident_Finansiska_Vrednost_Kamata As Double
        Dim iKreditni_Rezident_Finansiska_Vrednost As Double
        Dim iKreditni_Nerezident_Finansiska_Vrednost As Double
        Dim iKreditni_Rezident_Finansiska_Vrednost_Kamata As Double
        Dim iKreditni_Nerezident_Finansiska_Vrednost_Kamata As Double

        Dim SMF_Rez, SMF_Nerez As Double

        Dim DataOD As Date
        Dim _Opis As String
        Dim MESEC As Integer

        ' This throws when the combo text is not a date. Nothing has been added to the journal yet
        ' at that point.
        DataOD = CDate(cmb_DataOD.Text)

        Dim DATUMVALUTA As Date

        _Opis = "Фактура - " & txt_Faktura_BR.Text

        MESEC = DataOD.Month
        If chkbox_clen32.Checked = True Then _Opis = _Opis & " Clen32"
        ' The value date is worked out once and reused on every row of this invoice.
        DATUMVALUTA = krijo_Dita_Fund(DataOD)
        Dim Konto_De1 As String
        Dim Opis_Kupuvac As String = ""

        Dim cmd As MySqlCommand
        Dim selectCommand As String
        Dim adapter As MySqlDataAdapter
        Dim TmpTable1 As DataTable
        Dim ii1 As Integer

        Dim conn As MySqlConnection


        'ZA kupuvacot
        Konto_De1 = CStr(txt_Kup_Konto.Value)

        ' This throws when the customer account has fewer than three characters, and also when it
        ' is empty.
        Konto_De1 = Konto_De1.Substring(0, 3)

        ' Setting 0 leaves the sub-description empty. Any other value carries the customer account
        ' text on the customer row and on the per-sales-point rows.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Opis_Kupuvac = ""
        Else
            Opis_Kupuvac = txt_Kup_Konto.Text
        End If

        ' Setting 1 posts to the fixed account 120000 and keeps the customer in the
        ' sub-description. Any other value posts straight to the customer's own account.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            If Rumb(VV_Vkupno.Value) <> 0 Then

                ' The zero test and the posting use the rounded value. Fin_IznosFaktura keeps the
                ' unrounded one.
                dt_nalog_Fin_Mat.Rows.Add((DataOD), ("120000"), (Opis_Kupuvac), (_Opis), (Rumb(VV_Vkupno.Value)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                Fin_IznosFaktura = VV_Vkupno.Value
            End If
        Else
            If Rumb(VV_Vkupno.Value) <> 0 Then

                dt_nalog_Fin_Mat.Rows.Add((DataOD), (txt_Kup_Konto.Text), (Opis_Kupuvac), (_Opis), (Rumb(VV_Vkupno.Value)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                Fin_IznosFaktura = VV_Vkupno.Value
            End If
        End If

        SMF_Rez = 0
        _Kreditni_Rezident_Finansiska_Vrednost = 0
        SMF_Nerez = 0
        iKreditni_Rezident_Finansiska_Vrednost = 0
        iKreditni_Nerezident_Finansiska_Vrednost = 0
        iKreditni_Rezident_Finansiska_Vrednost_Kamata = 0
        _Debitni_Rezident_Finansiska_Vrednost = 0
        _Debitni_Nerezident_Finansiska_Vrednost = 0
        iDebitni_Rezident_Finansiska_Vrednost_Kamata = 0
        iDebitni_Nerezident_Finansiska_Vrednost_Kamata = 0
        iKreditni_Nerezident_Finansiska_Vrednost_Kamata = 0
        _Kreditni_Nerezident_Finansiska_Vrednost = 0
        _Kreditni_Nerezident_Finansiska_Vrednost_Kamata = 0

        ' VAT is posted per rate to 230005, 230010 and 230018.
        If Rumb(VV_DDV5.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("230005"), (""), (_Opis), (0), (Rumb(VV_DDV5.Value)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
            Fin_DDV5 = VV_DDV5.Value
        End If
        If Rumb(VV_DDV10.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("230010"), (""), (_Opis), (0), (Rumb(VV_DDV10.Value)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
            Fin_DDV10 = VV_DDV10.Value
        End If
        If Rumb(VV_DDV18.Value + VV_UslDDV.Value) <> 0 Then
            ' The 18% VAT line also carries the services VAT. It is posted when the goods VAT
            ' at 18% and the services VAT together round to non-zero.
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("230018"), (""), (_Opis), (0), (Rumb(VV_DDV18.Value + VV_UslDDV.Value)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
            Fin_DDV18 = VV_DDV18.Value
        End If

        ' The services total is posted only when it rounds to non-zero.
        If Rumb(VV_UslVkupno.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("740200"), (""), (_Opis), (0), (Rumb(VV_UslVkupno.Value)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If

        ' _Kthej_Shumat_Multi_Sipas_PRMESTO gives its result only through _Nab_Iznos_So_DDV,
        ' _Nab_Iznos_Bez_DDV and _Plan_Iznos, so each read must come right after its own call. For
        ' example, So 118 and Bez 100 at rate 18 post 18 to 664018.
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 5, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664005"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If


        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 10, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664010"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If


        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 18, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664018"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If

        'ZA prodazba
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 5, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
            SMF_Rez += _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 10, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
            SMF_Rez += _Nab_Iznos_Bez_DDV
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 18, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            iDebitni_Rezident_Finansiska_Vrednost_Kamata += _Nab_Iznos_Bez_DDV
            SMF_Rez += _Nab_Iznos_Bez_DDV
        End If


        ' With setting 3, the check and the SMF_Rez total use the planned amount. Any other value
        ' uses the purchase amount without VAT.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 5, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Plan_Iznos
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 10, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Plan_Iznos
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 18, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                iDebitni_Rezident_Finansiska_Vrednost_Kamata += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Plan_Iznos
            End If
        Else
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 5, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 10, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 18, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                iDebitni_Rezident_Finansiska_Vrednost_Kamata += _Nab_Iznos_Bez_DDV
                SMF_Rez += _Nab_Iznos_Bez_DDV
            End If
        End If

        ' This repeats the 663 pattern for group 633 into 6642xx: the VAT part of each rate, found
        ' as the amount with VAT minus the amount without VAT.
        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 5, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664205"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If


        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 10, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664210"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 18, 0)
        If Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("664218"), (""), (_Opis), (Rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
        End If

        ' Every 633 amount goes into two totals: its per-rate 740xxx total and the 700000 total.
        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 5, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            iKreditni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
            _Kreditni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 10, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            iKreditni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
            _Kreditni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 18, 0)
        If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            iKreditni_Rezident_Finansiska_Vrednost_Kamata += _Nab_Iznos_Bez_DDV
            _Kreditni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
        End If

        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 5, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += Rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 10, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Rez += Rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 18, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                iDebitni_Rezident_Finansiska_Vrednost_Kamata += Rumb(_Nab_Iznos_Bez_DDV)
                SMF_Rez += Rumb(_Plan_Iznos)
            End If
        Else
            ' Outside setting 3, the 310 totals are added to SMF_Nerez, which posts to 703000, and
            ' not to SMF_Rez.
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 5, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Nerez += _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 10, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                SMF_Nerez += _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 18, 0)
            If Rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                iDebitni_Rezident_Finansiska_Vrednost_Kamata += Rumb(_Nab_Iznos_Bez_DDV)
                SMF_Nerez += Rumb(_Nab_Iznos_Bez_DDV)
            End If
        End If

        ' Group 630 adds to the totals only under setting 3. The per-sales-point loop below
        ' follows the same rule.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 5, 0)

            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Rezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                _Kreditni_Rezident_Finansiska_Vrednost += Rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 10, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                _Debitni_Nerezident_Finansiska_Vrednost += _Nab_Iznos_Bez_DDV
                _Kreditni_Rezident_Finansiska_Vrednost += Rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 18, 0)
            If Rumb(_Plan_Iznos) <> 0 Then
                iDebitni_Rezident_Finansiska_Vrednost_Kamata += Rumb(_Nab_Iznos_Bez_DDV)
                _Kreditni_Rezident_Finansiska_Vrednost += Rumb(_Plan_Iznos)
            End If
        End If

        ' The accumulated totals are posted only when they are strictly positive, so a negative
        ' net total makes no row. Rounding is done at posting, except where Rumb was already
        ' applied while adding up.
        If _Debitni_Rezident_Finansiska_Vrednost > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("741005"), (""), (_Opis), (0), (Rumb(_Debitni_Rezident_Finansiska_Vrednost)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If _Debitni_Nerezident_Finansiska_Vrednost > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("741010"), (""), (_Opis), (0), (Rumb(_Debitni_Nerezident_Finansiska_Vrednost)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If iDebitni_Rezident_Finansiska_Vrednost_Kamata > 0 Then _
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("741018"), (""), (_Opis), (0), (Rumb(iDebitni_Rezident_Finansiska_Vrednost_Kamata)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If iKreditni_Rezident_Finansiska_Vrednost > 0 Then _
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("740005"), (""), (_Opis), (0), (Rumb(iKreditni_Rezident_Finansiska_Vrednost)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If iKreditni_Nerezident_Finansiska_Vrednost > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("740010"), (""), (_Opis), (0), (Rumb(iKreditni_Nerezident_Finansiska_Vrednost)), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If iKreditni_Rezident_Finansiska_Vrednost_Kamata > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("740018"), (""), (_Opis), (0), (Rumb((iKreditni_Rezident_Finansiska_Vrednost_Kamata))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        ' 700000 and the SMF totals go in the fifth column. The 74xxxx lines go in the sixth.
        If _Kreditni_Rezident_Finansiska_Vrednost > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("700000"), (""), (_Opis), (Rumb(_Kreditni_Rezident_Finansiska_Vrednost)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If SMF_Rez > 0 Then _
           dt_nalog_Fin_Mat.Rows.Add((DataOD), ("701000"), (""), (_Opis), (Rumb(SMF_Rez)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        If SMF_Nerez > 0 Then _
            dt_nalog_Fin_Mat.Rows.Add((DataOD), ("703000"), (""), (_Opis), (Rumb(SMF_Nerez)), (0), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

        ' Columns by index are 0 sales point, 1 sum without VAT, 2 sum with VAT, 3 rate, 4 service
        ' flag, 5 planned sum. Rate and service flag are not aggregated, so MySQL takes them from
        ' one row of each group. A server with ONLY_FULL_GROUP_BY rejects this query.
        selectCommand = "SELECT " & _
                   "mat_stavki_out.Mat_Stavki_Out_ProdMesto, " & _
                    "SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV), " & _
                   "SUM(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV), " & _
                   "mat_stavki_out.Mat_Stavki_Out_DDVStapka, " & _
                   "mat_stavki_out.Mat_Stavki_Out_Usluga, " & _
                   "SUM(mat_stavki_out.Mat_Stavki_Out_Plan_Iznos)" & _
        " FROM " & _
           "mat_stavki_out " & _
               " WHERE " & _
        "mat_stavki_out.Mat_Stavki_Out_FID = @Mat_Stavki_Out_FID" & _
        " GROUP BY mat_stavki_out.Mat_Stavki_Out_ProdMesto " & _
        " ORDER BY mat_stavki_out.Mat_Stavki_Out_Usluga ASC, mat_stavki_out.Mat_Stavki_Out_ProdMesto ASC;"

        ' The table is created before the Try, so the row count below still works when the query
        ' fails. In that case a message box shows, none of the per-sales-point lines are added
        ' and the rows built above are dropped too, so the caller posts no one-sided journal.
        TmpTable1 = New DataTable
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            cmd = New MySqlCommand
            TmpTable1.Clear()

            adapter = New MySqlDataAdapter(selectCommand, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@Mat_Stavki_Out_FID", PrintFID)
            adapter.Fill(TmpTable1)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            dt_nalog_Fin_Mat.Rows.Clear()
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try


        If TmpTable1.Rows.Count > 0 Then
            For ii1 = 0 To TmpTable1.Rows.Count - 1

                ' The first three characters of the sales point pick the rule. The sales point
                ' code itself becomes the account. A code shorter than three characters, or a null
                ' value, throws here. Prefixes not listed below add no row.
                If TmpTable1.Rows(ii1).Item(0).ToString.Substring(0, 3) = "663" Then
                    ' Groups 663 and 633 post the sum with VAT.
                    dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(2))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

                ElseIf TmpTable1.Rows(ii1).Item(0).ToString.Substring(0, 3) = "660" Then
                    ' Under setting 3 the planned sum is posted. Otherwise the sum without VAT is
                    ' posted.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(5))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                    Else
                        dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(1))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                    End If

                ElseIf TmpTable1.Rows(ii1).Item(0).ToString.Substring(0, 3) = "633" Then
                    dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(2))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))

                ElseIf TmpTable1.Rows(ii1).Item(0).ToString.Substring(0, 3) = "310" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(5))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                    Else
                        dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(1))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                    End If

                ElseIf TmpTable1.Rows(ii1).Item(0).ToString.Substring(0, 3) = "630" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add((DataOD), (TmpTable1.Rows(ii1).Item(0)), (Opis_Kupuvac), (_Opis), (0), (Rumb(TmpTable1.Rows(ii1).Item(5))), (101), (MESEC), (PrintFID), (DATUMVALUTA), (Par_OldFID))
                    End If
                End If
            Next ii1
        End If

    End Sub
End Class
