' Collects a period, account text and entry type, then hands them to MatEX_Prodazba_Print: it sets
' that form's properties, calls Print_GlavnaKniga and only after that shows it modally.
Option Compare Text

''' <summary>
''' Asks the period, account prefix and entry type of the general ledger and prints it through
''' MatEX_Prodazba_Print.Print_GlavnaKniga (rpt_Fin_Glavna_Kniga_Print).
''' </summary>
Partial Public Class Fin_Glavna_Kniga
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Glavna_Kniga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data_prej.Value = New Date(Today.Year, 1, 1)
        data_deri.Value = Today
    End Sub

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        ' Only the dates are compared, so a start and end on the same day always pass, whatever
        ' times the pickers hold.
        If data_prej.Value.Date > data_deri.Value.Date Then
            MsgBox("Почетниот датум е поголем од крајниот датум.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            data_prej.Focus() : Exit Sub
        End If
        Dim Print As New MatEX_Prodazba_Print
        Print.par_DatumOD = data_prej.Value.Date
        Print.par_DatumDO = data_deri.Value.Date
        ' Account and entry type are passed exactly as typed, with no checks.
        Print.par_Konto = t_konto.Text
        Print.par_TipNalog = t_tipNalog.Text
        Print.Print_GlavnaKniga()
        Print.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
