Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Asks the type and number of a saved journal entry and opens Fin_NewLook_Stavki on it
''' ("Update"). The number proposed is the last one of the chosen type.
''' </summary>
Partial Public Class Fin_NewLook_ispravka_par
    Inherits System.Windows.Forms.Form

    Private Sub Fin_NewLook_ispravka_par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter("SELECT Fin_tip_nal_ID, CONCAT(Fin_tip_nal_ID, ' - ', Fin_tip_nal_Emri) AS EMRI FROM fin_tip_nal ORDER BY Fin_tip_nal_ID", CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        cmb_tipNalog.DisplayMember = "EMRI"
        cmb_tipNalog.ValueMember = "Fin_tip_nal_ID"
        cmb_tipNalog.DataSource = DT
    End Sub

    Private Sub cmb_tipNalog_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_tipNalog.SelectedIndexChanged
        If IsNumeric(cmb_tipNalog.SelectedValue) Then
            txt_nalogbr.Text = Math.Max(Nr_nalogut_max("fin_stav", "Fin_Stav_tip_nal_ID", "Fin_Stav_Br_nalog", 1, cmb_tipNalog.SelectedValue.ToString) - 1, 1)
        End If
    End Sub

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        If Not IsNumeric(cmb_tipNalog.SelectedValue) Then
            MsgBox("Ве молиме изберете тип на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            cmb_tipNalog.Focus() : Exit Sub
        End If
        If Not IsNumeric(txt_nalogbr.Text) Then
            MsgBox("Ве молиме напишете валиден број на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_nalogbr.Focus() : Exit Sub
        End If
        Dim tip As Integer = CInt(cmb_tipNalog.SelectedValue)
        Dim br As Integer = CInt(txt_nalogbr.Text)
        If Fin_NewLook_Nov_Par.Nalog_Stavki(tip, br) = 0 Then
            MsgBox("Налог со овој тип и број не постои.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_nalogbr.Focus() : Exit Sub
        End If
        Dim Stavki As New Fin_NewLook_Stavki
        Stavki.Par_LlojForme = "Update"
        Stavki.Par_TipNalog = tip
        Stavki.Par_BrNalog = br
        Me.Hide()
        Stavki.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
