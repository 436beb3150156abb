' Builds and posts a company's closing entries. The closing rows are collected in the shared
' _Fin_stavki table, shown in a Fin_NewLook_Stavki form as voucher type and number 998, and
' followed by balance-sheet forms. Two closing routines differ in which class-4 and class-7
' routines they call and in how they order the follow-up steps. After each modal entry form,
' _Global_Nalog_STOP is checked, and a value of 1 closes this form. My.Settings.Prg_Fin_Zavrshna
' chooses between two paths: a direct report, or a parameter dialog followed by a second posting
' pass and entry review. MySQL sums supply the amounts.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Enumerations
Imports System.Linq
Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set at the start of both closing routines, before any class routine runs, to the 810 debit
    ''' total plus the 139100 opening debit.
    ''' </summary>
    Private vlera_810 As Double

    Sub mbaro_me_kontot_ORG()
        Dim Diferenca As Double
        Dim SaveFind As String
        Dim vlera_810_ORG As Double

        vlera_810_ORG = MerVleren810_ORG()

        SaveFind = ""
        ' The sign of the class-7 minus class-4 difference decides the branch. A difference of
        ' exactly zero goes to the Else branch and adds zero-amount rows.
        Diferenca = Bilans_shuma7 - Bilans_shuma4

        If Diferenca > 0 Then
            'KLASA 4
            kontrolokonto_ORG("790000")
            ' Each pair below moves the same amount through a chain of accounts: the first amount
            ' column on one account, the second on the next. Every pair balances, so the middle
            ' accounts net to zero. Example: shuma7 = 1000 and shuma4 = 700 give 300, which ends
            ' in the second column of 296000.
            _Fin_stavki.Rows.Add(globDataDeri, "790000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca, 0)
            kontrolokonto_ORG("800000")
            _Fin_stavki.Rows.Add(globDataDeri, "800000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca)
            'KLASA 8
            kontrolokonto_ORG("800000")
            _Fin_stavki.Rows.Add(globDataDeri, "800000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca, 0)
            kontrolokonto_ORG("809000")
            _Fin_stavki.Rows.Add(globDataDeri, "809000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca)

            kontrolokonto_ORG("809000")
            _Fin_stavki.Rows.Add(globDataDeri, "809000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca, 0)
            kontrolokonto_ORG("815000")
            _Fin_stavki.Rows.Add(globDataDeri, "815000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca)

            kontrolokonto_ORG("815000")
            _Fin_stavki.Rows.Add(globDataDeri, "815000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca, 0)
            kontrolokonto_ORG("826000")
            _Fin_stavki.Rows.Add(globDataDeri, "826000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca)

            kontrolokonto_ORG("826000")
            _Fin_stavki.Rows.Add(globDataDeri, "826000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca, 0)
            kontrolokonto_ORG("296000")
            _Fin_stavki.Rows.Add(globDataDeri, "296000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca)

            ' TAKA LI DA SE ZGOLEMI BILANS NA DOBIVKA
            Bilans_Dobivka_Zaguba = "D"


            'MOSKA DPR
            If vlera_810_ORG > 0 Then

                ' The 810 total goes out of 810000 and into 170010 in both branches. It is skipped
                ' when the total is zero or negative.
                kontrolokonto_ORG("810000")
                _Fin_stavki.Rows.Add(globDataDeri, "810000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, vlera_810_ORG)

                kontrolokonto_ORG("170010")
                _Fin_stavki.Rows.Add(globDataDeri, "170010", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", vlera_810_ORG, 0)

                ' TAKA LI DA SE ZGOLEMI BILANS NA DOBIVKA
                Bilans_Dobivka_Zaguba = "D"
            End If
        Else
            Dim Diferenca1 As Double
            ' The difference is taken reversed so the amounts stay positive. Example: shuma4 = 900
            ' and shuma7 = 600 give 300, which runs 790000 to 890000 and then to 092000.
            Diferenca1 = (Bilans_shuma4 - Bilans_shuma7)
            kontrolokonto_ORG("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca1)
            kontrolokonto_ORG("890000")
            _Fin_stavki.Rows.Add(globDataDeri, "890000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca1, 0)

            kontrolokonto_ORG("890000")
            _Fin_stavki.Rows.Add(globDataDeri, "890000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, Diferenca1)
            kontrolokonto_ORG("092000")
            _Fin_stavki.Rows.Add(globDataDeri, "092000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", Diferenca1, 0)

            'MOSKA DPR
            If vlera_810_ORG > 0 Then

                kontrolokonto_ORG("810000")
                _Fin_stavki.Rows.Add(globDataDeri, "810000", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, vlera_810_ORG)

                kontrolokonto_ORG("170010")
                _Fin_stavki.Rows.Add(globDataDeri, "170010", SaveFind, "", "ЗАКЛУЧНИ КНИЖЕЊА", vlera_810_ORG, 0)

                ' TAKA LI DA SE ZGOLEMI BILANS NA DOBIVKA
                Bilans_Dobivka_Zaguba = "D"
            End If
        End If

        ' These three calls run only after all rows are in _Fin_stavki, and in this order.
        Delete_NalogKnizh()
        INCIZO_nalog()

        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

    End Sub

    Sub Zatvaranje_Firma_BEZ_Proizvod()

        Dim fin_bilans_formulari_local As Fin_Bilans_Formulari

        Dim Fin_New_Bilans_par_local As Fin_Bilans_DBVPDB_par

        Dim FIN_NewLook_Stavki_local As Fin_NewLook_Stavki

        _Global_Nalog_STOP = 0
        ' Both sums return 0 when no rows match, so the total is never DBNull.
        vlera_810 = MerVleren810_F() + MerVleren139_F()

        ' A fresh table replaces any rows left from an earlier run before the class routines add
        ' theirs.
        _Fin_stavki = Krijo_DT_FinStavki()
        Klasa4_F()

        ' Runs between the class-4 and class-7 routines. The product variant does not make this
        ' call.
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()

        Klasa7_F()

        FIN_NewLook_Stavki_local = New Fin_NewLook_Stavki

        FIN_NewLook_Stavki_local.Par_TipNalog = 998
        FIN_NewLook_Stavki_local.Par_BrNalog = 998
        FIN_NewLook_Stavki_local.Par_LlojForme = "Update"
        ' Modal, so execution resumes only after the entry form closes. A flag value of 1 set
        ' during it aborts the rest.
        FIN_NewLook_Stavki_local.ShowDialog()

        ' With the setting at 0, only the report form follows. Any other value adds the parameter
        ' dialog and a second pass that re-reads, re-posts and reviews the entries.
        If My.Settings.Prg_Fin_Zavrshna = 0 Then
            If _Global_Nalog_STOP = 1 Then
                Close()
                Exit Sub
            End If
            fin_bilans_formulari_local = New Fin_Bilans_Formulari
            fin_bilans_formulari_local.Par_llojforme = ""
            fin_bilans_formulari_local.ShowDialog()
        Else
            If _Global_Nalog_STOP = 1 Then
                Close()
                Exit Sub
            End If

            Fin_New_Bilans_par_local = New Fin_Bilans_DBVPDB_par
            Fin_New_Bilans_par_local.ShowDialog()

            ' Re-reads the closing entries after the parameter dialog, before vendotatimet_F and
            ' re-posting.
            lexo_Zakluc_kniz_Mbush_DT_fin_stav()

            vendotatimet_F()

            Delete_NalogKnizh()
            INCIZO_nalog()

            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()


            FIN_NewLook_Stavki_local = New Fin_NewLook_Stavki

            FIN_NewLook_Stavki_local.Par_TipNalog = 998
            FIN_NewLook_Stavki_local.Par_BrNalog = 998
            FIN_NewLook_Stavki_local.Par_LlojForme = "Update"
            FIN_NewLook_Stavki_local.ShowDialog()

            ' The second review can also abort, in which case the report form is never shown.
            If _Global_Nalog_STOP = 1 Then
                Close()
                Exit Sub
            End If

            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

            fin_bilans_formulari_local = New Fin_Bilans_Formulari
            fin_bilans_formulari_local.Par_llojforme = ""
            fin_bilans_formulari_local.ShowDialog()


        End If
        ' Reached after either path finishes normally. Aborted paths close and exit earlier.
        Close()

    End Sub

    Sub Zatvaranje_Firma_SO_Proizvod()

        Dim fin_bilans_formulari_local As Fin_Bilans_Formulari

        Dim Fin_New_Bilans_par_local As Fin_Bilans_DBVPDB_par

        Dim FIN_NewLook_Stavki_local As Fin_NewLook_Stavki

        _Global_Nalog_STOP = 0
        vlera_810 = MerVleren810_F() + MerVleren139_F()

        _Fin_stavki = Krijo_DT_FinStavki()
        ' Unlike the routine above, this one uses the _P_ class routines and has no re-read
        ' between them.
        Klasa4_P_F()

        Klasa7_P_F()

        ' The closing list is built here, before the first review, which the variant without
        ' product does not do.
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

        FIN_NewLook_Stavki_local = New Fin_NewLook_Stavki

        FIN_NewLook_Stavki_local.Par_TipNalog = 998
        FIN_NewLook_Stavki_local.Par_BrNalog = 998
        FIN_NewLook_Stavki_local.Par_LlojForme = "Update"
        FIN_NewLook_Stavki_local.ShowDialog()

        ' Uses If/ElseIf instead of Exit Sub, so every path falls through to the Close at the end.
        If _Global_Nalog_STOP = 1 Then
            Close()
        ElseIf My.Settings.Prg_Fin_Zavrshna = 0 Then
            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
            fin_bilans_formulari_local = New Fin_Bilans_Formulari
            fin_bilans_formulari_local.Par_llojforme = ""
            fin_bilans_formulari_local.ShowDialog()
        Else
            Fin_New_Bilans_par_local = New Fin_Bilans_DBVPDB_par
            Fin_New_Bilans_par_local.ShowDialog()

            lexo_Zakluc_kniz_Mbush_DT_fin_stav()

            vendotatimet_F()

            Delete_NalogKnizh()
            INCIZO_nalog()

            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()


            FIN_NewLook_Stavki_local = New Fin_NewLook_Stavki

            FIN_NewLook_Stavki_local.Par_TipNalog = 998
            FIN_NewLook_Stavki_local.Par_BrNalog = 998
            FIN_NewLook_Stavki_local.Par_LlojForme = "Update"
            FIN_NewLook_Stavki_local.ShowDialog()

            If _Global_Nalog_STOP = 1 Then
                Close()
            Else
                MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
                fin_bilans_formulari_local = New Fin_Bilans_Formulari
                fin_bilans_formulari_local.Par_llojforme = ""
                fin_bilans_formulari_local.ShowDialog()
            End If


        End If

        Close()

    End Sub

    ''' <summary>
    ''' Opens its own connection per call and fills a DataSet with a single aggregate row.
    ''' </summary>
    Function MerVleren810_F() As Double
        Dim DA_LOC As MySqlDataAdapter
        Dim CMSQLConnection_LOC As MySqlConnection
        Dim DS As DataSet
        ' LIKE '810%' sums debit-side amounts of every analytic account whose ID begins with 810.
        Dim SqlCmd_str As String = "SELECT Sum(fin_stav.Fin_Stav_Dolzi) FROM fin_stav " & _
            " WHERE fin_stav.Fin_Stav_KonPlan_Anal_ID LIKE '810%' "

        CMSQLConnection_LOC = New MySqlConnection(My.Settings.DBConnStr)
        DS = New DataSet
        CMSQLConnection_LOC.Open()
        Dim dcm As New MySqlCommand
        DS.Clear()
        DA_LOC = New MySqlDataAdapter(SqlCmd_str, CMSQLConnection_LOC)
        DA_LOC.Fill(DS, "fin_bilans")
        CMSQLConnection_LOC.Close()
        ' SUM over no matching rows still returns one row, with NULL in it, so Rows(0) exists and
        ' NULL maps to 0.
        If IsDBNull(DS.Tables(0).Rows(0).Item(0)) = True Then
            Return 0
        End If
        ' The Object cell is converted implicitly to Double on return.
        Return (DS.Tables(0).Rows(0).Item(0))
    End Function

    Function MerVleren139_F() As Double
        Dim DA_LOC As MySqlDataAdapter
        Dim CMSQLConnection_LOC As MySqlConnection
        Dim DS As DataSet
        ' Reads the opening-balance table rather than postings. LIKE without a wildcard matches
        ' only the ID string 139100.
        Dim SqlCmd_str As String = "SELECT Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi) FROM fin_stav_presaldo" & _
            " WHERE fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID LIKE '139100' "
        CMSQLConnection_LOC = New MySqlConnection(My.Settings.DBConnStr)
        DS = New DataSet
        CMSQLConnection_LOC.Open()
        Dim dcm As New MySqlCommand
        DS.Clear()
        DA_LOC = New MySqlDataAdapter(SqlCmd_str, CMSQLConnection_LOC)
        DA_LOC.Fill(DS, "fin_bilans")
        CMSQLConnection_LOC.Close()
        ' Same NULL handling as MerVleren810_F: no matching opening balance gives 0.
        If IsDBNull(DS.Tables(0).Rows(0).Item(0)) = True Then
            Return 0
        End If
        Return (DS.Tables(0).Rows(0).Item(0))
    End Function

End Class
