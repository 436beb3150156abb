' Recalculates the price, amount and VAT cells of one row in the DG grid after one value in it is
' edited, and sums all rows into the total editors. Each Matematika_DDVMK_ method starts from a
' different input column: 10 is the gross unit price, 11 the net line amount and 12 the gross line
' amount. It derives the other values from that input, quantity (column 4) and the VAT rate
' (column 15). It writes columns 4 to 13 back and zeroes the discount cells. The three methods
' share the class-level M_ variables as scratch storage, so each call overwrites what the previous
' call left there.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four editors only display results. mat_Shumat_Gjithsej fills them with the sums of
    ''' grid columns 12 and 8, and with the sums of columns 11 and 13 for rows flagged in column 14.
    ''' </summary>
    Friend WithEvents VV_UslVkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Rabat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_UslDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor

    ''' <summary>
    ''' Takes column 10 as the gross unit price and strips VAT from it, so that every other price
    ''' and amount cell agrees with that price. Any exception ends the method silently, and cells
    ''' already written keep their new values.
    ''' </summary>
    Public Sub Matematika_DDVMK_10(ByVal Row As Integer)
        Try
            M_ProdCena_soDDV = DG.Item(10, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = 0
            M_DDVStapka = DG.Item(15, Row).Value
            M_Rabat_den = 0
            ' Removes VAT by dividing by 1 plus the rate as a fraction. For example, 118 at a rate
            ' of 18 gives 118 / 1.18 = 100.
            M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
            M_cena_bezDDV = M_ProdCena_bezDDV
            M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            ' VAT is taken as gross amount minus net amount, not as rate times net, so the three
            ' amount cells always add up exactly.
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den
            DG.Item(9, Row).Value = M_ProdCena_bezDDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            Dim M_ProdCena_sedifN As Double = DG.Item(17, Row).Value
            If (M_ProdCena_bezDDV < M_ProdCena_sedifN) Then
                ' The colour goes on the row passed as Row. Column 17 is only
                ' compared with the net selling price.
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Takes column 11 as the net line amount. The unit price is that amount divided by quantity,
    ''' and the gross values are built up from it.
    ''' </summary>
    Public Sub Matematika_DDVMK_11(ByVal Row As Integer)
        Try
            M_Iznos_bezDDV = DG.Item(11, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = 0
            M_DDVStapka = DG.Item(15, Row).Value
            M_Rabat_den = 0
            ' For example, a net amount of 250 for quantity 5 gives a net unit price of 50. At a
            ' rate of 18 the gross unit price is 59 and the gross amount is 295.
            M_cena_bezDDV = M_Iznos_bezDDV / M_kolicina
            M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den
            DG.Item(9, Row).Value = M_ProdCena_bezDDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            Dim M_ProdCena_sedifN As Double = DG.Item(17, Row).Value
            If (M_ProdCena_bezDDV < M_ProdCena_sedifN) Then
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes column 12 as the gross line amount. It splits the amount by quantity first and then
    ''' removes VAT from the unit price.
    ''' </summary>
    Public Sub Matematika_DDVMK_12(ByVal Row As Integer)
        Try
            M_Iznos_soDDV = DG.Item(12, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = 0
            M_DDVStapka = DG.Item(15, Row).Value
            M_Rabat_den = 0
            M_cena_soDDV = M_Iznos_soDDV / M_kolicina
            ' For example, a gross amount of 236 for quantity 2 gives 118 gross and 100 net per
            ' unit. That makes the net amount 200 and the VAT 36.
            M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den
            DG.Item(9, Row).Value = M_ProdCena_bezDDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV
            Dim M_ProdCena_sedifN As Double = DG.Item(17, Row).Value
            If (M_ProdCena_bezDDV < M_ProdCena_sedifN) Then
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Walks every grid row, adding up the gross amounts and the discount amounts. It also sums net
    ''' amount and VAT separately for rows whose column 14 equals 1.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Try
            Dim VkupnoDR As Double = 0
            Dim VkupnoKasa As Double = 0
            Dim VkupnoC As Double = 0
            Dim M_VkupnoRab As Double = 0
            Dim VkupnoDDV As Double = 0
            Dim Vkupno As Double = 0
            Dim VkupnoUslDR As Double = 0
            Dim VkupnoDanoci As Double = 0
            Dim H As Integer

            If DG.Rows.Count > 0 Then
                For H = 0 To DG.Rows.Count - 1
                    VkupnoDR = VkupnoDR + DG.Item(12, H).Value
                    M_VkupnoRab = M_VkupnoRab + DG.Item(8, H).Value
                    ' An empty cell in column 14 counts as 0, so such a row is left out of the
                    ' flagged sums.
                    If NotNull(DG.Item(14, H).Value, 0) = 1 Then
                        VkupnoUslDR = VkupnoUslDR + DG.Item(11, H).Value
                        VkupnoDanoci = VkupnoDanoci + DG.Item(13, H).Value
                    End If
                Next H
            End If
            ' Only the grand total passes through rumb; the other three totals are shown
            ' unrounded.
            VV_Vkupno.Value = rumb(VkupnoDR)
            VV_Rabat.Value = M_VkupnoRab
            VV_UslVkupno.Value = VkupnoUslDR
            VV_UslDDV.Value = VkupnoDanoci
        Catch ex As Exception
            ' Unlike the row methods, this method shows any error to the user instead of ignoring
            ' it.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    ''' <summary>
    ''' Builds an identifier from the current local time as fourteen digits in the form
    ''' yyyyMMddHHmmss. Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim KFID As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        KFID = KFID.Replace("-", "")
        KFID = KFID.Replace(" ", "")
        KFID = KFID.Replace(":", "")
        Return KFID
    End Function

End Class
