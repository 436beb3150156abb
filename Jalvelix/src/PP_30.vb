' This form works the same way as the other order forms, with two extra fields. Load fills the
' payer's name, account, bank and tax number through Nalozi_Vrednost, each with the matching
' company setting as the third argument, and it fills the payee combo from the first column of
' Primaci's table. Selecting a listed payee copies that row's account and bank; a typed name
' leaves them unchanged. The print button requires a payee and an amount above zero, then sends
' the fields at fixed points to Pecati_Nalog with the title ПП 30.
Option Compare Text

''' <summary>
''' ПП 30: the payment order of public revenues (taxes, contributions), with the payer's tax number and the revenue code. The payer comes from F_Upis, the payee from the list
''' of D_Upis (or is typed), and Печати prints the order onto the bank's form.
''' </summary>
Partial Public Class PP_30
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Kept so the combo's SelectedIndex can index its rows: the combo items were added from this
    ''' table in row order.
    ''' </summary>
    Dim DT_Primaci As DataTable

    Private Sub PP_30_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_nalogodavac.Text = Nalozi_Vrednost("Nalogodavac", "Emri", My.Settings.Firma_Emri)
        t_smetka_nal.Text = Nalozi_Vrednost("Nalogodavac", "Smetka", My.Settings.Firma_Ziro1)
        t_banka_nal.Text = Nalozi_Vrednost("Nalogodavac", "Banka", My.Settings.Firma_Depo1)
        ' The tax number is filled only on this form; it is printed on the bottom line.
        t_edb.Text = Nalozi_Vrednost("Nalogodavac", "EDB", My.Settings.Firma_EDB)
        DT_Primaci = Primaci()
        For Each R As DataRow In DT_Primaci.Rows
            cmb_primac.Items.Add(R(0).ToString)
        Next
        txt_Datum.Value = Today
    End Sub

    Private Sub cmb_primac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_primac.SelectedIndexChanged
        If cmb_primac.SelectedIndex < 0 Then Exit Sub
        ' The account comes from column 1 and the bank from column 2 of that row.
        t_smetka_pri.Text = DT_Primaci.Rows(cmb_primac.SelectedIndex)(1).ToString
        t_banka_pri.Text = DT_Primaci.Rows(cmb_primac.SelectedIndex)(2).ToString
    End Sub

    Private Sub btn_Pecati_Click(sender As Object, e As EventArgs) Handles btn_Pecati.Click
        If Trim(cmb_primac.Text) = "" Then
            MsgBox("Ве молиме внесете примач.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            cmb_primac.Focus() : Exit Sub
        End If
        ' An amount of zero or less stops printing and puts focus on the amount.
        If t_iznos.Value <= 0 Then
            MsgBox("Ве молиме внесете износ.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_iznos.Focus() : Exit Sub
        End If
        ' Print positions are the same as on the ПП 10 form, plus one extra line at y 100.
        Dim polinja As New List(Of KeyValuePair(Of PointF, String))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 20), t_nalogodavac.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 30), t_smetka_nal.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 40), t_banka_nal.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 55), cmb_primac.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 65), t_smetka_pri.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 75), t_banka_pri.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(20, 90), t_cel.Text))
        ' Printed with thousands separators and two decimals, for example 1,234.50.
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(135, 55), Format(t_iznos.Value, "#,##0.00")))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(135, 65), t_sifra.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(135, 75), t_povik.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(135, 90), My.Settings.Firma_Mesto & " " & Format(txt_Datum.Value, "dd.MM.yyyy")))
        ' The tax number starts at x 135 and the revenue code at x 150, on the same line.
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(135, 100), t_edb.Text))
        polinja.Add(New KeyValuePair(Of PointF, String)(New PointF(150, 100), t_prihodna.Text))
        Pecati_Nalog("ПП 30", polinja)
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
