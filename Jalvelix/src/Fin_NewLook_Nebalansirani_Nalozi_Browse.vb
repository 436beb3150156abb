Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the journal entries (fin_stav by type and number) whose debit and credit differ, and
''' opens the chosen one in Fin_NewLook_Stavki ("Update") for correction; the list is read again
''' when that window closes.
''' </summary>
Partial Public Class Fin_NewLook_Nebalansirani_Nalozi_Browse
    Inherits System.Windows.Forms.Form

    Friend Const SQL_Nebalansirani As String = "SELECT Fin_Stav_tip_nal_ID AS Тип, Fin_Stav_tip_nal_emri AS Назив, Fin_Stav_Br_nalog AS Налог, MIN(Fin_Stav_Datum_nal) AS Датум, " &
        "ROUND(SUM(Fin_Stav_Dolzi), 2) AS Должи, ROUND(SUM(Fin_Stav_Pobaruva), 2) AS Побарува, ROUND(SUM(Fin_Stav_Dolzi) - SUM(Fin_Stav_Pobaruva), 2) AS Разлика " &
        "FROM fin_stav GROUP BY Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, Fin_Stav_Br_nalog " &
        "HAVING ROUND(SUM(Fin_Stav_Dolzi), 2) <> ROUND(SUM(Fin_Stav_Pobaruva), 2) ORDER BY Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog"

    Private Sub Fin_NewLook_Nebalansirani_Nalozi_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter(SQL_Nebalansirani, CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim Stavki As New Fin_NewLook_Stavki
        Stavki.Par_LlojForme = "Update"
        Stavki.Par_TipNalog = CInt(DG.CurrentRow.Cells(0).Value)
        Stavki.Par_BrNalog = CInt(DG.CurrentRow.Cells(2).Value)
        Stavki.ShowDialog()
        Mbush()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
