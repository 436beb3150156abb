Option Compare Text

''' <summary>
''' Registers the daily turnover that a journal-entry line posts to cash, bank or goods (100, 102,
''' 660, 663) as a daily-turnover row of the trade book (mat_knig_etu), through
''' PRG_Incizo_Mat_Knig_ETU as the sales documents write theirs. Date and amount come from the line.
''' </summary>
Partial Public Class Fin_DnevenPromet_Register
    Inherits System.Windows.Forms.Form

    Public Property Par_Datum As Date
    Public Property Par_Iznos As Double

    Private Sub Fin_DnevenPromet_Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Datum.Value = If(Par_Datum = Date.MinValue, Today, Par_Datum)
        txt_iznos.Value = CDec(Par_Iznos)
        txt_opis.Text = "Дневен промет " & Format(txt_Datum.Value, "dd.MM.yyyy")
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If Trim(txt_prodmesto.Text) = "" Then
            MsgBox("Ве молиме внесете продажно место.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            txt_prodmesto.Focus() : Exit Sub
        End If
        Dim Datum As Date = txt_Datum.Value.Date
        PRG_Incizo_Mat_Knig_ETU(txt_prodmesto.Text, Datum, "DP", ETU_Br_na_Etu(txt_prodmesto.Text, 0), txt_opis.Text, Datum,
                                0, 0, CDbl(txt_iznos.Value), "", 0, 0, 0, "DP" & Format(Now, "yyyyMMddHHmmssfff"), 0)
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
