Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    ''' <summary>Empties the special-data rows (bilans_pospod) ahead of the Incizo_PP writes, so a second save replaces the first.</summary>
    Sub Kontrollo_Data_PP()
        Using cnSQL As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmSql As New MySqlCommand("DELETE FROM bilans_pospod", cnSQL)
            cnSQL.Open()
            cmSql.ExecuteNonQuery()
        End Using
    End Sub

    'Закл. Лист
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        Dim Zaklucen As New Fin_Zaklucen_List_par
        Zaklucen.ShowDialog()
    End Sub

End Class
