' Builds a trial balance for the period Par_DataPrej to Par_DataDeri and shows it on the form. On
' load a subaccount filter is chosen, then krijo_zaklucen_list fills the working grid DG: account
' rows first, then opening balances and the remaining amount columns, then the class, group and
' synthetic prefixes. The grid is then copied into the zaklucen_list table after that table is
' emptied. A failed account or balance query sets the shared meriGabim flag, which keeps the table
' from being replaced. Par_llojzaklucni then picks the routine that fills the display grid DG2,
' and Option Compare Text makes the string comparisons in the matching loops case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WHERE clause applied to the derived table xx in the subaccount query of meri_kontot; it is
    ''' built in the Load handler before krijo_zaklucen_list runs.
    ''' </summary>
    Dim sqlSubanal As String
    ''' <summary>
    ''' Set by fshi_db; True only when the TRUNCATE ran, and krijo_zaklucen_list inserts rows only
    ''' then.
    ''' </summary>
    Dim fshiDbOk As Boolean
    ''' <summary>
    ''' Set to True by meri_kontot or meri_poc_saldo on a failed query; reset to False at the start
    ''' of each krijo_zaklucen_list run.
    ''' </summary>
    Dim meriGabim As Boolean
    Private Sub Fin_Zaklucen_List_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In VB a string compared with Nothing is also equal to "", so this branch covers both
        ' empty cases and the pattern becomes '%', which matches every subaccount. Example:
        ' Par_SubAnal "12" goes to the Else branch and keeps only subaccounts starting with 12,
        ' dropping rows whose subaccount is empty.
        If Par_SubAnal = Nothing Or Par_SubAnal = "" Then
            sqlSubanal = " WHERE (xx.SubKontoja like '" & Par_SubAnal & "%' OR xx.SubKontoja is null ) "
        Else
            sqlSubanal = " WHERE (xx.SubKontoja like '" & MySqlHelper.EscapeString(Par_SubAnal) & "%') "
        End If
        ' DG must be fully built and stored before DG2 is filled, and the column widths are set
        ' before any DG2 rows exist.
        krijo_zaklucen_list()
        regulloShikimin()


        Select Case Par_llojzaklucni
            Case 0
                _Mbush_Analitika()
            Case 1
                Mbush_Klasen()
            Case 2
                Mbush_Grupen()
            Case 3
                Mbush_Sitetik()
            Case 4
                ' Columns 0 to 2 are hidden and then shown again below, so the net effect is that
                ' columns 0 to 4 are visible. Par_llojzaklucni is overwritten with 10, so code
                ' that reads it after loading sees 10, not 4.
                DG2.Columns(0).Visible = False
                DG2.Columns(1).Visible = False
                DG2.Columns(2).Visible = False
                Par_llojzaklucni = 10
                DG2.Columns(0).Visible = True
                DG2.Columns(1).Visible = True
                DG2.Columns(2).Visible = True
                DG2.Columns(3).Visible = True
                DG2.Columns(4).Visible = True
                DG2.Rows.Clear()
                Mbush_Analitik_Sitetik()


        End Select

    End Sub
    ''' <summary>
    ''' The order matters: the balance steps match on the account and subaccount cells that
    ''' meri_kontot writes, and hic_klasa, hic_grupa and hic_sint read the account code in column 3.
    ''' </summary>
    Public Sub krijo_zaklucen_list()
        meriGabim = False
        meri_kontot()
        meri_poc_saldo()
        meri_tek_saldo()
        Vkup_DP()
        Vup_saldo()
        hic_klasa()
        hic_grupa()
        hic_sint()
        ' When an account or balance query failed, the stored zaklucen_list is left as it is.
        If meriGabim Then Exit Sub
        ' The table is emptied only after every step has run; incizo_db runs only when the
        ' emptying succeeded.
        fshi_db()
        If fshiDbOk Then incizo_db()
    End Sub
    Public Sub regulloShikimin()
        ' Columns 0 to 4 keep fixed pixel widths, and column 5 takes whatever width is left in the
        ' grid.
        DG2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DG2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DG2.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DG2.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DG2.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DG2.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DG2.Columns(0).Width = 30
        DG2.Columns(1).Width = 40
        DG2.Columns(2).Width = 60
        DG2.Columns(3).Width = 60
        DG2.Columns(4).Width = 60

    End Sub
    ''' <summary>
    ''' Writes the first three characters of the account code into column 2. Example: account 4201
    ''' gives 420. An account code shorter than three characters makes Substring raise
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub hic_sint()
        Dim k As String
        Dim a As Integer
        Dim t As String
        Dim n As Integer
        a = DG.Rows.Count()
        For n = 0 To a - 1
            t = DG(3, n).Value
            k = t.Substring(0, 3)
            DG(2, n).Value = k
        Next
    End Sub
    ''' <summary>
    ''' Writes the first character of the account code into column 0. Example: 4201 gives 4. An
    ''' empty code raises IndexOutOfRangeException, and a null cell leaves t as Nothing.
    ''' </summary>
    Public Sub hic_klasa()
        Dim k As Char
        Dim a As Integer
        Dim t As String
        Dim n As Integer
        a = DG.Rows.Count()
        For n = 0 To a - 1
            t = DG(3, n).Value
            k = t(0)
            DG(0, n).Value = k
        Next

    End Sub
    ''' <summary>
    ''' Writes the first two characters of the account code into column 1. Example: 4201 gives 42.
    ''' The code needs at least two characters.
    ''' </summary>
    Public Sub hic_grupa()
        Dim k As String
        Dim a As Integer
        Dim t As String
        Dim n As Integer
        a = DG.Rows.Count()
        For n = 0 To a - 1
            t = DG(3, n).Value
            k = t.Substring(0, 2)
            DG(1, n).Value = k
        Next
    End Sub
    Public Sub fshi_db()
        Dim dbcon As MySqlConnection = Nothing
        ' Reset before the attempt so that any failure leaves the flag False.
        fshiDbOk = False
        Try

            Dim sqlCommand As String
            Dim sqlCmd As MySqlCommand
            dbcon = New MySqlConnection(My.Settings.DBConnStr)
            ' This removes every row in the table, not only those for this date range. If it
            ' fails, a message is shown and krijo_zaklucen_list skips incizo_db.
            sqlCommand = "TRUNCATE TABLE zaklucen_list"
            sqlCmd = New MySqlCommand()

            dbcon.Open()
            With sqlCmd
                .CommandText = sqlCommand
                .Connection = dbcon
                .ExecuteNonQuery()

            End With

            dbcon.Close()
            fshiDbOk = True
        Catch ex As Exception
            If dbcon IsNot Nothing Then dbcon.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one zaklucen_list row per DG row, using column order 0 class, 1 group, 2 synthetic,
    ''' 3 account, 4 subaccount, 5 name and 6 to 13 amounts. A failed row shows its message and the
    ''' loop continues with the next row, so the table can end up with only some of the rows.
    ''' </summary>
    Public Sub incizo_db()
        Dim dbcon As New MySqlConnection(My.Settings.DBConnStr)
        Dim zakl_list_tot As Integer = DG.Rows.Count
        Dim sqlCommand As String

        '-- Variablat e dyfishta jane per nje problem ne pjesen e funksionit AddWithParameter nuk e njeh
        '-- kushtin nese nje variabel eshte null edhe e ben 0 zaklucein manual e ben me variabel ndihmese
        Dim Zakl_List_Poc_Dolzi As Double = 0
        Dim Zakl_List_Poc_Pob As Double = 0
        Dim Zakl_List_Tek_Dolzi As Double = 0
        Dim Zakl_List_Tek_Pob As Double = 0
        Dim Zakl_List_Vkup_Dolzi As Double = 0
        Dim Zakl_List_Vkup_Pob As Double = 0
        Dim Zakl_List_Saldo_Dolzi As Double = 0
        Dim Zakl_List_Saldo_Pob As Double = 0
        Dim j As Integer

        For j = 0 To zakl_list_tot - 1
            Try
                Dim dbCommand As New MySqlCommand
                sqlCommand = "INSERT INTO zaklucen_list (Zakl_List_Klasa, Zakl_List_Grupa, Zakl_List_Sint, Zakl_List_konto, Zakl_List_Konto_emri, Zakl_List_Poc_Dolzi, Zakl_List_Poc_Pob, Zakl_List_Tek_Dolzi, Zakl_List_Tek_Pob, Zakl_List_Vkup_Dolzi, Zakl_List_Vkup_Pob, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob, Zakl_List_SubAnal ) " & _
                                " VALUES (@Zakl_List_Klasa, @Zakl_List_Grupa, @Zakl_List_Sint, @Zakl_List_konto, @Zakl_List_Konto_emri, @Zakl_List_Poc_Dolzi, @Zakl_List_Poc_Pob, @Zakl_List_Tek_Dolzi, @Zakl_List_Tek_Pob, @Zakl_List_Vkup_Dolzi, @Zakl_List_Vkup_Pob, @Zakl_List_Saldo_Dolzi, @Zakl_List_Saldo_Pob, @Zakl_List_SubAnal)"

                ' Amount cells that are empty, null or not numeric are stored as 0. Example:
                ' "125.50" becomes 125.5, while an unmatched account with a blank cell becomes 0.
                If IsNumeric(DG(6, j).Value) Then
                    Zakl_List_Poc_Dolzi = DG(6, j).Value
                Else
                    Zakl_List_Poc_Dolzi = 0
                End If
                If IsNumeric(DG(7, j).Value) Then
                    Zakl_List_Poc_Pob = DG(7, j).Value
                Else
                    Zakl_List_Poc_Pob = 0
                End If
                If IsNumeric(DG(8, j).Value) Then
                    Zakl_List_Tek_Dolzi = DG(8, j).Value
                Else
                    Zakl_List_Tek_Dolzi = 0
                End If
                If IsNumeric(DG(9, j).Value) Then
                    Zakl_List_Tek_Pob = DG(9, j).Value
                Else
                    Zakl_List_Tek_Pob = 0
                End If
                If IsNumeric(DG(10, j).Value) Then
                    Zakl_List_Vkup_Dolzi = DG(10, j).Value
                Else
                    Zakl_List_Vkup_Dolzi = 0
                End If
                If IsNumeric(DG(11, j).Value) Then
                    Zakl_List_Vkup_Pob = DG(11, j).Value
                Else
                    Zakl_List_Vkup_Pob = 0
                End If
                If IsNumeric(DG(12, j).Value) Then
                    Zakl_List_Saldo_Dolzi = DG(12, j).Value
                Else
                    Zakl_List_Saldo_Dolzi = 0
                End If
                If IsNumeric(DG(13, j).Value) Then
                    Zakl_List_Saldo_Pob = DG(13, j).Value
                Else
                    Zakl_List_Saldo_Pob = 0
                End If

                ' A new connection session and a new command are opened for every row. Close runs
                ' after the Try block, so the connection is closed before the next iteration opens
                ' it again.
                dbcon.Open()

                With dbCommand
                    .CommandText = sqlCommand
                    .Connection = dbcon
                    .Parameters.AddWithValue("@Zakl_List_Klasa", DG(0, j).Value)
                    .Parameters.AddWithValue("@Zakl_List_Grupa", DG(1, j).Value)
                    .Parameters.AddWithValue("@Zakl_List_Sint", DG(2, j).Value)
                    .Parameters.AddWithValue("@Zakl_List_konto", DG(3, j).Value)
                    ' The name comes from column 5 and the subaccount from column 4, which is the
                    ' reverse of their order in the column list.
                    .Parameters.AddWithValue("@Zakl_List_Konto_emri", DG(5, j).Value)
                    .Parameters.AddWithValue("@Zakl_List_Poc_Dolzi", Zakl_List_Poc_Dolzi)
                    .Parameters.AddWithValue("@Zakl_List_Poc_Pob", Zakl_List_Poc_Pob)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Dolzi", Zakl_List_Tek_Dolzi)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Pob", Zakl_List_Tek_Pob)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Dolzi", Zakl_List_Vkup_Dolzi)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Pob", Zakl_List_Vkup_Pob)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Dolzi", Zakl_List_Saldo_Dolzi)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Pob", Zakl_List_Saldo_Pob)
                    .Parameters.AddWithValue("@Zakl_List_SubAnal", DG(4, j).Value)
                    .ExecuteNonQuery()

                End With

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally

            End Try
            dbcon.Close()

        Next
    End Sub
    ''' <summary>
    ''' Clears DG and inserts one row per account (or per account and subaccount) that has opening
    ''' or period entries in the date range, filling columns 3, 4 and 5. DATE() drops the time part,
    ''' so both boundary days are included.
    ''' </summary>
    Public Sub meri_kontot()
        Dim DtKonti As DataTable
        DG.Rows.Clear()
        Dim dbcon As MySqlConnection = Nothing
        Dim sqlCommand As String
        Dim sqlCmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim i As Integer

        ' Without subaccounts, the account IDs from both tables are joined to konplan_anal for the
        ' name and grouped so each account appears once. The second column is a literal '', and
        ' sqlSubanal is not applied here.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlCommand = " SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, '' , anal_emri " & _
                            " from  (SELECT  Fin_Stav_PocSaldo_KonPlan_Anal_ID" & _
                            " FROM  fin_stav_presaldo" & _
                            " WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' " & _
                            " UNION all " & _
                            " SELECT  Fin_Stav_KonPlan_Anal_ID " & _
                            " FROM fin_stav" & _
                            " Where DATE(Fin_Stav_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' ) as uniontbl , " & _
                            " konplan_anal" & _
                            "   WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto  " & _
                            " GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID"
        Else
            ' With subaccounts, null and empty subaccounts are both normalised to ''. The name is
            ' the account name alone, or the account name plus ' - ' plus the client name found
            ' through klient.Klient_Konto_Sub. sqlSubanal filters the union before the final
            ' grouping and ordering by account and subaccount.
            sqlCommand = " SELECT  Kontoja, SubKontoja,  Emri " & _
                            " FROM (  SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID as Kontoja, IF (ISNULL(Fin_Stav_PocSaldo_SubAnal) OR Fin_Stav_PocSaldo_SubAnal = '',  '' , Fin_Stav_PocSaldo_SubAnal) as SubKontoja,   IF (ISNULL(Fin_Stav_PocSaldo_SubAnal) OR Fin_Stav_PocSaldo_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = Fin_Stav_PocSaldo_KonPlan_Anal_ID),	CONCAT(( SELECT 	konplan_anal.Anal_Emri FROM konplan_anal WHERE 	konplan_anal.Anal_konto = Fin_Stav_PocSaldo_KonPlan_Anal_ID )," & _
                        "' - ',	( SELECT klient.Klient_Emri  FROM 	klient 	WHERE klient.Klient_Konto_Sub = Fin_Stav_PocSaldo_SubAnal )) ) AS Emri  FROM fin_stav_presaldo " & _
                        " WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "'  GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_SubAnal " & _
                            " UNION all " & _
                            " SELECT Fin_Stav_KonPlan_Anal_ID as Kontoja, IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',  '' , Fin_Stav_SubAnal) as SubKontoja,  IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID), CONCAT(( SELECT 	konplan_anal.Anal_Emri FROM  konplan_anal  WHERE 	konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID ),' - ',( SELECT 	klient.Klient_Emri 	FROM 	klient 	WHERE 	klient.Klient_Konto_Sub = Fin_Stav_SubAnal 	)) 	) AS Emri  FROM fin_stav  " & _
                        " WHERE DATE(Fin_Stav_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "'  GROUP BY Fin_Stav_KonPlan_Anal_ID, Fin_Stav_SubAnal  ) xx  " _
                         & sqlSubanal & " GROUP BY xx.Kontoja asc , xx.SubKontoja  ORDER BY xx.Kontoja asc , xx.SubKontoja ASC "
        End If

        Try

            dbcon = New MySqlConnection(My.Settings.DBConnStr)
            DtKonti = New DataTable
            dbcon.Open()

            sqlCmd = New MySqlCommand
            DtKonti.Clear()
            da = New MySqlDataAdapter(sqlCommand, dbcon)
            da.Fill(DtKonti)

            dbcon.Close()
            If DtKonti.Rows.Count > 0 Then
                For i = 0 To DtKonti.Rows.Count - 1
                    ' Rows are inserted at the same index as the DataTable row, so DG keeps the
                    ' query's order.
                    DG.Rows.Insert(i)
                    DG(3, i).Value = DtKonti.Rows(i).Item(0)
                    DG(4, i).Value = DtKonti.Rows(i).Item(1)
                    DG(5, i).Value = DtKonti.Rows(i).Item(2)

                Next
            End If


        Catch ex As Exception
            If dbcon IsNot Nothing Then dbcon.Close()
            MsgBox(ex.ToString)
            ' DG may already hold part of the rows; the flag stops krijo_zaklucen_list before the
            ' table is emptied.
            meriGabim = True
        End Try
    End Sub
    ''' <summary>
    ''' Fills columns 6 and 7 with the summed opening debit and credit from fin_stav_presaldo,
    ''' divided by Par_Kurs. A Par_Kurs of 1 leaves the sums unchanged, and a sum of 1230 with
    ''' Par_Kurs 61.5 gives 20. Rows with no matching sum keep empty cells, which incizo_db stores
    ''' as 0.
    ''' </summary>
    Public Sub meri_poc_saldo()
        Dim dbcon As MySqlConnection = Nothing
        Dim sqlCommand As String
        Dim sqlCmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim DsSaldot As DataSet
        Dim mbiemer As Integer
        Dim i As Integer
        Dim zakl_list_tot As Integer
        Dim kontoAkt As String
        Dim subkontoAkt As Object
        Dim kontoDGSub As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            sqlCommand = " SELECT fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi), Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva), fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid " & _
                        " FROM fin_stav_presaldo" & _
                         " WHERE DATE(fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' " & _
                            " GROUP BY fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID "
        Else
            ' The key joins the account with the subaccount, or with 999999 when the subaccount is
            ' null or empty. Example: account 2200 with no subaccount gives 2200999999, and with
            ' subaccount 15 gives 220015.
            sqlCommand = " SELECT  CONCAT(Fin_Stav_PocSaldo_KonPlan_Anal_ID,if((Fin_Stav_PocSaldo_SubAnal is NULL OR Fin_Stav_PocSaldo_SubAnal = '' ), '999999',Fin_Stav_PocSaldo_SubAnal)) as kontokomplet, Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi), Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva) " & _
                            " FROM fin_stav_presaldo WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' " & _
                            " GROUP BY kontokomplet ; "
        End If

        Try
            dbcon = New MySqlConnection(My.Settings.DBConnStr)
            DsSaldot = New DataSet
            dbcon.Open()

            sqlCmd = New MySqlCommand
            DsSaldot.Clear()
            da = New MySqlDataAdapter(sqlCommand, dbcon)
            da.Fill(DsSaldot, "poc_Saldo")

            dbcon.Close()

            zakl_list_tot = DG.Rows.Count()
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' Each grid row scans every result row. Because the query groups by account, at
                ' most one row matches each account.
                For i = 0 To zakl_list_tot - 1
                    kontoAkt = DG(3, i).Value
                    For mbiemer = 0 To DsSaldot.Tables("poc_Saldo").Rows.Count - 1

                        If kontoAkt = DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(0) Then
                            DG(6, i).Value = Funkcionet_Perbashketa.NotNull(DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(1) / Par_Kurs, 0)
                            DG(7, i).Value = Funkcionet_Perbashketa.NotNull(DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(2) / Par_Kurs, 0)
                        End If


                    Next mbiemer

                Next
            Else
                For i = 0 To zakl_list_tot - 1
                    kontoAkt = Funkcionet_Perbashketa.NotNull(DG(3, i).Value, "")
                    ' The grid-side key is built the same way as the SQL key, so a blank or DBNull
                    ' subaccount maps to 999999. Example: a DG row for 2200 with an empty
                    ' subaccount matches 2200999999.
                    If (IsDBNull(DG(4, i).Value)) Then
                        kontoDGSub = "999999"
                    ElseIf (DG(4, i).Value = "") Then
                        kontoDGSub = "999999"
                    Else
                        kontoDGSub = DG(4, i).Value
                    End If

                    subkontoAkt = kontoAkt + kontoDGSub
                    For mbiemer = 0 To DsSaldot.Tables("poc_Saldo").Rows.Count - 1

                        If DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(0) = subkontoAkt Then
                            DG(6, i).Value = Funkcionet_Perbashketa.NotNull(DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(1) / Par_Kurs, 0)
                            DG(7, i).Value = Funkcionet_Perbashketa.NotNull(DsSaldot.Tables("poc_Saldo").Rows(mbiemer).Item(2) / Par_Kurs, 0)
                        End If


                    Next mbiemer

                Next
            End If
        Catch ex As Exception
            If dbcon IsNot Nothing Then dbcon.Close()
            MsgBox(ex.ToString)
            ' On failure, columns 6 and 7 may be filled for only some rows, and the stored table
            ' is kept because krijo_zaklucen_list stops before fshi_db.
            meriGabim = True
        End Try
    End Sub


End Class
