Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Asks the type, date and number of a new journal entry and opens Fin_NewLook_Stavki on it
''' ("insert"). The number proposed is the next free one of the chosen type.
''' </summary>
Partial Public Class Fin_NewLook_Nov_Par
    Inherits System.Windows.Forms.Form

    Private Sub Fin_NewLook_Nov_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        txt_Datum.Value = Today
    End Sub

    Private Sub cmb_tipNalog_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_tipNalog.SelectedIndexChanged
        If IsNumeric(cmb_tipNalog.SelectedValue) Then
            txt_nalogbr.Text = Nr_nalogut_max("fin_stav", "Fin_Stav_tip_nal_ID", "Fin_Stav_Br_nalog", 1, cmb_tipNalog.SelectedValue.ToString)
        End If
    End Sub

    ''' <summary>Number of rows that an entry of this type and number already has in fin_stav.</summary>
    Friend Shared Function Nalog_Stavki(ByVal tipNalog As Integer, ByVal brNalog As Integer) As Integer
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = @tip AND Fin_Stav_Br_nalog = @br", CONN)
            CMD.Parameters.AddWithValue("@tip", tipNalog)
            CMD.Parameters.AddWithValue("@br", brNalog)
            CONN.Open()
            Return CInt(CMD.ExecuteScalar())
        End Using
    End Function

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        If Not IsNumeric(cmb_tipNalog.SelectedValue) Then
            MsgBox("Ве молиме изберете тип на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            cmb_tipNalog.Focus() : Exit Sub
        End If
        If Not IsNumeric(txt_nalogbr.Text) OrElse Val(txt_nalogbr.Text) <= 0 Then
            MsgBox("Ве молиме напишете валиден број на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_nalogbr.Focus() : Exit Sub
        End If
        Dim tip As Integer = CInt(cmb_tipNalog.SelectedValue)
        Dim br As Integer = CInt(txt_nalogbr.Text)
        If Nalog_Stavki(tip, br) > 0 Then
            MsgBox("Налог со овој број веќе постои. Исправката е во Исправка на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_nalogbr.Focus() : Exit Sub
        End If
        Dim Stavki As New Fin_NewLook_Stavki
        Stavki.Par_LlojForme = "insert"
        Stavki.Par_TipNalog = tip
        Stavki.Par_BrNalog = br
        Stavki.Par_NalogData = txt_Datum.Value.Date
        Me.Hide()
        Stavki.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
