' Mbush reads the partners chosen by Par_llojForme into a new table each time and binds it to the
' grid. Нов and Измени open Mat_Kat_Kupuvac_Par modally and reload after it closes.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the customers (klient rows whose Klient_KD is K or R) and opens Mat_Kat_Kupuvac_Par for a new customer or the chosen
''' one. With Par_llojForme "SubAnal" every partner is listed with its account and sub-account, customers and
''' suppliers alike.
''' </summary>
Partial Public Class Mat_Kat_Kupuvac
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Mbush reads this, so it must be set before the form loads; under Option Compare Text,
    ''' "subanal" matches as well.
    ''' </summary>
    Public Property Par_llojForme As String

    Private Sub Mat_Kat_Kupuvac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Dim Cmd As New MySqlCommand("SELECT Klient_ID AS Шифра, Klient_Konto AS Конто, Klient_Konto_Sub AS Подсметка, Klient_Emri AS Назив, Klient_Vendi AS Место, Klient_Rruga AS Адреса, Klient_Tel AS Телефон, Klient_NrTatimor AS ЕДБ, Klient_ZiroLlog1 AS `Жиро сметка` FROM klient WHERE (@KupDob = '' OR Klient_KD = @KupDob OR (@KupDob = 'K' AND Klient_KD = 'R')) ORDER BY Klient_Emri", New MySqlConnection(My.Settings.DBConnStr))
            ' Example: "SubAnal" passes '', which makes the first branch true for every row.
            ' Otherwise "K" lists rows with Klient_KD 'K' and, through the third branch, 'R', but
            ' not 'D'.
            Cmd.Parameters.AddWithValue("@KupDob", If(Par_llojForme = "SubAnal", "", "K"))
            Dim DA As New MySqlDataAdapter(Cmd)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Insert"
        frm.Par_KupDob = "K"
        frm.t_zemja.Value = "D"
        frm.ShowDialog()
        Mbush()
    End Sub

    Private Sub btn_Izmeni_Click(sender As Object, e As EventArgs) Handles btn_Izmeni.Click
        If DG.CurrentRow Is Nothing Then
            MsgBox("Ве молиме одберете ред.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim R As DataGridViewRow = DG.CurrentRow
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Update"
        ' Cells(0) holds Klient_ID, the first column of the query.
        frm.Klient_ID = R.Cells(0).Value.ToString
        frm.ShowDialog()
        ' Reloads whether the dialog saved or not.
        Mbush()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Header double-clicks have RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then btn_Izmeni.PerformClick()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
