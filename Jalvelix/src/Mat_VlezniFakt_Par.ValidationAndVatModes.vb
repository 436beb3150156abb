Option Compare Text

''' <summary>
''' Members of the incoming-invoice header: the field
''' check before the items open, the set-up for a firm outside VAT and for a return, the 10% gross
''' entry and the supplier-outside-VAT switch.
''' </summary>
Partial Public Class Mat_VlezniFakt_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops at the first empty field, in the order sales point, document type, supplier, invoice
    ''' number, document number, and marks it; the fields checked before it turn white again.
    ''' </summary>
    Public Function kontrollo() As Boolean
        If cmb_ProdMesto1.Value = Nothing Then
            cmb_ProdMesto1.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_ProdMesto1.Appearance.BackColor = Color.White
        End If

        If cmb_vrsta_Dok.Value = Nothing Then
            cmb_vrsta_Dok.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_vrsta_Dok.Appearance.BackColor = Color.White
        End If

        If cmb_Dobavuvac.Value = Nothing Then
            cmb_Dobavuvac.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_Dobavuvac.Appearance.BackColor = Color.White
        End If

        If txt_fakturabr.Text = Nothing Then
            txt_fakturabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_fakturabr.Appearance.BackColor = Color.White
        End If

        If IsNumeric(t_Brdok.Text) = False Then
            t_Brdok.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_Brdok.Appearance.BackColor = Color.White
        End If

        Return True
    End Function

    ''' <summary>
    ''' A firm outside VAT (Firma_EdbMK 0) claims no input VAT: the VAT fields are locked and left
    ''' out of the tab order, as Mat_Vlezni_Priemnici_Par does for its own.
    ''' </summary>
    Sub _Krijo_NODDV()
        If My.Settings.Firma_EdbMK <> 0 Then Exit Sub
        txt_Pren_DDV_5.ReadOnly = True : txt_Pren_DDV_5.TabStop = False
        txt_Pren_DDV_10.ReadOnly = True : txt_Pren_DDV_10.TabStop = False
        txt_Pren_DDV_18.ReadOnly = True : txt_Pren_DDV_18.TabStop = False
    End Sub

    ''' <summary>
    ''' A return to the supplier (663201) goes back at purchase price through
    ''' MatEX_Povratnica_PLT_Stavki: the document type stays fixed and the margin table of a
    ''' calculation is not shown.
    ''' </summary>
    Sub _Krijoj_Storno()
        cmb_vrsta_Dok.ReadOnly = True
        Grp_Marza1.Visible = False
    End Sub

    ''' <summary>
    ''' The 10% gross entered by hand, as M_0_4_Leave does for 0%: with the checkbox cleared the
    ''' gross is split into selling price and VAT (none at a 660 sales point) and the margin is the
    ''' price less the purchase value; with it checked every rate is split from its gross.
    ''' </summary>
    Private Sub M_10_4_Leave(sender As Object, e As EventArgs) Handles M_10_4.Leave
        If (chk_Dobavuvac_NeeDDV.Checked = False) Then
            If M_10_4.Value > 0 And txt_nab_10_1.Value > 0 Then
                If _TIP_PRMESTO = "660" Then
                    M_10_3.Value = 0
                    M_10_2.Value = M_10_4.Value
                Else
                    M_10_2.Value = rumb(M_10_4.Value / 1.1)
                    M_10_3.Value = M_10_4.Value - M_10_2.Value
                End If
                M_10_1.Value = M_10_2.Value - txt_nab_10_1.Value
            Else
                M_10_1.Value = 0
                M_10_2.Value = 0
                M_10_3.Value = 0
                M_10_4.Value = 0
            End If

            ' MARGINA 10%
            If (M_10_1.Value < 0) Then
                M_10_1.Appearance.BackColor = Color.LightSalmon
                M_10_2.Appearance.BackColor = Color.LightSalmon
                M_10_3.Appearance.BackColor = Color.LightSalmon
                M_10_4.Appearance.BackColor = Color.LightSalmon
            ElseIf M_10_1.Value > 0 Then
                M_10_1.Appearance.BackColor = Color.LightGreen
                M_10_2.Appearance.BackColor = Color.LightGreen
                M_10_3.Appearance.BackColor = Color.LightGreen
                M_10_4.Appearance.BackColor = Color.LightGreen
            End If

            _Shumat_Gjithsejt()
        Else
            _kalkulo_dob_pa_ddv()
        End If
    End Sub

    ''' <summary>
    ''' Switching the supplier outside VAT on splits the entered grosses (_kalkulo_dob_pa_ddv);
    ''' switching it off prices again from purchase value and margin (_Kalkulo_Marza_Posto).
    ''' </summary>
    Private Sub chk_Dobavuvac_NeeDDV_CheckStateChanged(sender As Object, e As EventArgs) Handles chk_Dobavuvac_NeeDDV.CheckStateChanged
        If chk_Dobavuvac_NeeDDV.Checked = True Then
            _kalkulo_dob_pa_ddv()
        Else
            _Kalkulo_Marza_Posto()
        End If
    End Sub

End Class
