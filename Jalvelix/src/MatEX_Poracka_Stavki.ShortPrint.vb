' Checks the order entry, runs the F9 step and, if it reports no error, opens MatEX_Prodazba_Print
' modally in its short order layout, then closes this form. Option Compare Text makes string
' comparisons, such as the language checks, ignore case.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

    Public Sub _Print_Kratko()
        If Kontrollo() = False Then
            ' Any language code other than mk, sq or tr falls through to the Macedonian message.
            If _gjuha() = "mk" = True Then
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" = True Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" = True Then
                MsgBox("Bilgileri kontrol edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            ' If this step sets snimanje_Greska, nothing is printed and the form stays open.
            Incizo_BTN_F9()
            If snimanje_Greska Then Exit Sub

            Dim _frmPrint As New MatEX_Prodazba_Print

            _frmPrint.Par_llojPrint = "PorackaKratko"
            _frmPrint.Par_LlojDokumenti = Par_TipDok
            _frmPrint.Par_PrintCeniIsp = 0
            _frmPrint.Par_Deviza = 0
            _frmPrint.Par_FID = PrintFID
            _frmPrint.Par_Pr1 = txt_PR1_konto.Text
            _frmPrint.Par_Datum = CDate(cmb_Data.Value)
            _frmPrint.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            _frmPrint.Dispose()

            Me.Close()

        End If
    End Sub
End Class
