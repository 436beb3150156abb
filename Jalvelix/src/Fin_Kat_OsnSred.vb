' Fills the grid DG with every amortizim row through SQL_Sredstva. It opens Fin_Kat_OsnSred_Par
' modally, in Insert mode for a new asset or in Update mode with the selected row's ID. Mbush runs
' on load and again after each dialog closes, whether or not anything was saved, so the grid then
' shows what the table holds.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the fixed assets (amortizim) and opens Fin_Kat_OsnSred_Par on a new one ("Insert") or on
''' the chosen one ("Update"); the list is read again when that window closes.
''' </summary>
Partial Public Class Fin_Kat_OsnSred
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The aliases become the grid headers. Amort_ID must stay the first column, because Otvori
    ''' reads the ID from Cells(0).
    ''' </summary>
    Friend Const SQL_Sredstva As String = "SELECT Amort_ID AS ID, Amort_ID_BrCode AS Шифра, Amort_Konto_Emri AS Назив, Amort_Konto AS Конто, " &
        "Amort_Data_Furn AS Набавено, Amort_Data_Pun AS ВоУпотреба, Amort_CmimiFurn AS НабавнаВредност, Amort_Perqind_Amort AS Процент FROM amortizim ORDER BY Amort_ID"

    Private Sub Fin_Kat_OsnSred_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter(SQL_Sredstva, CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        ' After a failed read DT is empty, so the grid is cleared rather than left showing old
        ' rows.
        DG.DataSource = DT
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Dim F As New Fin_Kat_OsnSred_Par
        F.Par_Lloj_Forme = "Insert"
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim F As New Fin_Kat_OsnSred_Par
        F.Par_Lloj_Forme = "Update"
        F.Par_ID = CInt(DG.CurrentRow.Cells(0).Value)
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
