' Copies closing-sheet balances from the working database into another database's opening-balance
' table. The form proposes the first day of the next year and the current database name. Prenesi
' reads the qualifying rows through Salda_za_Prenos on the working connection. It then opens a
' second connection to the named database and replaces its fin_stav_presaldo rows in one
' transaction, in the same layout that Fin_Preneseni_salda_Stavki writes.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Year-end carry-over: after the closing sheet of the year (zaklucen_list, built by
''' Fin_Zaklucen_List_par just before), the balances of the balance-sheet accounts (classes 0, 1,
''' 2, 3, 6 and 9) become the opening balances (fin_stav_presaldo) of the new year's database.
''' </summary>
Partial Public Class Fin_Prenos_Godina
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Prenos_Godina_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim godina As Integer = If(IsNumeric(My.Settings.Prg_Rabotna_Godina), CInt(My.Settings.Prg_Rabotna_Godina), Today.Year)
        ' With working year N, the proposed date is 1 January of N+1. A non-numeric setting falls
        ' back to the current year.
        txt_Datum.Value = New Date(godina + 1, 1, 1)
        ' The field starts with the current database's name, and Prenesi writes to whatever name
        ' it holds. Left unchanged, it would replace this database's own opening balances.
        t_baza.Text = New MySqlConnectionStringBuilder(My.Settings.DBConnStr).Database
    End Sub

    ''' <summary>The closing sheet's balance rows that carry over: account, sub-account, name, debit and credit balance.</summary>
    Friend Shared Function Salda_za_Prenos() As DataTable
        Dim T As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            ' Prenesi reads these columns by position (0 account, 1 sub-account, 2 name, 3 debit,
            ' 4 credit), so the SELECT order must stay. Rows whose two balances are both zero are
            ' left out.
            Dim DA As New MySqlDataAdapter("SELECT Zakl_List_konto, IFNULL(Zakl_List_SubAnal, ''), Zakl_List_Konto_emri, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob FROM zaklucen_list " &
                                           "WHERE LEFT(Zakl_List_konto, 1) IN ('0', '1', '2', '3', '6', '9') AND (Zakl_List_Saldo_Dolzi <> 0 OR Zakl_List_Saldo_Pob <> 0) ORDER BY Zakl_List_konto", CONN)
            DA.Fill(T)
        End Using
        Return T
    End Function

    ''' <summary>Writes the balances into baza's fin_stav_presaldo (its rows replaced); returns the number of rows.</summary>
    Friend Shared Function Prenesi(ByVal baza As String, ByVal datum As Date) As Integer
        Dim T As DataTable = Salda_za_Prenos()
        Dim cs As New MySqlConnectionStringBuilder(My.Settings.DBConnStr)
        ' Only the database name changes, so the target must be on the same server and reachable
        ' with the same credentials.
        cs.Database = baza
        Using CONN As New MySqlConnection(cs.ConnectionString)
            CONN.Open()
            Using TR As MySqlTransaction = CONN.BeginTransaction()
                ' The DELETE runs even when no rows qualify, so a year with no balances still
                ' empties the target table and the function returns 0. If any statement throws,
                ' the uncommitted transaction is rolled back on dispose.
                Dim DEL As New MySqlCommand("DELETE FROM fin_stav_presaldo", CONN, TR)
                DEL.ExecuteNonQuery()
                Dim rb As Integer = 0
                For Each R As DataRow In T.Rows
                    rb += 1
                    Dim INS As New MySqlCommand("INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Datum_nal, Fin_Stav_PocSaldo_Dolzi, " &
                                                "Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_KontoKomplet, Fin_Stav_PocSaldo_Opis, Fin_Stav_PocSaldo_Pobaruva, Fin_Stav_PocSaldo_SubAnal, " &
                                                "Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_tip_nal_emri, Fin_Stav_PocSaldo_Nr_rend) " &
                                                "VALUES (0, @datum, @datum, @dolzi, @konto, @komplet, @opis, @pob, @sub, 0, 'ПРЕНЕСЕНИ САЛДА', @rb)", CONN, TR)
                    INS.Parameters.AddWithValue("@datum", datum.Date)
                    INS.Parameters.AddWithValue("@dolzi", NotNull(R(3), 0.0))
                    INS.Parameters.AddWithValue("@konto", R(0).ToString)
                    ' IFNULL keeps column 1 from being null, so account 100000 with no sub-account
                    ' gives the full account 100000.
                    INS.Parameters.AddWithValue("@komplet", R(0).ToString & R(1).ToString)
                    INS.Parameters.AddWithValue("@opis", NotNull(R(2), "").ToString)
                    INS.Parameters.AddWithValue("@pob", NotNull(R(4), 0.0))
                    INS.Parameters.AddWithValue("@sub", R(1).ToString)
                    INS.Parameters.AddWithValue("@rb", rb)
                    INS.ExecuteNonQuery()
                Next
                TR.Commit()
            End Using
        End Using
        Return T.Rows.Count
    End Function

    Private Sub btn_Prenesi_Click(sender As Object, e As EventArgs) Handles btn_Prenesi.Click
        If Trim(t_baza.Text) = "" Then
            MsgBox("Ве молиме внесете ја базата на новата година.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_baza.Focus() : Exit Sub
        End If
        Try
            Dim n As Integer = Prenesi(Trim(t_baza.Text), txt_Datum.Value)
            MsgBox("Пренесени салда : " & n, MsgBoxStyle.Information)
            Me.Close()
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
