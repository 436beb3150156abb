' Posts the year-end closing entries into the shared _Fin_stavki table, using balances read from
' the zaklucen_list trial balance. Each Zatvaranje_STD procedure builds the rows and shows them in
' Fin_NewLook_Stavki for review. Unless the global stop flag is 1, it then rebuilds the trial
' balance and opens the result form. Within Klasa4_P_S, posting and rebuilding alternate: it
' writes a batch, calls INCIZO_nalog and FIN_krijo_zaklucen_list, and only then reads class 630
' through klasa6_P_S. klasa6_P_S hands its result back through the Vlera6P_700_S field. The
' remaining functions each run one query and turn a NULL result into 0.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports MySql.Data
Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' vlera_810_S holds the combined 810 debit and 139100 opening-debit sums, taken at the start
    ''' of each closing run. suma_47_S holds the class 47 total that Klasa4_P_S posts last.
    ''' </summary>
    Dim vlera_810_S, suma_47_S As Double
    ''' <summary>
    ''' Carries the class 630 amount from klasa6_P_S back to Klasa4_P_S, which posts it on account
    ''' 700000. It keeps its previous value when no 630 account exists.
    ''' </summary>
    Dim Vlera6P_700_S As Double

    ''' <summary>
    ''' Reads the stored value for AOP 6 from dan_bilans. A NULL value gives 0, and so does any
    ''' failure, including an empty result where Rows(0) throws, because the empty Catch lets the
    ''' function end without Return and yield the Double default of 0.
    ''' </summary>
    Public Function Danok_DBVP_F() As Double 'Sa 2.25%
        Try
            Dim query As String = "SELECT dan_bilans.DB_Vlera FROM dan_bilans WHERE dan_bilans.DB_AOP = 6"
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim ds7 As New DataSet
            conn.Open()
            Dim myQuery As New MySqlCommand
            ds7.Clear()
            Dim da As New MySqlDataAdapter(query, conn)
            da.Fill(ds7, "fin_bilans")
            conn.Close()
            If IsDBNull(ds7.Tables(0).Rows(0)(0)) Then
                Return 0
            Else
                Return ds7.Tables(0).Rows(0)(0)
            End If
            End Using
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as Danok_DBVP_F, for AOP 50, with the same fallback to 0 on NULL, no row or any
    ''' error.
    ''' </summary>
    Public Function Danok_DB_F() As Double 'Sa 21.25%
        Try
            Dim query As String = "SELECT dan_bilans.DB_Vlera FROM dan_bilans WHERE dan_bilans.DB_AOP = 50"
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim ds7 As New DataSet
            conn.Open()
            Dim myQuery As New MySqlCommand
            ds7.Clear()
            Dim da As New MySqlDataAdapter(query, conn)
            da.Fill(ds7, "fin_bilans")
            conn.Close()
            If IsDBNull(ds7.Tables(0).Rows(0)(0)) Then
                Return 0
            Else
                Return ds7.Tables(0).Rows(0)(0)
            End If
            End Using
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Each step reads the trial balance that the previous step left, so Klasa4_P_S must run before
    ''' the reload and Klasa7_P_S.
    ''' </summary>
    Public Sub Zatvaranje_STD_SO_Proizvod()
        vlera_810_S = MerVleren810_S() + MerVleren139_S()

        ' Starts a fresh row table; every posting step below appends to it before anything is
        ' shown.
        _Fin_stavki = Krijo_DT_FinStavki()
        'Klasa & evidence
        Klasa4_P_S()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        Klasa7_P_S()

        'Hap 6 - Shfaq Stavkat para se te Krijohen ne DB! 
        Dim _FinNewLookStavki As New Fin_NewLook_Stavki
        ' Order type and number are both 998. The dialog opens modally in Update mode, so the run
        ' pauses here until it is closed.
        _FinNewLookStavki.Par_TipNalog = 998 '998 - Zakljuci Proizvod
        _FinNewLookStavki.Par_BrNalog = 998  '998 - Zakljuci Proizvod
        _FinNewLookStavki.Par_LlojForme = "Update"
        _FinNewLookStavki.ShowDialog()
        ' A value of 1 in the global flag ends the run here, skipping the rebuild and the result
        ' form.
        If Variables._Global_Nalog_STOP = 1 Then
            Me.Close() : Exit Sub
        End If

        ' Rebuilds zaklucen_list so the result form shows balances after the closing entries.
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

        'Hap 7 - Shiko Rezultatin!
        Dim _Fin_Bilans_TP_PrihodiRashodi As New Fin_Bilans_TP_PrihodiRashodi
        _Fin_Bilans_TP_PrihodiRashodi.ShowDialog()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Same flow as Zatvaranje_STD_SO_Proizvod, but it runs Klasa4_S and Klasa7_S, reloads after
    ''' each, and runs vendotatimet_S before the review dialog.
    ''' </summary>
    Public Sub Zatvaranje_STD_BEZ_Proizvod()
        vlera_810_S = MerVleren810_S() + MerVleren139_S()

        _Fin_stavki = Krijo_DT_FinStavki()
        'Klasa & evidence
        Klasa4_S()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        Klasa7_S()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        vendotatimet_S()

        'Hap 6 - Shfaq Stavkat para se te Krijohen ne DB! 
        Dim _FinNewLookStavki As New Fin_NewLook_Stavki
        _FinNewLookStavki.Par_TipNalog = 998 '998 - Zakljuci Proizvod
        _FinNewLookStavki.Par_BrNalog = 998  '998 - Zakljuci Proizvod
        _FinNewLookStavki.Par_LlojForme = "Update"
        _FinNewLookStavki.ShowDialog()
        If Variables._Global_Nalog_STOP = 1 Then
            Me.Close() : Exit Sub
        End If


        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

        'Hap 7 - Shiko Rezultatin!
        Dim _Fin_Bilans_TP_PrihodiRashodi As New Fin_Bilans_TP_PrihodiRashodi
        _Fin_Bilans_TP_PrihodiRashodi.ShowDialog()
        Me.Close()

    End Sub


    ''' <summary>
    ''' SUM over no matching rows still returns one row holding NULL, so the result is 0 rather than
    ''' an exception.
    ''' </summary>
    Public Function MerVleren810_S() As Double

        Dim query As String = "SELECT Sum(fin_stav.Fin_Stav_Dolzi) FROM fin_stav  WHERE fin_stav.Fin_Stav_KonPlan_Anal_ID LIKE '810%' "
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim ds2 As New DataSet
        conn.Open()
        Dim myQuery As New MySqlCommand
        ds2.Clear()
        Dim da As New MySqlDataAdapter(query, conn)
        da.Fill(ds2, "fin_bilans")
        conn.Close()

        If IsDBNull(ds2.Tables(0).Rows(0)(0)) Then
            MerVleren810_S = 0
        Else
            MerVleren810_S = ds2.Tables(0).Rows(0)(0)
        End If
    End Function

    Public Function MerVleren139_S() As Double

        ' LIKE without a wildcard matches only the account 139100 itself, read from the
        ' opening-balance table.
        Dim query As String = "SELECT Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi) FROM fin_stav_presaldo WHERE fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID LIKE '139100' "
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim ds2 As New DataSet
        conn.Open()
        Dim myQuery As New MySqlCommand
        ds2.Clear()
        Dim da As New MySqlDataAdapter(query, conn)
        da.Fill(ds2, "fin_bilans")
        conn.Close()

        If IsDBNull(ds2.Tables(0).Rows(0)(0)) Then
            MerVleren139_S = 0
        Else
            MerVleren139_S = ds2.Tables(0).Rows(0)(0)
        End If
    End Function

    Private Sub Klasa4_P_S()
        Dim query As String
        Dim conn As MySqlConnection
        Dim da As MySqlDataAdapter
        Dim vlera As Double
        Dim Dt_klasa4 As DataTable
        Dim KontoKl4 As String
        Dim ii As Integer = 0


        ' With sub-analytics on, a fourth column is selected. The loop reads it only under the
        ' same setting, so both checks must agree.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '4%'  AND zaklucen_list.Zakl_List_konto NOT LIKE '47%'"
        Else
            query = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, Zakl_List_SubAnal FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '4%'  AND zaklucen_list.Zakl_List_konto NOT LIKE '47%'"
        End If
        conn = New MySqlConnection(My.Settings.DBConnStr)
        Dt_klasa4 = New DataTable
        conn.Open()
        Dim myQuery As New MySqlCommand
        Dt_klasa4.Clear()
        da = New MySqlDataAdapter(query, conn)
        da.Fill(Dt_klasa4)
        conn.Close()

        Dim SubAnalitika As String
        Dim TOTAL_KL4 As Double = 0
        If Dt_klasa4.Rows.Count > 0 Then
            For i = 0 To Dt_klasa4.Rows.Count - 1
                ' A NULL account becomes the text "0", since KontoKl4 is a String.
                If IsDBNull(Dt_klasa4.Rows(i)(0)) Then KontoKl4 = 0 Else KontoKl4 = (Dt_klasa4.Rows(i)(0))
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If IsDBNull(Dt_klasa4.Rows(i)(3)) Then
                        SubAnalitika = ""
                    Else
                        SubAnalitika = (Dt_klasa4.Rows(i)(3))
                    End If
                Else
                    SubAnalitika = ""
                End If
                If IsDBNull(Dt_klasa4.Rows(i)(2)) Then vlera = 0 Else vlera = (Dt_klasa4.Rows(i)(2))

                ' Each class 4 balance goes in the second amount column, and TOTAL_KL4 collects
                ' them for the counter rows below.
                _Fin_stavki.Rows.Add(Variables.globDataDeri, KontoKl4, SubAnalitika, "", "ЗАКЛУЧНИ КНИЖЕЊА 4", 0, vlera)
                TOTAL_KL4 = TOTAL_KL4 + vlera
            Next
        End If

        ' The counter rows keep the batch balanced. With class 4 balances of 100 and 50, TOTAL_KL4
        ' is 150. The first column then gets 150 on each of 491000, 600000 and 630001. The second
        ' column gets 150 from the class 4 rows plus 150 each on 491000 and 600000, so both sides
        ' total 450. kontrolokonto_S is called once per fixed account before its first row.
        kontrolokonto_S("491000")
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4 1", TOTAL_KL4, 0)
        kontrolokonto_S("600000")
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "600000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4 2", TOTAL_KL4, 0)

        _Fin_stavki.Rows.Add(Variables.globDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4 3", 0, TOTAL_KL4)
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "600000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4 4", 0, TOTAL_KL4)
        kontrolokonto_S("630001")
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "630001", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4 5", TOTAL_KL4, 0)

        ' klasa6_P_S reads zaklucen_list, so INCIZO_nalog, the rebuild and the reload must come
        ' before it.
        INCIZO_nalog()
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        klasa6_P_S()

        kontrolokonto_S("700000")
        ' Uses Vlera6P_700_S as klasa6_P_S set it just above, in the first amount column.
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 700 6", Vlera6P_700_S, 0)

        ' A zero margin adds nothing. Otherwise the same amount goes in the first column on 639000
        ' and the second on 700000, so the pair stays balanced.
        If Variables.Bilans_MarzaDok633 = 0 Then

        Else
            kontrolokonto_S("639000")
            _Fin_stavki.Rows.Add(Variables.globDataDeri, "639000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 7", Variables.Bilans_MarzaDok633, 0)
            _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 8", 0, Variables.Bilans_MarzaDok633)

        End If


        Dim SubAnalitika_47 As String
        Dim total_47 As Double = 0
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '47%' "
        Else
            query = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_SubAnal FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '47%' "
        End If

        conn = New MySqlConnection(My.Settings.DBConnStr)
        Dim Dt_klasa9 As New DataTable
        conn.Open()
        Dim myQuery_47 As New MySqlCommand
        Dt_klasa9.Clear()
        da = New MySqlDataAdapter(query, conn)
        da.Fill(Dt_klasa9)
        conn.Close()

        ' Class 47 balances are posted like class 4, in the second column, but no counter row is
        ' added here; their sum is kept in suma_47_S.
        If Dt_klasa9.Rows.Count > 0 Then
            For i = 0 To Dt_klasa9.Rows.Count - 1
                If IsDBNull(Dt_klasa9.Rows(i)(0)) Then KontoKl4 = 0 Else KontoKl4 = (Dt_klasa9.Rows(i)(0))

                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If IsDBNull(Dt_klasa9.Rows(i)(3)) Then
                        SubAnalitika_47 = ""
                    Else
                        SubAnalitika_47 = (Dt_klasa9.Rows(i)(3))
                    End If
                Else
                    SubAnalitika_47 = ""
                End If
                If IsDBNull(Dt_klasa9.Rows(i)(2)) Then vlera = 0 Else vlera = (Dt_klasa9.Rows(i)(2))

                _Fin_stavki.Rows.Add(Variables.globDataDeri, KontoKl4, SubAnalitika_47, "", "ЗАКЛУЧНИ КНИЖЕЊА 47 9", 0, vlera)
                total_47 = total_47 + vlera
            Next
        End If

        suma_47_S = total_47
        ' The delete, posting and rebuild run in this order so the procedure ends with a trial
        ' balance rebuilt after the class 47 rows.
        Delete_NalogKnizh()
        INCIZO_nalog()
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
    End Sub

    ''' <summary>
    ''' Posts only the first 630 row returned, for the Saldo_Dolzi column minus the Saldo_Pob
    ''' column. For example, 500 and 200 give 300 in the second amount column, and the same 300 is
    ''' left in Vlera6P_700_S. No row leaves that field unchanged.
    ''' </summary>
    Public Sub klasa6_P_S()

        Dim query As String = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob "
        query = query + " FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '630%' "
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim Dt_Zaklucen_klasa6 As New DataTable
        conn.Open()
        Dim myQuery As New MySqlCommand
        Dt_Zaklucen_klasa6.Clear()
        Dim da As New MySqlDataAdapter(query, conn) : da.Fill(Dt_Zaklucen_klasa6) : conn.Close()
        If Dt_Zaklucen_klasa6.Rows.Count > 0 Then
            _Fin_stavki.Rows.Add(Variables.globDataDeri, Funkcionet_Perbashketa.NotNull(Dt_Zaklucen_klasa6.Rows(0)(0), ""), "", "", "ЗАКЛУЧНИ КНИЖЕЊА 630 10", 0, Funkcionet_Perbashketa.NotNull(Dt_Zaklucen_klasa6.Rows(0)(2), 0) - Funkcionet_Perbashketa.NotNull(Dt_Zaklucen_klasa6.Rows(0)(3), 0))
            Vlera6P_700_S = Funkcionet_Perbashketa.NotNull(Dt_Zaklucen_klasa6.Rows(0)(2), 0) - Funkcionet_Perbashketa.NotNull(Dt_Zaklucen_klasa6.Rows(0)(3), 0)
        End If

    End Sub

    ''' <summary>
    ''' Computes the same difference as klasa6_P_S for the first 630 row but posts nothing, and
    ''' returns 0 when no 630 account exists.
    ''' </summary>
    Public Function klasa630Vlera_S() As Double
        Dim query As String = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob "
        query = query + " FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '630%' "
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Dim da As MySqlDataAdapter
        Dim ds3 As New DataSet
        conn.Open()
        Dim myQuery As New MySqlCommand
        ds3.Clear()
        da = New MySqlDataAdapter(query, conn)
        da.Fill(ds3, "fin_bilans")
        conn.Close()

        Dim KlasaT6_Vlera As Double

        If ds3.Tables(0).Rows.Count > 0 Then
            KlasaT6_Vlera = Funkcionet_Perbashketa.NotNull(ds3.Tables(0).Rows(0)(2), 0) - Funkcionet_Perbashketa.NotNull(ds3.Tables(0).Rows(0)(3), 0)
            Return KlasaT6_Vlera
        Else
            Return 0
        End If

    End Function


End Class
