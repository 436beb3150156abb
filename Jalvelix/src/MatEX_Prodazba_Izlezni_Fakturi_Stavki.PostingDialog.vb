' Hands a finished invoice to a second, modal posting form. A new
' Mat_Izlezni_Fakturi_Par_PosleStavki is created, its lookup lists are filled, and header data,
' account codes and rounded amounts are copied from this form's fields and totals. DDVMK chooses
' between two layouts. The full layout keeps separate goods and service amounts for each VAT rate.
' The reduced layout hides the VAT and 18-rate controls and carries only the 5-rate and total
' figures. Par_VetUsluga also decides whether service amounts are posted as goods figures. When
' the posting form closes, it is disposed and this form closes too.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing, and it always closes this form at the end, whatever the user does in the
    ''' posting form, so it must be the last step of the invoice flow.
    ''' </summary>
    Public Sub _Fin_Posle_Stavki()
        ' A new instance is made on each call, and every value below is set before ShowDialog,
        ' since nothing further is copied once the form is open.
        Dim posleStavki As New Mat_Izlezni_Fakturi_Par_PosleStavki
        posleStavki.chkbox_clen32.Checked = chkbox_clen32.Checked
        ' The list-filling calls run ahead of the matching .Value assignments further down, so
        ' each combo has its list loaded before a value is put into it.
        posleStavki.mbush_cmb_ProdMesto()
        posleStavki.Par_OldFID = Par_OldFID
        ' The service account lists are filled here when Par_VetUsluga is 0; the no-VAT layout
        ' fills its own service list further down when it is not.
        If Par_VetUsluga = 0 Then
            posleStavki.mbush_cmb_7_0()
            posleStavki.mbush_cmb_7_5()
            posleStavki.mbush_cmb_7_10()
            posleStavki.mbush_cmb_7_18()
            posleStavki.mbush_cmb_Usluga18()
            posleStavki.mbush_cmb_Usluga5()
            posleStavki.mbush_cmb_Usluga0()
            posleStavki.mbush_cmb_Usluga10()
        Else
            posleStavki.mbush_cmb_7_0()
            posleStavki.mbush_cmb_7_5()
            posleStavki.mbush_cmb_7_10()
            posleStavki.mbush_cmb_7_18()
        End If
        posleStavki.Par_Opis = txt_Opis.Text
        posleStavki.Par_Analitika = Par_Analitic
        posleStavki.Par_ArhivBr = Par_ArhivBr
        posleStavki.mbush_cmb_Kupuvac()
        posleStavki.mbush_cmb_Analitika()
        posleStavki.Par_PlansiIznos = CDbl(VV_Plan_Iznos.Value)

        ' With subanalytics off, only the buyer account is preset. With it on, the analytic code
        ' from Par_Analitic is preset as well. The buyer account is set in both cases.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            posleStavki.cmb_Kupuvac.Value = txt_Kup_Konto.Text
        Else
            posleStavki.cmb_Analitika.Value = Par_Analitic
            posleStavki.cmb_Kupuvac.Value = txt_Kup_Konto.Text
        End If


        If DDVMK = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' The sales-place account comes from txt_PR1_konto without subanalytics and from
                ' Par_PrMest_Sub with it; the reduced layout below repeats the same rule.
                posleStavki.cmb_ProdMesto.Value = txt_PR1_konto.Text
            Else
                posleStavki.cmb_ProdMesto.Value = Par_PrMest_Sub
            End If
            posleStavki.cmb_vrsta_Dok.Value = Par_TipDok
            posleStavki.txt_brdok.Value = txt_Br_Dok.Value
            posleStavki.txt_BrFakt.Text = txt_Faktura_BR.Text
            posleStavki.cmb_data.Value = cmb_DataOD.Value
            posleStavki.txt_rokplacanje.Value = txt_Rok_dena.Value
            posleStavki.cmb_DataDo.Value = cmb_DatumDO.Value
            posleStavki.txt_IznosFaktura.Value = rumb(CDbl(VV_Vkupno.Value))
            ' With Par_VetUsluga = 0, goods and services go to separate fields. Goods bases and
            ' VAT per rate come from the VV_ totals, and service bases and VAT come from the V_Usl
            ' fields.
            If Par_VetUsluga = 0 Then
                posleStavki.txt_DDV_5.Value = rumb(CDbl(VV_DDV5.Value))
                posleStavki.txt_DDV_10.Value = rumb(CDbl(VV_DDV10.Value))
                posleStavki.txt_DDV18.Value = rumb(CDbl(VV_DDV18.Value))
                posleStavki.txt_ProdVredBezDDV0.Value = rumb(CDbl(VV_Pro0.Value))
                posleStavki.txt_ProdVredBezDDV5.Value = rumb(CDbl(VV_Pro5.Value))
                posleStavki.txt_ProdVredBezDDV10.Value = rumb(CDbl(VV_Pro10.Value))
                posleStavki.txt_ProdVredBezDDV18.Value = rumb(CDbl(VV_Pro18.Value))

                posleStavki.txt_uslugaIznos0.Value = rumb(V_Usl0BezDDV)
                posleStavki.txt_uslugaIznos5.Value = rumb(V_Usl5BezDDV)
                posleStavki.txt_uslugaIznos10.Value = rumb(V_Usl10BezDDV)
                posleStavki.txt_uslugaIznos18.Value = rumb(V_Usl18BEzDDV)
                posleStavki.txt_UslugaDDV5.Value = rumb(V_Usl5DDV)
                posleStavki.txt_UslugaDDV10.Value = rumb(V_Usl10DDV)
                posleStavki.txt_UslugaDDV18.Value = rumb(V_Usl18DDV)
                ' Handed over as text through CStr, so the posting form receives "0" rather than
                ' the number 0.
                posleStavki.Par_VetUsluga = CStr(Par_VetUsluga)
                posleStavki.Par_FIDNgaStavki = PrintFID
                posleStavki.cmb_7_0.Value = Par_Kont7_0
                posleStavki.cmb_7_5.Value = Par_Kont7_5
                posleStavki.cmb_7_10.Value = Par_Kont7_10
                posleStavki.cmb_7_18.Value = Par_Kont7_18
                posleStavki.cmb_Usluga18.Value = Par_Par_KontU_18
                posleStavki.cmb_Usluga10.Value = Par_Par_KontU_18
                posleStavki.cmb_Usluga5.Value = Par_Par_KontU_5
                posleStavki.cmb_Usluga0.Value = Par_Par_KontU_18
            Else
                ' For any non-zero Par_VetUsluga, the service bases and VAT fill the goods fields.
                ' The 5 and 18 service amount and VAT fields are set to 0 and their accounts
                ' blanked, so those amounts are not entered a second time.
                posleStavki.txt_DDV_5.Value = rumb(V_Usl5DDV)
                posleStavki.txt_DDV_10.Value = rumb(V_Usl10DDV)
                posleStavki.txt_DDV18.Value = rumb(V_Usl18DDV)
                posleStavki.txt_ProdVredBezDDV0.Value = rumb(V_Usl0BezDDV)
                posleStavki.txt_ProdVredBezDDV5.Value = rumb(V_Usl5BezDDV)
                posleStavki.txt_ProdVredBezDDV10.Value = rumb(V_Usl10BezDDV)
                posleStavki.txt_ProdVredBezDDV18.Value = rumb(V_Usl18BEzDDV)
                posleStavki.txt_uslugaIznos5.Value = 0
                posleStavki.txt_uslugaIznos18.Value = 0
                posleStavki.txt_UslugaDDV5.Value = 0
                posleStavki.txt_UslugaDDV18.Value = 0
                posleStavki.Par_VetUsluga = CStr(Par_VetUsluga)
                posleStavki.Par_FIDNgaStavki = PrintFID
                posleStavki.cmb_7_0.Value = Par_Kont7_0
                posleStavki.cmb_7_5.Value = Par_Kont7_5
                posleStavki.cmb_7_10.Value = Par_Kont7_10
                posleStavki.cmb_7_18.Value = Par_Kont7_18
                posleStavki.cmb_Usluga18.Value = ""
                posleStavki.cmb_Usluga5.Value = ""
            End If
            ' Blocks here until the posting form is closed; its dialog result is not inspected.
            posleStavki.ShowDialog()
        Else
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                posleStavki.cmb_ProdMesto.Value = txt_PR1_konto.Text
            Else
                posleStavki.cmb_ProdMesto.Value = Par_PrMest_Sub
            End If
            ' Reduced layout: VAT fields, 18-rate fields and their labels are hidden, and the
            ' goods label is renamed, leaving the 5-rate base, service amount and their accounts.
            posleStavki.txt_DDV_5.Visible = False
            posleStavki.txt_DDV18.Visible = False
            posleStavki.txt_ProdVredBezDDV18.Visible = False
            posleStavki.cmb_7_18.Visible = False
            posleStavki.UltraLabel18.Visible = False
            posleStavki.UltraLabel9.Visible = False
            posleStavki.UltraLabel10.Visible = False

            posleStavki.UltraLabel15.Visible = False
            posleStavki.UltraLabel16.Visible = False

            posleStavki.UltraLabel11.Text = "Продажна вредност "
            posleStavki.UltraLabel17.Visible = False

            posleStavki.UltraLabel23.Visible = False
            posleStavki.txt_UslugaDDV5.Visible = False
            posleStavki.UltraLabel27.Visible = False
            posleStavki.cmb_Usluga18.Visible = False
            posleStavki.txt_UslugaDDV18.Visible = False
            posleStavki.UltraLabel19.Visible = False
            posleStavki.UltraLabel20.Visible = False
            posleStavki.UltraLabel26.Visible = False
            posleStavki.UltraLabel28.Visible = False
            posleStavki.txt_uslugaIznos18.Visible = False

            posleStavki.cmb_vrsta_Dok.Value = Par_TipDok
            posleStavki.txt_brdok.Value = txt_Br_Dok.Value
            posleStavki.txt_BrFakt.Text = txt_Faktura_BR.Text
            posleStavki.cmb_data.Value = cmb_DataOD.Value
            posleStavki.txt_rokplacanje.Value = txt_Rok_dena.Value
            posleStavki.cmb_DataDo.Value = cmb_DatumDO.Value
            posleStavki.txt_IznosFaktura.Value = rumb(CDbl(VV_Vkupno.Value))

            ' Par_VetUsluga = 1 puts the whole invoice total into the 5-rate base. For example, a
            ' VV_Vkupno of 1180 appears as rumb(1180) instead of the VV_Pro5 figure. Any other
            ' value uses VV_Pro5.
            If Par_VetUsluga = 1 Then
                posleStavki.txt_ProdVredBezDDV5.Value = rumb(CDbl(VV_Vkupno.Value))
            Else
                posleStavki.txt_ProdVredBezDDV5.Value = rumb(CDbl(VV_Pro5.Value))
            End If

            posleStavki.txt_uslugaIznos5.Value = rumb(CDbl(VV_UslVkupno.Value))
            posleStavki.Par_VetUsluga = CStr(Par_VetUsluga)
            posleStavki.Par_FIDNgaStavki = PrintFID
            posleStavki.cmb_7_5.Value = Par_Kont7_5
            ' With 0, this list was already filled at the start, so in every case it is loaded
            ' exactly once before its account is assigned.
            If Par_VetUsluga <> 0 Then posleStavki.mbush_cmb_Usluga5()
            posleStavki.cmb_Usluga5.Value = Par_Par_KontU_5
            posleStavki.ShowDialog()
        End If
        ' ShowDialog does not dispose the form when it closes, so it is disposed explicitly here.
        posleStavki.Dispose()
        ' The wait cursor is cleared and this form is closed no matter how the posting form was
        ' left.
        Me.UseWaitCursor = False
        Me.Close()
    End Sub
End Class
