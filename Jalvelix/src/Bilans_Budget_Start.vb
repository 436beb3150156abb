Option Compare Text

''' <summary>
''' Start of the annual accounts of a budget user (Firma_Tip "B"): asks the period, builds the
''' closing sheet of it (FIN_krijo_zaklucen_list into zaklucen_list) and opens the budget
''' statements (Bilans_Budget_Folmurari), which read their sums from that sheet.
''' </summary>
Partial Public Class Bilans_Budget_Start
    Inherits System.Windows.Forms.Form

    Private Sub Bilans_Budget_Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim godina As Integer = If(IsNumeric(My.Settings.Prg_Rabotna_Godina), CInt(My.Settings.Prg_Rabotna_Godina), Today.Year)
        data_prej.Value = New Date(godina, 1, 1)
        data_deri.Value = New Date(godina, 12, 31)
    End Sub

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        If data_prej.Value.Date > data_deri.Value.Date Then
            MsgBox("Почетниот датум е поголем од крајниот датум.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            data_prej.Focus() : Exit Sub
        End If
        globDataPrej = data_prej.Value.Date
        globDataDeri = data_deri.Value.Date
        FIN_krijo_zaklucen_list()
        Dim Formulari As New Bilans_Budget_Folmurari
        Me.Hide()
        Formulari.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
