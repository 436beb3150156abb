Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' One analytic account (konplan_anal): "Edit" loads Par_Konto for change, any other kind opens
''' empty for a new account. Fin_NewLook_Stavki reads the account back after the window closes.
''' </summary>
Partial Public Class Fin_NewLook_Konto_new
    Inherits System.Windows.Forms.Form

    Public Property Par_Konto As String
    Public Property Par_Llojforme As String

    Private Sub Fin_NewLook_Konto_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_konto.Text = If(Par_Konto, "")
        If Par_Llojforme = "Edit" Then
            txt_konto.ReadOnly = True
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter("SELECT Anal_Emri, Anal_Sub FROM konplan_anal WHERE Anal_konto = @konto", CONN)
                DA.SelectCommand.Parameters.AddWithValue("@konto", txt_konto.Text)
                Dim DT As New DataTable
                DA.Fill(DT)
                If DT.Rows.Count > 0 Then
                    txt_emri.Text = DT.Rows(0).Item(0).ToString
                    chk_sub.Checked = (Val(DT.Rows(0).Item(1).ToString) = 1)
                End If
            End Using
        End If
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If Not IsNumeric(txt_konto.Text) Then
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_konto.Focus() : Exit Sub
        End If
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim CMD As New MySqlCommand("INSERT INTO konplan_anal (Anal_konto, Anal_Emri, Anal_Sub, Anal_Delete) VALUES (@konto, @emri, @sub, 0) " &
                                            "ON DUPLICATE KEY UPDATE Anal_Emri = @emri, Anal_Sub = @sub", CONN)
                CMD.Parameters.AddWithValue("@konto", txt_konto.Text)
                CMD.Parameters.AddWithValue("@emri", txt_emri.Text)
                CMD.Parameters.AddWithValue("@sub", If(chk_sub.Checked, 1, 0))
                CONN.Open()
                CMD.ExecuteNonQuery()
            End Using
            Me.Close()
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
