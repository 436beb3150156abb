' Builds a two-tab balance summary from sums over the closed ledger and saves its figures as
' numbered rows. On load it empties dan_bilans, then, depending on Bilans_DB, either fills the
' first tab's v fields or seeds the second tab's d fields from account-prefix sums over
' zaklucen_list. On the second tab, edits to input fields rerun mamatika, which recomputes the
' derived totals in a fixed order. The button writes every field of each visible tab into
' dan_bilans as (AOP number, value) pairs, sets two shared variables and closes the form.
Option Compare Text
Option Explicit On
Imports MySql.Data.MySqlClient
Partial Public Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_DBVP_DB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The table is truncated before anything is filled, so the rows the button later inserts
        ' are the only ones this form leaves behind; shuma_DobPob runs before the Select.
        fshi_db()
        shuma_DobPob()

        ' Only values 1, 2 and 4 touch the tabs. For any other value, and for case 4 when the
        ' total exceeds 3000000, tab visibility is left as it was and no fields are filled.
        Select Case Bilans_DB
            Case 4 '--- peta grupa
                Dim temp As Double
                ' Example: 1,000,000 each for prefixes 73 and 74, 200,000 for 75 and nothing for
                ' 76 and 77 give 2,200,000, which is within the limit, so tab 0 is shown.
                temp = klasa74("73") + klasa74("74") + klasa74("75") + klasa74("76") + klasa74("77")
                If temp <= 3000000 Then
                    UltraTabControl1.Tabs(0).Visible = True
                    UltraTabControl1.Tabs(1).Visible = False
                    DBVP_Patatim()
                End If
            Case 1
                UltraTabControl1.Tabs(0).Visible = True
                UltraTabControl1.Tabs(1).Visible = False
                DBVP_Metatim()
            Case 2
                UltraTabControl1.Tabs(0).Visible = False
                UltraTabControl1.Tabs(1).Visible = True
                ' d65 is not in the d_ValueChanged list, so setting it does not trigger
                ' recalculation. d01 must be set before mamatika because SumDB40 branches on its
                ' sign.
                d65.Value = shuma_G("73") + shuma_G("74") + shuma_G("75") + shuma_G("76") + shuma_G("77")
                d01.Value = Bilans_DobivkaZaguba_DB
                mamatika()
        End Select
    End Sub
    ''' <summary>
    ''' Returns the summed Zakl_List_Tek_Pob (column 3) over every zaklucen_list account whose
    ''' number starts with grupa; it runs the same query as shuma_G.
    ''' </summary>
    Function klasa74(ByVal grupa As String) As Double
        Dim sel_bilans As String
        Dim da As MySqlDataAdapter
        Dim cs As New MySqlConnection(My.Settings.DBConnStr)
        Dim ds As New DataSet
        Dim cmd As MySqlCommand = Nothing

        ' An aggregate without GROUP BY yields a single row. When no account matches, its sums are
        ' NULL, which the DBNull check below turns into 0.
        sel_bilans = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), " _
         & "sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @grupa"

        ' The connection is closed in Finally whether or not Fill throws; a failure in Open itself
        ' happens before the Try and is not handled here.
        cs.Open()
        Try
            cmd = New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(sel_bilans, cs)
            ' The appended % makes LIKE a prefix match, so "7" would cover every account beginning
            ' with 7.
            da.SelectCommand.Parameters.AddWithValue("@grupa", grupa & "%")
            da.Fill(ds, "fin_bilans")
        Finally
            cs.Close()
        End Try

        If (ds.Tables(0).Rows.Count > 0) Then
            If IsDBNull(ds.Tables(0).Rows(0)(3)) = True Then
                Return 0
            Else : Return ds.Tables(0).Rows(0)(3)
            End If
        Else : Return 0
        End If
    End Function
    ''' <summary>
    ''' Empties dan_bilans with TRUNCATE, removing every row in the table, not only rows written by
    ''' this form.
    ''' </summary>
    Sub fshi_db()
        Dim cs As New MySqlConnection(My.Settings.DBConnStr)
        Dim sql As String

        sql = "TRUNCATE TABLE dan_bilans"
        Dim cmd As MySqlCommand = New MySqlCommand

        cs.Open()
        Try
            With cmd
                .CommandText = sql
                .Connection = cs
                .ExecuteNonQuery()
            End With
        Finally
            cs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' v01 is the total of prefixes 73–78, split into v02 (73, 74), v03 (75–77) and v04 (78). v06
    ''' is v01 times the percentage in v05, passed through rumb. Example: v01 = 200,000 and v05 = 1
    ''' give rumb(2000).
    ''' </summary>
    Sub DBVP_Patatim()
        v02.Value = shuma_G("73") + shuma_G("74")
        v03.Value = shuma_G("75") + shuma_G("76") + shuma_G("77")
        v04.Value = shuma_G("78")
        v01.Value = v02.Value + v03.Value + v04.Value
        v05.Value = Bilans_Danok_na_VP
        v06.Value = rumb(v01.Value * v05.Value / 100)
        ' v07 comes from the debit column via shuma_Sint, while v02–v04 come from the credit
        ' column via shuma_G.
        v07.Value = shuma_Sint("810")
    End Sub
    ''' <summary>
    ''' Same as DBVP_Patatim except that v06 is not passed through rumb; for example, 123,456 at 1
    ''' percent stays 1234.56.
    ''' </summary>
    Sub DBVP_Metatim()
        v02.Value = shuma_G("73") + shuma_G("74")
        v03.Value = shuma_G("75") + shuma_G("76") + shuma_G("77")
        v04.Value = shuma_G("78")
        v01.Value = v02.Value + v03.Value + v04.Value
        v05.Value = Bilans_Danok_na_VP
        v06.Value = v01.Value * v05.Value / 100
        v07.Value = shuma_Sint("810")
    End Sub
    ''' <summary>
    ''' Returns the summed Zakl_List_Tek_Pob (column 3) for accounts starting with grupa, or 0 when
    ''' none match.
    ''' </summary>
    Function shuma_G(ByVal grupa As String) As Double
        Dim sel_bilans As String
        Dim da As MySqlDataAdapter
        Dim cs As New MySqlConnection(My.Settings.DBConnStr)
        Dim ds As New DataSet
        Dim cmd As MySqlCommand = Nothing

        sel_bilans = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), " _
         & "sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @grupa"

        cs.Open()
        Try
            cmd = New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(sel_bilans, cs)
            da.SelectCommand.Parameters.AddWithValue("@grupa", grupa & "%")
            da.Fill(ds, "fin_bilans")
        Finally
            cs.Close()
        End Try

        If (ds.Tables(0).Rows.Count > 0) Then
            If IsDBNull(ds.Tables(0).Rows(0)(3)) = True Then
                Return 0
            Else : Return ds.Tables(0).Rows(0)(3)
            End If
        Else : Return 0
        End If
    End Function
    ''' <summary>
    ''' Same prefix query as shuma_G but returns column 2, the summed Zakl_List_Tek_Dolzi; an
    ''' unmatched prefix gives 0.
    ''' </summary>
    Function shuma_Sint(ByVal Sint As String) As Double
        Dim sel_bilans As String
        Dim da As MySqlDataAdapter
        Dim cs As New MySqlConnection(My.Settings.DBConnStr)
        Dim ds As New DataSet
        Dim cmd As MySqlCommand = Nothing

        sel_bilans = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), " _
         & "sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @Sint"

        cs.Open()
        Try
            cmd = New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(sel_bilans, cs)
            da.SelectCommand.Parameters.AddWithValue("@Sint", Sint & "%")
            da.Fill(ds, "fin_bilans")
        Finally
            cs.Close()
        End Try

        If (ds.Tables(0).Rows.Count > 0) Then
            If IsDBNull(ds.Tables(0).Rows(0)(2)) = True Then
                Return 0
            Else : Return ds.Tables(0).Rows(0)(2)
            End If
        Else : Return 0
        End If
    End Function
    ''' <summary>
    ''' Each field is saved under the AOP number that matches its own number (v01 becomes 1, d70
    ''' becomes 70). Both blocks run if both tabs are visible, and the shared variables are set only
    ''' inside a visible block. The form closes in every case.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        If UltraTabControl1.Tabs(0).Visible = True Then
            Incizo_DB(1, v01.Value)
            Incizo_DB(2, v02.Value)
            Incizo_DB(3, v03.Value)
            Incizo_DB(4, v04.Value)
            Incizo_DB(5, v05.Value)
            Incizo_DB(6, v06.Value)
            Incizo_DB(7, v07.Value)
            Bilans_Dobivka_Zaguba = DOB_ZAGUBA
            Bilans_Proizvod = "zakluc"
        End If
        If UltraTabControl1.Tabs(1).Visible = True Then
            Incizo_DB(1, d01.Value)
            Incizo_DB(2, d02.Value)
            Incizo_DB(3, d03.Value)
            Incizo_DB(4, d04.Value)
            Incizo_DB(5, d05.Value)
            Incizo_DB(6, d06.Value)
            Incizo_DB(7, d07.Value)
            Incizo_DB(8, d08.Value)
            Incizo_DB(9, d09.Value)
            Incizo_DB(10, d10.Value)
            Incizo_DB(11, d11.Value)
            Incizo_DB(12, d12.Value)
            Incizo_DB(13, d13.Value)
            Incizo_DB(14, d14.Value)
            Incizo_DB(15, d15.Value)
            Incizo_DB(16, d16.Value)
            Incizo_DB(17, d17.Value)
            Incizo_DB(18, d18.Value)
            Incizo_DB(19, d19.Value)
            Incizo_DB(20, d20.Value)
            Incizo_DB(21, d21.Value)
            Incizo_DB(22, d22.Value)
            Incizo_DB(23, d23.Value)
            Incizo_DB(24, d24.Value)
            Incizo_DB(25, d25.Value)
            Incizo_DB(26, d26.Value)
            Incizo_DB(27, d27.Value)
            Incizo_DB(28, d28.Value)
            Incizo_DB(29, d29.Value)
            Incizo_DB(30, d30.Value)
            Incizo_DB(31, d31.Value)
            Incizo_DB(32, d32.Value)
            Incizo_DB(33, d33.Value)
            Incizo_DB(34, d34.Value)
            Incizo_DB(35, d35.Value)
            Incizo_DB(36, d36.Value)
            Incizo_DB(37, d37.Value)
            Incizo_DB(38, d38.Value)
            Incizo_DB(39, d39.Value)
            Incizo_DB(40, d40.Value)
            Incizo_DB(41, d41.Value)
            Incizo_DB(42, d42.Value)
            Incizo_DB(43, d43.Value)
            Incizo_DB(44, d44.Value)
            Incizo_DB(45, d45.Value)
            Incizo_DB(46, d46.Value)
            Incizo_DB(47, d47.Value)
            Incizo_DB(48, d48.Value)
            Incizo_DB(49, d49.Value)
            Incizo_DB(50, d50.Value)
            Incizo_DB(51, d51.Value)
            Incizo_DB(52, d52.Value)
            Incizo_DB(53, d53.Value)
            Incizo_DB(54, d54.Value)
            Incizo_DB(55, d55.Value)
            Incizo_DB(56, d56.Value)
            Incizo_DB(57, d57.Value)
            Incizo_DB(58, d58.Value)
            Incizo_DB(59, d59.Value)
            Incizo_DB(60, d60.Value)
            Incizo_DB(61, d61.Value)
            Incizo_DB(62, d62.Value)
            Incizo_DB(63, d63.Value)
            Incizo_DB(64, d64.Value)
            Incizo_DB(65, d65.Value)
            Incizo_DB(66, d66.Value)
            Incizo_DB(67, d67.Value)
            Incizo_DB(68, d68.Value)
            Incizo_DB(69, d69.Value)
            Incizo_DB(70, d70.Value)
            Bilans_Dobivka_Zaguba = DOB_ZAGUBA
            Bilans_Proizvod = "zakluc"
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' Inserts one (DB_AOP, DB_Vlera) row on its own connection. A failure shows the exception
    ''' message in a critical message box and is not rethrown, so the caller's remaining inserts
    ''' still run.
    ''' </summary>
    Sub Incizo_DB(ByVal aop As Integer, ByVal vlera As Double)
        Dim sql As String
        Dim cs As New MySqlConnection(My.Settings.DBConnStr)

        Try
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            sql = "INSERT INTO dan_bilans (" & _
                    "DB_AOP, " & _
                    "DB_Vlera " & _
                    ") VALUES ( " & _
                        "@DB_AOP, " & _
                        "@DB_Vlera ) "
            cs.Open()
            With cmd
                .CommandText = sql
                .Connection = cs
                .Parameters.AddWithValue("@DB_AOP", aop)
                .Parameters.AddWithValue("@DB_Vlera", vlera)
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            Dim strMsg As String
            strMsg = "Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")"
            MsgBox(strMsg, MsgBoxStyle.Critical, "Внимание !!!!")
        Finally
        End Try
        ' The close sits after the Try, so it also runs when Open or the insert failed.
        cs.Close()
    End Sub

    ''' <summary>
    ''' d04 is also listed in d_ValueChanged, so a change to d04 runs mamatika twice; both passes
    ''' give the same result.
    ''' </summary>
    Private Sub d04_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d04.ValueChanged

        mamatika()
    End Sub

    ''' <summary>
    ''' The list holds input fields only. None of the fields written by mamatika (d02, d40, d41,
    ''' d49–d51, d56, d59) appears here, so those writes do not re-enter it.
    ''' </summary>
    Private Sub d_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles d03.ValueChanged, d04.ValueChanged, d05.ValueChanged, d06.ValueChanged, d07.ValueChanged, d08.ValueChanged, d09.ValueChanged _
, d10.ValueChanged, d11.ValueChanged, d12.ValueChanged, d13.ValueChanged, d14.ValueChanged, d15.ValueChanged, d16.ValueChanged _
, d17.ValueChanged, d18.ValueChanged, d19.ValueChanged, d20.ValueChanged, d21.ValueChanged, d22.ValueChanged, d23.ValueChanged, d24.ValueChanged, d25.ValueChanged, d26.ValueChanged _
, d27.ValueChanged, d28.ValueChanged, d29.ValueChanged, d30.ValueChanged, d31.ValueChanged, d32.ValueChanged, d33.ValueChanged, d34.ValueChanged, d35.ValueChanged, d36.ValueChanged, d37.ValueChanged _
, d38.ValueChanged, d39.ValueChanged, d42.ValueChanged, d43.ValueChanged, d44.ValueChanged, d45.ValueChanged, d46.ValueChanged, d47.ValueChanged, d48.ValueChanged _
, d52.ValueChanged, d53.ValueChanged, d54.ValueChanged, d55.ValueChanged, d57.ValueChanged, d58.ValueChanged

        mamatika()
    End Sub
    ''' <summary>
    ''' Order matters: d40 reads d02, d49 reads d40 and d41, d50 reads d49, and d59 reads d56. Each
    ''' must be computed before the line that uses it.
    ''' </summary>
    Sub mamatika()
        d02.Value = SumDB02()
        d40.Value = SumDB40()
        d41.Value = SumDB41()
        d49.Value = SumDB49()
        d50.Value = SumDB50()
        d51.Value = SumDB51()
        d56.Value = SumDB56()
        ' Example: d56 = 1000, d57 = 200 and d58 = 50 give d59 = 750.
        d59.Value = d56.Value - d57.Value - d58.Value
    End Sub

    ''' <summary>
    ''' Sums the inputs d03 through d39.
    ''' </summary>
    Function SumDB02() As Double
        SumDB02 = d03.Value + d04.Value + d05.Value + d06.Value + d07.Value + d08.Value + d09.Value + d10.Value _
                    + d11.Value + d12.Value + d13.Value + d14.Value + d15.Value + d16.Value + d17.Value + d18.Value _
                    + d19.Value + d20.Value + d21.Value + d22.Value + d23.Value + d24.Value + d25.Value + d26.Value _
                    + d27.Value + +d28.Value + d29.Value + d30.Value + d31.Value + d32.Value + d33.Value + d34.Value _
                    + d35.Value + d36.Value + d37.Value + d38.Value + d39.Value
    End Function
    Function SumDB44()
        Return d38.Value - d39.Value
    End Function
    ''' <summary>
    ''' A negative d01 is left out rather than added. Example: with d02 = 1200, d01 = -500 gives
    ''' 1200 and d01 = 500 gives 1700.
    ''' </summary>
    Function SumDB40() As Double
        If d01.Value < 0 Then
            SumDB40 = d02.Value
        Else : SumDB40 = d01.Value + d02.Value
        End If
    End Function
    Function SumDB41() As Double
        SumDB41 = d42.Value + d43.Value + d44.Value + d45.Value + d46.Value + d47.Value + d48.Value
    End Function
    ''' <summary>
    ''' Reads the d40 and d41 values that mamatika has just set.
    ''' </summary>
    Function SumDB49() As Double
        SumDB49 = d40.Value - d41.Value
    End Function
    ''' <summary>
    ''' Applies the percentage in Bilans_Danok_na_Dobivka to d49. Example: d49 = 1400 at a rate of
    ''' 10 gives rumb(140).
    ''' </summary>
    Function SumDB50() As Double
        SumDB50 = rumb(d49.Value * Bilans_Danok_na_Dobivka / 100)
    End Function
    ''' <summary>
    ''' Sums the inputs d52 through d55.
    ''' </summary>
    Function SumDB51() As Double
        SumDB51 = d52.Value + d53.Value + d54.Value + d55.Value
    End Function

End Class
