Option Compare Text
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Infragistics.Win.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinEditors

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds dt_nalog_Fin_Mat with the storno postings for invoice PrintFID. Every amount is
    ''' negated and kept in the same column as the normal posting rather than moved to the other
    ''' side.
    ''' </summary>
    Public Sub _Multi_OE_GetDATA_fAKTURA_Storno()
        ' Cleared first so that calling this again does not duplicate the postings.
        dt_nalog_Fin_Mat.Rows.Clear()
        Dim strS As String
        Dim Iznos_660 As Double
        Dim Iznos_661 As Double
        Dim Iznos_662 As Double
        Dim Iznos_663 As Double
        Dim Vkupno_30 As Double
        Dim Vkupno_31 As Double
        Dim Vkupno_310 As Double
        Dim Vkupno_32 As Double
        Dim Vkupno_320 As Double
        Dim Vkupno_33 As Double
        Dim Vkupno_330 As Double
        Dim Vkupno_73 As Double
        Dim Vkupno_73s As Double
        Dim DATUM_Final As DateTime
        Dim NOVdatum_AGR As Date
        Dim Final_Naod As String
        Dim Mesec As Integer
        ' CDate throws if the combo text is not a valid date. The month of this date goes on every
        ' row.
        DATUM_Final = CDate(cmb_DataOD.Text)
        Final_Naod = "Фактура - " & txt_Faktura_BR.Text & " - Stor."
        Mesec = DATUM_Final.Month
        If chkbox_clen32.Checked = True Then
            Final_Naod = Final_Naod & " Clen32"
        End If
        NOVdatum_AGR = krijo_Dita_Fund(DATUM_Final)
        Dim ATR_Kup As String
        Dim sKonto As String = ""
        ATR_Kup = txt_Kup_Konto.Value
        ' The account must have at least three characters or Substring throws.
        ATR_Kup = ATR_Kup.Substring(0, 3)
        ' The subaccount stays empty unless subanalytics is on. It is reused for the point-of-sale
        ' rows below.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sKonto = ""
        Else : sKonto = txt_Kup_Konto.Text
        End If
        ' With setting 1 the customer is posted on 120000 with its own account as subaccount. Any
        ' other setting posts straight to the customer account.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            If rumb(VV_Vkupno.Value) <> 0 Then
                dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "120000", sKonto, Final_Naod, rumb(VV_Vkupno.Value) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                ' Keeps the form total positive and unrounded, unlike the posted amount.
                Fin_IznosFaktura = CDbl(VV_Vkupno.Value)
            End If
        Else
            If rumb(VV_Vkupno.Value) <> 0 Then
                dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, txt_Kup_Konto.Text, sKonto, Final_Naod, rumb(VV_Vkupno.Value) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                Fin_IznosFaktura = CDbl(VV_Vkupno.Value)
            End If
        End If
        Iznos_660 = 0
        Vkupno_30 = 0
        Iznos_661 = 0
        Vkupno_31 = 0
        Vkupno_33 = 0
        Vkupno_320 = 0
        Iznos_662 = 0
        Iznos_663 = 0
        Vkupno_32 = 0
        Vkupno_310 = 0
        Vkupno_330 = 0
        Vkupno_73 = 0
        Vkupno_73s = 0
        If rumb(VV_DDV5.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "230005", "", Final_Naod, 0, rumb(VV_DDV5.Value) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
            Fin_DDV5 = CDbl(VV_DDV5.Value)
        End If
        If rumb(VV_DDV10.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "230010", "", Final_Naod, 0, rumb(VV_DDV10.Value) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
            Fin_DDV10 = CDbl(VV_DDV10.Value)
        End If
        If rumb(VV_DDV18.Value + VV_UslDDV.Value) <> 0 Then
            ' Service VAT is added into the 18% line and gets no row of its own. It is posted when
            ' the 18% goods VAT and the service VAT together are nonzero.
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "230018", "", Final_Naod, 0, rumb(VV_DDV18.Value + VV_UslDDV.Value) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
            Fin_DDV18 = CDbl(VV_DDV18.Value)
        End If
        If rumb(VV_UslVkupno.Value) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "740200", "", Final_Naod, 0, rumb(VV_UslVkupno.Value) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        ' Each call fills _Nab_Iznos_So_DDV, _Nab_Iznos_Bez_DDV and _Plan_Iznos for one account
        ' prefix and VAT rate. Every read below uses the call just before it, so a call cannot be
        ' moved away from its reads.
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 5, 0)
        ' Gross minus net is the VAT share. For example, 118 - 100 puts 18 on 664018 for an 18%
        ' group.
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664005", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 10, 0)
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664010", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 18, 0)
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664018", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        ' The 5% call is repeated because the 10% and 18% calls since then have left their figures
        ' in the shared fields.
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 5, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
            Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 10, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
            Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("663", 18, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Vkupno_32 = Vkupno_32 + _Nab_Iznos_Bez_DDV
            Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
        End If

        ' Setting 3 sums the plan amount into 701000, while the per-rate 7410xx totals still take
        ' the net amount.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 5, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Plan_Iznos
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 10, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Plan_Iznos
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 18, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Vkupno_32 = Vkupno_32 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Plan_Iznos
            End If

        Else
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 5, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 10, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("660", 18, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Vkupno_32 = Vkupno_32 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + _Nab_Iznos_Bez_DDV
            End If
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 5, 0)
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664205", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 10, 0)
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664210", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 18, 0)
        If rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "664218", "", Final_Naod, rumb(_Nab_Iznos_So_DDV - _Nab_Iznos_Bez_DDV) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 5, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Vkupno_31 = Vkupno_31 + _Nab_Iznos_Bez_DDV
            Vkupno_30 = Vkupno_30 + _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 10, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Vkupno_33 = Vkupno_33 + _Nab_Iznos_Bez_DDV
            Vkupno_30 = Vkupno_30 + _Nab_Iznos_Bez_DDV
        End If
        _Kthej_Shumat_Multi_Sipas_PRMESTO("633", 18, 0)
        If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
            Vkupno_320 = Vkupno_320 + _Nab_Iznos_Bez_DDV
            Vkupno_30 = Vkupno_30 + _Nab_Iznos_Bez_DDV
        End If

        ' Under setting 3 the 310 plan amount goes to 701000. Otherwise the net amount goes to
        ' 703000 through Iznos_661.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 5, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 10, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
                Iznos_660 = Iznos_660 + rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 18, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Vkupno_32 = Vkupno_32 + rumb(_Nab_Iznos_Bez_DDV)
                Iznos_660 = Iznos_660 + rumb(_Plan_Iznos)
            End If

        Else
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 5, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
                Iznos_661 = Iznos_661 + _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 10, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
                Iznos_661 = Iznos_661 + _Nab_Iznos_Bez_DDV
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("310", 18, 0)
            If rumb(_Nab_Iznos_Bez_DDV) <> 0 Then
                Vkupno_32 = Vkupno_32 + rumb(_Nab_Iznos_Bez_DDV)
                Iznos_661 = Iznos_661 + rumb(_Nab_Iznos_Bez_DDV)
            End If

        End If


        ' The 630 groups count only under setting 3. Otherwise they add nothing here and get no
        ' row in the loop below.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 5, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_662 = Iznos_662 + _Nab_Iznos_Bez_DDV
                Vkupno_30 = Vkupno_30 + rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 10, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Iznos_663 = Iznos_663 + _Nab_Iznos_Bez_DDV
                Vkupno_30 = Vkupno_30 + rumb(_Plan_Iznos)
            End If
            _Kthej_Shumat_Multi_Sipas_PRMESTO("630", 18, 0)
            If rumb(_Plan_Iznos) <> 0 Then
                Vkupno_32 = Vkupno_32 + rumb(_Nab_Iznos_Bez_DDV)
                Vkupno_30 = Vkupno_30 + rumb(_Plan_Iznos)
            End If
        End If

        ' The totals are tested unrounded and posted rounded. 741005, 741010, 741018 and 740005,
        ' 740010, 740018 take the 5, 10 and 18 percent parts in the second amount column, while
        ' 700000, 701000 and 703000 take their totals in the first.
        If Iznos_662 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "741005", "", Final_Naod, 0, rumb(Iznos_662) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Iznos_663 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "741010", "", Final_Naod, 0, rumb(Iznos_663) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Vkupno_32 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "741018", "", Final_Naod, 0, rumb(Vkupno_32) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Vkupno_31 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "740005", "", Final_Naod, 0, rumb(Vkupno_31) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Vkupno_33 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "740010", "", Final_Naod, 0, rumb(Vkupno_33) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Vkupno_320 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "740018", "", Final_Naod, 0, rumb(Vkupno_320) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Vkupno_30 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "700000", "", Final_Naod, rumb(Vkupno_30) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Iznos_660 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "701000", "", Final_Naod, rumb(Iznos_660) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If
        If Iznos_661 <> 0 Then
            dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, "703000", "", Final_Naod, rumb(Iznos_661) * -1, 0, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
        End If

        ' Result columns by index are 0 point of sale, 1 net sum, 2 gross sum, 3 VAT rate, 4
        ' service flag and 5 plan sum. The loop below reads them by these positions.
        strS = "SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV), SUM(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV), mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_Usluga, SUM(mat_stavki_out.Mat_Stavki_Out_Plan_Iznos) FROM mat_stavki_out  WHERE mat_stavki_out.Mat_Stavki_Out_FID = @fid GROUP BY mat_stavki_out.Mat_Stavki_Out_ProdMesto  ORDER BY mat_stavki_out.Mat_Stavki_Out_Usluga ASC, mat_stavki_out.Mat_Stavki_Out_ProdMesto ASC;"
        Dim dtS As New DataTable
        Dim myConnection1 As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Dim mycommand1 As MySql.Data.MySqlClient.MySqlCommand
            myConnection1 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            myConnection1.Open()
            mycommand1 = New MySql.Data.MySqlClient.MySqlCommand
            dtS.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(strS, myConnection1)
            ' PrintFID is passed as text.
            da.SelectCommand.Parameters.AddWithValue("@fid", CStr(PrintFID))
            da.Fill(dtS)
            myConnection1.Close()
        Catch ex As Exception
            ' The rows built above are dropped, so the caller posts no one-sided journal.
            MsgBox(ex.ToString)
            dt_nalog_Fin_Mat.Rows.Clear()
        Finally
            If myConnection1 IsNot Nothing Then
                myConnection1.Dispose()
            End If
        End Try
        If dtS.Rows.Count > 0 Then
            For i = 0 To dtS.Rows.Count - 1
                ' Each point of sale is posted to the account named by its own code. 663 and 633
                ' use the gross sum, 660 and 310 use the plan sum under setting 3 and the net sum
                ' otherwise, and other prefixes are skipped. A code shorter than three characters
                ' throws here.
                If dtS.Rows(i).Item(0).ToString.Substring(0, 3) = "663" Then
                    dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(2)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                ElseIf dtS.Rows(i).Item(0).ToString.Substring(0, 3) = "660" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(5)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                    Else
                        dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(1)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                    End If
                ElseIf dtS.Rows(i).Item(0).ToString.Substring(0, 3) = "633" Then
                    dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(2)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                ElseIf dtS.Rows(i).Item(0).ToString.Substring(0, 3) = "310" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(5)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                    Else
                        dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(1)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                    End If

                ElseIf dtS.Rows(i).Item(0).ToString.Substring(0, 3) = "630" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        dt_nalog_Fin_Mat.Rows.Add(DATUM_Final, dtS.Rows(i).Item(0), sKonto, Final_Naod, 0, rumb(dtS.Rows(i).Item(5)) * -1, 101, Mesec, PrintFID, NOVdatum_AGR, Par_OldFID)
                    End If
                End If

            Next
        End If


    End Sub
End Class
