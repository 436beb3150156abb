' Collects rows from the DG grid into the shared Art_Kon_Select table and opens the label or
' barcode forms with it, and previews a single-item label. The private fields carry one row's
' label data from UltraButton2_Click to Print_Label_PrintPage. Kthe_Vleren_Furnizuse sums
' DG_TatimeIN amounts for one tax rate. Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are read when the preview raises PrintPage, so UltraButton2_Click sets them
    ''' before showing the dialog.
    ''' </summary>
    Private _Shifra
    Private _EmriFirme
    Private _Emri_Artikli
    Private _Emri_Modeli
    Private _Cmimi As Double

    ''' <summary>
    ''' Adds column 2 (Osn_Shit 2) or column 1 (Osn_Shit 1) of every DG_TatimeIN row whose column 0
    ''' equals TVSH; any other Osn_Shit returns 0. For example, rows (18, 100, 118) and (18, 50, 59)
    ''' with TVSH 18 and Osn_Shit 2 give 177.
    ''' </summary>
    Function Kthe_Vleren_Furnizuse(ByVal TVSH As Double, ByVal Osn_Shit As Byte) As Double
        Kthe_Vleren_Furnizuse = 0
        If Osn_Shit = 2 Then 'Me Tvsh
            For k = 0 To DG_TatimeIN.RowCount - 1
                If TVSH = DG_TatimeIN.Item(0, k).Value Then
                    Kthe_Vleren_Furnizuse += DG_TatimeIN.Item(2, k).Value
                End If
            Next
        End If
        If Osn_Shit = 1 Then 'Pa Tvsh
            For k = 0 To DG_TatimeIN.RowCount - 1
                If TVSH = DG_TatimeIN.Item(0, k).Value Then
                    Kthe_Vleren_Furnizuse += DG_TatimeIN.Item(1, k).Value
                End If
            Next
        End If

    End Function

    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton2.Click
        ' Nothing happens unless column 0 of the current row is numeric.
        If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
            ' Any existing barkodi.png in the startup folder is removed before krijo_Barcode runs
            ' with the column 27 value.
            If System.IO.File.Exists(AppStartup & "\barkodi.png") Then
                System.IO.File.Delete(AppStartup & "\barkodi.png")
            End If
            krijo_Barcode(DG.Item(27, DG.CurrentRow.Index).Value)
            _EmriFirme = My.Settings.Firma_Emri
            _Emri_Artikli = DG.Item(2, DG.CurrentRow.Index).Value
            _Shifra = DG.Item(27, DG.CurrentRow.Index).Value
            _Cmimi = DG.Item(19, DG.CurrentRow.Index).Value
            Print_Label.PrinterSettings.PrinterName = My.Settings.Prg_Print_Label_Printer
            PrintPreviewDialog1.Document = Print_Label
            ' Showing the preview raises PrintPage, which reads the fields set above.
            PrintPreviewDialog1.ShowDialog()
        End If

    End Sub

    Private Sub Print_Label_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_Label.PrintPage
        Call _Print_Label_Print(_Shifra, _EmriFirme, _Emri_Artikli, _Emri_Modeli, _Cmimi, e)

    End Sub

    Private Sub UltraButton3_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton3.Click
        ' Art_Kon_Select is cleared so the opened form sees only the rows added here.
        Art_Kon_Select = Kthe_Art_Tabelen()
        If Art_Kon_Select.Rows.Count > 0 Then
            Art_Kon_Select.Rows.Clear()
        End If
        For n As Integer = 0 To DG.Rows.Count - 1
            ' Only rows whose column 4 is numeric and above zero are copied. A value of 3 is kept,
            ' while 0 or blank is skipped.
            If IsNumeric(DG.Item(4, n).Value) Then
                If DG.Item(4, n).Value > 0 Then
                    Dim dRow As DataRow = Art_Kon_Select.NewRow
                    ' This runs before _Art_Emri and _Art_Model are read for the row.
                    Call _Kthe_Art_Emri(DG.Item(1, n).Value)
                    dRow(0) = DG.Item(27, n).Value 'Barkodi
                    dRow(1) = DG.Item(1, n).Value 'Kodi Artikull
                    dRow(2) = _Art_Emri
                    dRow(3) = DG.Item(4, n).Value 'Sasia
                    dRow(4) = DG.Item(19, n).Value 'Cmimi shitjes
                    dRow(5) = _Art_Model
                    Art_Kon_Select.Rows.Add(dRow)
                End If
            End If
        Next
        Dim F As New Mat_Kat_Vaga
        F.Par_llojForme = "plt"
        F.ShowDialog()
    End Sub


    Private Sub UltraButton4_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton4.Click
        Art_Kon_Select = Kthe_Art_Tabelen()
        If Art_Kon_Select.Rows.Count > 0 Then
            Art_Kon_Select.Rows.Clear()
        End If
        ' Only the current row is copied, without the numeric check that UltraButton3 applies.
        Dim n = DG.CurrentRow.Index

        Dim dRow As DataRow = Art_Kon_Select.NewRow
        Call _Kthe_Art_Emri(DG.Item(1, n).Value)
        dRow(0) = DG.Item(27, n).Value 'Barkodi
        dRow(1) = DG.Item(1, n).Value 'Kodi Artikull
        dRow(2) = _Art_Emri
        dRow(3) = DG.Item(4, n).Value 'Sasia
        dRow(4) = DG.Item(19, n).Value 'Cmimi shitjes
        dRow(5) = _Art_Model
        Art_Kon_Select.Rows.Add(dRow)
        Dim F As New Mat_Kat_Art_Barcode
        F.Par_llojforme = "KEB"
        F.ShowDialog()
    End Sub

End Class
