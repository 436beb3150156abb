' Asks for a date range and an account prefix, then hands a Telerik report its MySQL query and
' parameters and shows it in the print dialog. The report is rebuilt on each click, so each print
' reads the database as it is then. The query merges opening-balance rows and journal-entry rows
' with UNION ALL under the opening-balance column names, then groups them per analytic account.
Option Compare Text
Imports Telerik.Reporting

''' <summary>
''' Asks the period and the account prefix of the balance list and prints rpt_Fin_Saldo_konti_browse:
''' per analytic account the debit and credit of its opening balances and journal-entry rows in
''' the period, and their balance.
''' </summary>
Partial Public Class Saldo_NewLook_Konti_par
    Inherits System.Windows.Forms.Form

    Private Sub Saldo_NewLook_Konti_par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range defaults to January 1 of the current year through today.
        data_prej.Value = New Date(Today.Year, 1, 1)
        data_deri.Value = Today
    End Sub

    ''' <summary>The list's query: one row per account, balance = debit - credit.</summary>
    Friend Const SQL_Saldo As String = "SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, Anal_Emri, SUM(Fin_Stav_PocSaldo_Dolzi) AS Dolzi, SUM(Fin_Stav_PocSaldo_Pobaruva) AS Pobaruva, " &
        "SUM(Fin_Stav_PocSaldo_Dolzi) - SUM(Fin_Stav_PocSaldo_Pobaruva) AS Saldo FROM " &
        "(SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva FROM fin_stav_presaldo " &
        "UNION ALL SELECT Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva FROM fin_stav) AS uniontbl " &
        "LEFT JOIN konplan_anal ON Fin_Stav_PocSaldo_KonPlan_Anal_ID = Anal_konto " &
        "WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN @prej AND @deri AND Fin_Stav_PocSaldo_KonPlan_Anal_ID LIKE CONCAT(@konto, '%') " &
        "GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID, Anal_Emri ORDER BY Fin_Stav_PocSaldo_KonPlan_Anal_ID"

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        ' Only the date parts are compared, so a one-day range passes.
        If data_prej.Value.Date > data_deri.Value.Date Then
            MsgBox("Почетниот датум е поголем од крајниот датум.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            ' Focus returns to the start date and no report is built.
            data_prej.Focus() : Exit Sub
        End If
        Dim Rpt As New rpt_Fin_Saldo_konti_browse
        Rpt.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RptSQL.ConnectionString = My.Settings.DBConnStr
        Rpt.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        Rpt.RptSQL.SelectCommand = SQL_Saldo
        ' Both ends are inclusive, because the query compares DATE() of each row with BETWEEN.
        Rpt.RptSQL.Parameters.Add("@prej", DbType.Date, data_prej.Value.Date)
        Rpt.RptSQL.Parameters.Add("@deri", DbType.Date, data_deri.Value.Date)
        ' An empty box gives the pattern '%', so every account is listed. A prefix such as 12
        ' matches 12, 120 and 1205.
        Rpt.RptSQL.Parameters.Add("@konto", DbType.String, t_konto.Text)
        Dim Print As New FRM_Report_Print
        Print.Par_Report = Rpt
        Print.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
