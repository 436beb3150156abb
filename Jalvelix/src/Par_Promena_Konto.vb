' Promeni_Konto and Konto_Postoi are shared so that Par_Konverzija_Konto can call them once per
' grid row. This form's button checks both account numbers first and only then calls
' Promeni_Konto.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Moves every posting of one account (optionally of one sub-account) to another account: the
''' journal-entry rows (fin_stav) and the opening balances (fin_stav_presaldo). The new account
''' must stand in the chart of accounts.
''' </summary>
Partial Public Class Par_Promena_Konto
    Inherits System.Windows.Forms.Form

    ''' <summary>Number of rows moved from staro to novo; sub limits it to one sub-account when given.</summary>
    Friend Shared Function Promeni_Konto(ByVal staro As String, ByVal novo As String, ByVal subAnal As String) As Integer
        Dim n As Integer = 0
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()
            ' Both UPDATEs run in one transaction; if either throws, Commit is not reached, and
            ' disposing the transaction rolls back the rows already changed.
            Using TR As MySqlTransaction = CONN.BeginTransaction()
                ' With @sub empty the condition is true for every row, so all postings of staro
                ' move; with @sub "3", only those whose sub-account is 3.
                Dim C1 As New MySqlCommand("UPDATE fin_stav SET Fin_Stav_KonPlan_Anal_ID = @novo WHERE Fin_Stav_KonPlan_Anal_ID = @staro AND (@sub = '' OR Fin_Stav_SubAnal = @sub)", CONN, TR)
                Dim C2 As New MySqlCommand("UPDATE fin_stav_presaldo SET Fin_Stav_PocSaldo_KonPlan_Anal_ID = @novo WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = @staro AND (@sub = '' OR Fin_Stav_PocSaldo_SubAnal = @sub)", CONN, TR)
                For Each C As MySqlCommand In New MySqlCommand() {C1, C2}
                    C.Parameters.AddWithValue("@novo", novo)
                    C.Parameters.AddWithValue("@staro", staro)
                    ' A Nothing sub-account is passed as "", which means all sub-accounts.
                    C.Parameters.AddWithValue("@sub", If(subAnal, ""))
                    ' n adds the rows of both tables: 40 journal rows and 2 opening balances
                    ' return 42.
                    n += C.ExecuteNonQuery()
                Next
                TR.Commit()
            End Using
        End Using
        Return n
    End Function

    ''' <summary>True when the account stands in konplan_anal.</summary>
    Friend Shared Function Konto_Postoi(ByVal konto As String) As Boolean
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim C As New MySqlCommand("SELECT COUNT(*) FROM konplan_anal WHERE Anal_konto = @konto", CONN)
            C.Parameters.AddWithValue("@konto", konto)
            CONN.Open()
            Return CInt(C.ExecuteScalar()) > 0
        End Using
    End Function

    Private Sub btn_Promeni_Click(sender As Object, e As EventArgs) Handles btn_Promeni.Click
        ' The old account is only checked to be numeric, not looked up, so postings on an account
        ' no longer in the chart can still be moved.
        If Not IsNumeric(t_staro.Text) Then
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_staro.Focus() : Exit Sub
        End If
        If Not IsNumeric(t_novo.Text) OrElse Not Konto_Postoi(t_novo.Text) Then
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_novo.Focus() : Exit Sub
        End If
        Try
            ' A blank t_sub moves the postings of every sub-account.
            Dim n As Integer = Promeni_Konto(t_staro.Text, t_novo.Text, t_sub.Text)
            MsgBox("Променети ставки : " & n, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
