' When chk_Dobavuvac_NeeDDV becomes checked, zeroes the rate fields and txt_kontrola and copies
' txt_IznosFaktura into txt_Nab_VredBezDDV.
Partial Public Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    Private Sub chk_Dobavuvac_NeeDDV_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles chk_Dobavuvac_NeeDDV.CheckStateChanged
        ' Unchecking does nothing, so the zeroed fields stay zero.
        If chk_Dobavuvac_NeeDDV.Checked = True Then
            txt_Osn_5.Value = 0
            txt_Osn_10.Value = 0
            txt_Osn_18.Value = 0

            txt_Pren_DDV_5.Value = 0
            txt_Pren_DDV_10.Value = 0
            txt_Pren_DDV18.Value = 0

            ' The whole invoice amount carries over unchanged, so 1180 in txt_IznosFaktura gives
            ' 1180 here.
            txt_Nab_VredBezDDV.Value = txt_IznosFaktura.Value
            txt_kontrola.Value = 0
        End If
    End Sub
End Class
