Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The card of one account (and sub-account when given): its opening balance rows
''' (fin_stav_presaldo) and journal-entry rows (fin_stav) by date, with the running balance,
''' the amounts divided by Par_Kurs and shown in Par_Valuta.
''' </summary>
Partial Public Class Fin_NewLook_stavki_Kartica
    Inherits System.Windows.Forms.Form

    Public Property Par_Konto As String
    Public Property Par_Sub_Konto As String
    Public Property Par_Valuta As String
    Public Property Par_Kurs As Double = 1
    ''' <summary>Period of the card; left unset it takes every row.</summary>
    Public Property Par_DataPrej As Date = Date.MinValue
    Public Property Par_DataDeri As Date = Date.MaxValue

    Private Sub Fin_NewLook_stavki_Kartica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DT As DataTable = Lexo_Kartica(Par_Konto, Par_Sub_Konto, Par_DataPrej, Par_DataDeri, Par_Kurs)
        DG.DataSource = DT
        lbl_konto.Text = "Конто : " & Par_Konto & If(String.IsNullOrEmpty(Par_Sub_Konto), "", " / " & Par_Sub_Konto) & "   (" & If(Par_Valuta, "DEN") & ")"
        Dim Dolzi As Double = 0, Pobaruva As Double = 0
        For Each R As DataRow In DT.Rows
            Dolzi += CDbl(R("Должи")) : Pobaruva += CDbl(R("Побарува"))
        Next
        lbl_saldo.Text = "Должи : " & Format(Dolzi, "#,##0.00") & "   Побарува : " & Format(Pobaruva, "#,##0.00") & "   Салдо : " & Format(Dolzi - Pobaruva, "#,##0.00")
    End Sub

    ''' <summary>
    ''' Reads the account's rows in date order and adds the running balance (debit less credit,
    ''' carried from row to row). The amounts are divided by kurs.
    ''' </summary>
    Friend Shared Function Lexo_Kartica(ByVal konto As String, ByVal subKonto As String, ByVal prej As Date, ByVal deri As Date, ByVal kurs As Double) As DataTable
        If kurs = 0 Then kurs = 1
        Dim Sql As String = "SELECT * FROM (" &
            "SELECT Fin_Stav_PocSaldo_Datum_evid AS Датум, Fin_Stav_PocSaldo_tip_nal_ID AS Тип, Fin_Stav_PocSaldo_Br_nalog AS Налог, Fin_Stav_PocSaldo_Opis AS Опис, " &
            "Fin_Stav_PocSaldo_Dolzi AS Должи, Fin_Stav_PocSaldo_Pobaruva AS Побарува, 0 AS Ред FROM fin_stav_presaldo " &
            "WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = @konto AND (@sub = '' OR Fin_Stav_PocSaldo_SubAnal = @sub) " &
            "UNION ALL " &
            "SELECT Fin_Stav_Datum_evid, Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, 1 FROM fin_stav " &
            "WHERE Fin_Stav_KonPlan_Anal_ID = @konto AND (@sub = '' OR Fin_Stav_SubAnal = @sub)) AS k " &
            "WHERE DATE(Датум) BETWEEN @prej AND @deri ORDER BY Ред, Датум, Тип, Налог"
        Dim DT As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As New MySqlDataAdapter(Sql, CONN)
            DA.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            DA.SelectCommand.Parameters.AddWithValue("@sub", If(subKonto, ""))
            DA.SelectCommand.Parameters.AddWithValue("@prej", If(prej = Date.MinValue, New Date(1900, 1, 1), prej.Date))
            DA.SelectCommand.Parameters.AddWithValue("@deri", If(deri = Date.MaxValue, New Date(9999, 12, 31), deri.Date))
            DA.Fill(DT)
        End Using
        DT.Columns.Remove("Ред")
        DT.Columns.Add("Салдо", GetType(Double))
        Dim Saldo As Double = 0
        For Each R As DataRow In DT.Rows
            R("Должи") = NotNull(R("Должи"), 0) / kurs
            R("Побарува") = NotNull(R("Побарува"), 0) / kurs
            Saldo += CDbl(R("Должи")) - CDbl(R("Побарува"))
            R("Салдо") = Saldo
        Next
        Return DT
    End Function

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
