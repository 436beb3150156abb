' Collects the header of an invoice (document type, buyer, sales point, dates, payment term,
' description, accounts and flags) and passes it to a MatEX_Prodazba_Izlezni_Fakturi_Stavki form
' where the items are entered. Clicking btn_stavki first runs kontrollo_Stavki_st. It then picks
' that form's mode from Par_llojforme and the selected document type, copies the header into the
' form's Par_ properties, shows it modally and closes this form once it returns. The checks colour
' the first failing control LightSalmon and reset passing ones to White. Option Compare Text makes
' string comparisons here, such as the mode names, case-insensitive.
Option Compare Text

Imports Telerik.WinControls
Imports Infragistics.Win.UltraWinEditors

Partial Public Class Mat_Izlezni_Fakturi_Par

    Inherits System.Windows.Forms.Form

#Region " Naracki Kupec "

    ''' <summary>
    ''' Only the light kontrollo_Stavki_st check runs here, not kontrollo_Stavki, so amount and
    ''' account consistency is not enforced before the items form opens. Each branch below sets its
    ''' own copy of the parameters, so a new field must be added to every branch that needs it.
    ''' </summary>
    Private Sub btn_stavki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stavki.Click

        ' Focus always goes to the sales point combo, whichever field failed; the failed field is
        ' the one the check turned LightSalmon.
        If kontrollo_Stavki_st() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            cmb_ProdMesto.Focus()
            Exit Sub
        End If

        ' A Par_llojforme value other than insert, update or updateISPRATNICA matches no branch,
        ' so the click does nothing and this form stays open.
        If Par_llojforme = "insert" Then

            'IsnsertNOMAT

            If cmb_vrsta_Dok.Value = "663551" Then
                'Insert Faktura NOMAT
                Dim FormaGo As New MatEX_Prodazba_Izlezni_Fakturi_Stavki

                ' Document type 663551 gets its own mode. The parameters passed are the same as in
                ' the general insert branch below.
                FormaGo.Par_llojForme = "InsertFakturaNOMAT"
                FormaGo.Par_TipDok = cmb_vrsta_Dok.Value
                FormaGo.Par_OldFID = Par_OldFID
                FormaGo.Par_BrDok = txt_brdok.Value
                FormaGo.Par_FakturaBr = txt_BrFakt.Text

                ' Checkbox states travel as 1 or 0 rather than as Boolean; the same mapping is
                ' used for Par_VetUsluga and Par_MultiOE.
                If chkbox_clen32.Checked = True Then
                    FormaGo.Par_Clen32 = 1
                Else
                    FormaGo.Par_Clen32 = 0
                End If

                FormaGo.Par_ProdaznoMesto = cmb_ProdMesto.Value
                FormaGo.Par_Kupuvac = cmb_Kupuvac.Value
                FormaGo.Par_DatumOD = cmb_data.Value
                FormaGo.Par_RokDena = txt_rokplacanje.Value
                FormaGo.Par_DatumDO = cmb_DataDo.Value
                FormaGo.Par_Opis = txt_Opis.Text
                FormaGo.Par_Analitic = cmb_analitika.Value
                FormaGo.Par_Kont7_5 = cmb_7_5.Value
                FormaGo.Par_Kont7_10 = cmb_7_10.Value
                FormaGo.Par_Kont7_18 = cmb_7_18.Value
                FormaGo.Par_Kont7_0 = cmb_7_0.Value
                FormaGo.Par_Par_KontU_18 = cmb_Usluga18.Value
                FormaGo.Par_Par_KontU_5 = cmb_Usluga5.Value

                If chk_Usluga.Checked = True Then
                    FormaGo.Par_VetUsluga = 1
                Else
                    FormaGo.Par_VetUsluga = 0
                End If

                ' Exchange rate and currency come from application settings, not from controls on
                ' this form, so every branch passes the same configured values.
                FormaGo.Par_kurs = My.Settings.Prg_Dev_Kurs
                FormaGo.Par_Valuta = My.Settings.Prg_Dev_Valuta

                If chk_multiOE.Checked = True Then
                    FormaGo.Par_MultiOE = 1
                Else
                    FormaGo.Par_MultiOE = 0
                End If

                ' With the subanalytic setting at 0 the items form receives an empty sales point
                ' subanalytic. Otherwise it receives the selected sales point, which
                ' kontrollo_Stavki would also require to have a numeric analytic account.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    FormaGo.Par_PrMest_Sub = "" ' prodazno mesto SUBANALITIKA
                Else
                    FormaGo.Par_PrMest_Sub = cmb_ProdMesto.Value ' prodazno mesto SUBANALITIKA
                End If

                ' ShowDialog blocks until the items form closes, and this form then closes
                ' whatever the outcome. It is never redisplayed to correct the header.
                FormaGo.ShowDialog()
                Me.Close()
            Else

                Dim FormaGo As New MatEX_Prodazba_Izlezni_Fakturi_Stavki
                ' Document type 663552 opens the items form in InsertStorno mode; every other type
                ' uses plain insert.
                If cmb_vrsta_Dok.Value = "663552" Then
                    FormaGo.Par_llojForme = "InsertStorno"

                Else
                    FormaGo.Par_llojForme = "insert"
                End If


                FormaGo.Par_TipDok = cmb_vrsta_Dok.Value

                FormaGo.Par_OldFID = Par_OldFID

                FormaGo.Par_BrDok = txt_brdok.Value
                FormaGo.Par_FakturaBr = txt_BrFakt.Text

                If chkbox_clen32.Checked = True Then
                    FormaGo.Par_Clen32 = 1
                Else
                    FormaGo.Par_Clen32 = 0
                End If

                FormaGo.Par_ProdaznoMesto = cmb_ProdMesto.Value
                FormaGo.Par_Kupuvac = cmb_Kupuvac.Value
                FormaGo.Par_DatumOD = cmb_data.Value
                FormaGo.Par_RokDena = txt_rokplacanje.Value
                FormaGo.Par_DatumDO = cmb_DataDo.Value
                FormaGo.Par_Opis = txt_Opis.Text
                FormaGo.Par_Analitic = cmb_analitika.Value
                FormaGo.Par_Kont7_5 = cmb_7_5.Value
                FormaGo.Par_Kont7_18 = cmb_7_18.Value
                FormaGo.Par_Kont7_10 = cmb_7_10.Value
                FormaGo.Par_Kont7_0 = cmb_7_0.Value
                FormaGo.Par_Par_KontU_18 = cmb_Usluga18.Value
                FormaGo.Par_Par_KontU_5 = cmb_Usluga5.Value

                If chk_Usluga.Checked = True Then
                    FormaGo.Par_VetUsluga = 1
                Else
                    FormaGo.Par_VetUsluga = 0
                End If


                FormaGo.Par_kurs = My.Settings.Prg_Dev_Kurs
                FormaGo.Par_Valuta = My.Settings.Prg_Dev_Valuta

                If chk_multiOE.Checked = True Then
                    FormaGo.Par_MultiOE = 1
                Else
                    FormaGo.Par_MultiOE = 0
                End If

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    FormaGo.Par_PrMest_Sub = "" ' prodazno mesto SUBANALITIKA
                Else
                    FormaGo.Par_PrMest_Sub = cmb_ProdMesto.Value
                End If

                FormaGo.ShowDialog()
                Me.Close()
            End If

        ElseIf Par_llojforme = "update" Then

            ' Update mirrors the insert split: 663552 maps to StornoUpdate, everything else to
            ' update.
            Dim FormaGo As New MatEX_Prodazba_Izlezni_Fakturi_Stavki
            If cmb_vrsta_Dok.Value = "663552" Then
                FormaGo.Par_llojForme = "StornoUpdate"
            Else
                FormaGo.Par_llojForme = "update"
            End If

            FormaGo.Par_TipDok = cmb_vrsta_Dok.Value
            FormaGo.Par_OldFID = Par_OldFID

            FormaGo.Par_BrDok = txt_brdok.Value
            FormaGo.Par_FakturaBr = txt_BrFakt.Text

            If chkbox_clen32.Checked = True Then
                FormaGo.Par_Clen32 = 1
            Else
                FormaGo.Par_Clen32 = 0
            End If

            FormaGo.Par_ProdaznoMesto = cmb_ProdMesto.Value
            FormaGo.Par_Kupuvac = cmb_Kupuvac.Value
            FormaGo.Par_DatumOD = cmb_data.Value
            FormaGo.Par_RokDena = txt_rokplacanje.Value
            FormaGo.Par_DatumDO = cmb_DataDo.Value
            FormaGo.Par_Opis = txt_Opis.Text
            FormaGo.Par_Analitic = cmb_analitika.Value
            FormaGo.Par_Kont7_5 = cmb_7_5.Value
            FormaGo.Par_Kont7_18 = cmb_7_18.Value
            FormaGo.Par_Kont7_10 = cmb_7_10.Value
            FormaGo.Par_Kont7_0 = cmb_7_0.Value
            FormaGo.Par_Par_KontU_18 = cmb_Usluga18.Value
            FormaGo.Par_Par_KontU_5 = cmb_Usluga5.Value

            If chk_Usluga.Checked = True Then
                FormaGo.Par_VetUsluga = 1
            Else
                FormaGo.Par_VetUsluga = 0
            End If
            ' Only the update branch passes Par_DokID, so the items form gets an existing document
            ' id in this mode alone.
            FormaGo.Par_DokID = Par_Dok_ID
            FormaGo.Par_kurs = My.Settings.Prg_Dev_Kurs
            FormaGo.Par_Valuta = My.Settings.Prg_Dev_Valuta

            If chk_multiOE.Checked = True Then
                FormaGo.Par_MultiOE = 1
            Else
                FormaGo.Par_MultiOE = 0
            End If

            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                FormaGo.Par_PrMest_Sub = "" ' prodazno mesto SUBANALITIKA
            Else
                FormaGo.Par_PrMest_Sub = cmb_ProdMesto.Value
            End If
            FormaGo.ShowDialog()
            Me.Close()
        ElseIf Par_llojforme = "updateISPRATNICA" Then
            ' This mode passes no revenue or service accounts, no Par_VetUsluga and no Par_DokID;
            ' the items form receives only the header data, rate and currency, the multi-unit flag
            ' and the subanalytic value.
            Dim FormaGo As New MatEX_Prodazba_Izlezni_Fakturi_Stavki
            FormaGo.Par_llojForme = "updateISPRATNICA"
            FormaGo.Par_TipDok = cmb_vrsta_Dok.Value
            FormaGo.Par_OldFID = Par_OldFID

            FormaGo.Par_BrDok = txt_brdok.Value
            FormaGo.Par_FakturaBr = txt_BrFakt.Text

            If chkbox_clen32.Checked = True Then
                FormaGo.Par_Clen32 = 1
            Else
                FormaGo.Par_Clen32 = 0
            End If

            FormaGo.Par_ProdaznoMesto = cmb_ProdMesto.Value
            FormaGo.Par_Kupuvac = cmb_Kupuvac.Value
            FormaGo.Par_DatumOD = cmb_data.Value
            FormaGo.Par_RokDena = txt_rokplacanje.Value
            FormaGo.Par_DatumDO = cmb_DataDo.Value
            FormaGo.Par_Opis = txt_Opis.Text
            FormaGo.Par_Analitic = cmb_analitika.Value
            FormaGo.Par_kurs = My.Settings.Prg_Dev_Kurs
            FormaGo.Par_Valuta = My.Settings.Prg_Dev_Valuta

            If chk_multiOE.Checked = True Then
                FormaGo.Par_MultiOE = 1
            Else
                FormaGo.Par_MultiOE = 0
            End If

            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                FormaGo.Par_PrMest_Sub = "" ' prodazno mesto SUBANALITIKA
            Else
                FormaGo.Par_PrMest_Sub = cmb_ProdMesto.Value
            End If
            FormaGo.ShowDialog()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Fuller check. It requires a document type and a buyer, and an account for each of the 5, 10
    ''' and 18 rates whose net amount is above zero. When the subanalytic setting is on, the
    ''' analytic value must be numeric. The buyer value must also be numeric, the amounts must
    ''' balance under the Firma_EdbMK rule, and the date must fall in the working year. It stops at
    ''' the first failure, so controls checked after it keep whatever colour they had before.
    ''' </summary>
    Function kontrollo_Stavki() As Boolean


        If cmb_vrsta_Dok.Value = Nothing Then
            cmb_vrsta_Dok.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_vrsta_Dok.Appearance.BackColor = Drawing.Color.White
        End If

        If cmb_Kupuvac.Value = Nothing Then
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.White
        End If

        ' The account is required only when goods were sold at that rate. The 0% rate and the
        ' service accounts are never checked, even when their amounts are filled.
        If txt_ProdVredBezDDV5.Value > 0 Then
            If cmb_7_5.Value = Nothing Then
                cmb_7_5.Appearance.BackColor = Drawing.Color.LightSalmon
                Return False
            Else
                cmb_7_5.Appearance.BackColor = Drawing.Color.White
            End If
        End If
        If txt_ProdVredBezDDV10.Value > 0 Then
            If cmb_7_10.Value = Nothing Then
                cmb_7_10.Appearance.BackColor = Drawing.Color.LightSalmon
                Return False
            Else
                cmb_7_10.Appearance.BackColor = Drawing.Color.White
            End If
        End If

        If txt_ProdVredBezDDV18.Value > 0 Then
            If cmb_7_18.Value = Nothing Then
                cmb_7_18.Appearance.BackColor = Drawing.Color.LightSalmon
                Return False
            Else
                cmb_7_18.Appearance.BackColor = Drawing.Color.White
            End If
        End If

        '---------------------------------------
        '---- Proveruva SubAnaliticki Konto ----
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            'Ne proveruva SubAnaliticki Konto vo kase
        Else
            ' The analytic combo is both highlighted and focused here, unlike the earlier
            ' failures, which only change colour.
            If IsNumeric(cmb_analitika.Value) = False Then
                cmb_analitika.Appearance.BackColor = Drawing.Color.LightSalmon
                cmb_analitika.Select()
                cmb_analitika.Focus()
                Return False
            Else
                cmb_analitika.Appearance.BackColor = Drawing.Color.White
            End If
        End If
        '---------------------------------------

        If IsNumeric(cmb_Kupuvac.Value) = False Then
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.LightSalmon
            cmb_Kupuvac.Select()
            cmb_Kupuvac.Focus()
            Return False
        Else
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.White
        End If

        'Proveruva 32 clen
        If CDbl(My.Settings.Firma_EdbMK) = 1 Then

            ' This balance check runs only when the Firma_EdbMK setting converts to 1 and the
            ' clen32 box is unchecked; otherwise the amounts are not compared at all.
            If chkbox_clen32.Checked = False Then 'STAVKI

                ' Every VAT amount plus every net goods and service amount must equal the invoice
                ' total exactly. For example, 100 net at 18% with 18 VAT and a total of 118
                ' passes, while a total of 117 marks all fourteen amount fields LightSalmon.
                If txt_DDV_10.Value + txt_DDV_5.Value + txt_DDV18.Value + txt_UslugaDDV5.Value + txt_UslugaDDV18.Value + txt_UslugaDDV10.Value _
                    + txt_ProdVredBezDDV10.Value + txt_ProdVredBezDDV0.Value + txt_ProdVredBezDDV18.Value + txt_ProdVredBezDDV5.Value _
                    + txt_uslugaIznos5.Value + txt_uslugaIznos18.Value + txt_uslugaIznos0.Value + txt_uslugaIznos10.Value _
                    = txt_IznosFaktura.Value Then

                    txt_ProdVredBezDDV18.Appearance.BackColor = Color.White
                    txt_ProdVredBezDDV5.Appearance.BackColor = Color.White
                    txt_ProdVredBezDDV10.Appearance.BackColor = Color.White
                    txt_ProdVredBezDDV0.Appearance.BackColor = Color.White

                    txt_UslugaDDV5.Appearance.BackColor = Color.White
                    txt_UslugaDDV10.Appearance.BackColor = Color.White
                    txt_UslugaDDV18.Appearance.BackColor = Color.White

                    txt_DDV18.Appearance.BackColor = Color.White
                    txt_DDV_10.Appearance.BackColor = Color.White
                    txt_DDV_5.Appearance.BackColor = Color.White

                    txt_uslugaIznos0.Appearance.BackColor = Color.White
                    txt_uslugaIznos10.BackColor = Color.White
                    txt_uslugaIznos5.BackColor = Color.White
                    txt_uslugaIznos18.BackColor = Color.White


                Else
                    txt_ProdVredBezDDV18.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_ProdVredBezDDV5.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_ProdVredBezDDV10.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_ProdVredBezDDV0.Appearance.BackColor = Drawing.Color.LightSalmon

                    txt_UslugaDDV5.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_UslugaDDV10.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_UslugaDDV18.Appearance.BackColor = Drawing.Color.LightSalmon

                    txt_DDV18.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_DDV_10.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_DDV_5.Appearance.BackColor = Drawing.Color.LightSalmon

                    txt_uslugaIznos0.Appearance.BackColor = Drawing.Color.LightSalmon
                    txt_uslugaIznos10.BackColor = Drawing.Color.LightSalmon
                    txt_uslugaIznos5.BackColor = Drawing.Color.LightSalmon
                    txt_uslugaIznos18.BackColor = Drawing.Color.LightSalmon


                    ' The message shows the invoice total, then the VAT sum, then the net sum, so
                    ' the user can compare total minus VAT with the net figure.
                    MsgBox("Правилно е Износ на фактура: " & txt_IznosFaktura.Value _
                           & " -  ДДВ: " & (txt_DDV_10.Value + txt_DDV_5.Value + _
                           txt_DDV18.Value + txt_UslugaDDV5.Value + txt_UslugaDDV18.Value + txt_UslugaDDV10.Value) & " = " & (txt_ProdVredBezDDV10.Value _
                           + txt_ProdVredBezDDV18.Value + txt_ProdVredBezDDV5.Value + txt_uslugaIznos5.Value + txt_uslugaIznos18.Value + txt_ProdVredBezDDV0.Value _
                           + txt_uslugaIznos0.Value + txt_uslugaIznos10.Value))
                    Return False
                End If

            End If


        End If

        ' The document date must fall in the working year from settings, whatever the month; a
        ' date in the previous year fails.
        If CDate(cmb_data.Value).Year <> My.Settings.Prg_Rabotna_Godina Then
            cmb_data.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_data.Appearance.BackColor = Drawing.Color.White
        End If


        Return True
    End Function
    ''' <summary>
    ''' Light check used by btn_stavki: document type, buyer and working-year date only, in that
    ''' order, stopping at the first failure.
    ''' </summary>
    Function kontrollo_Stavki_st() As Boolean


        If cmb_vrsta_Dok.Value = Nothing Then
            cmb_vrsta_Dok.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_vrsta_Dok.Appearance.BackColor = Drawing.Color.White
        End If

        If cmb_Kupuvac.Value = Nothing Then
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_Kupuvac.Appearance.BackColor = Drawing.Color.White
        End If

        If CDate(cmb_data.Value).Year <> My.Settings.Prg_Rabotna_Godina Then
            cmb_data.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        Else
            cmb_data.Appearance.BackColor = Drawing.Color.White
        End If

        Return True
    End Function
    ''' <summary>
    ''' Enter acts like Tab when moving through the fields. When the Prodolzi or Otkazi button has
    ''' focus, the key goes to the base handling instead, so Enter still presses that button.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If btn_prodolzi.Focused Or btn_otkazi.Focused Then
        ElseIf keyData = Keys.Enter Then
            ' Returning True after queuing the Tab stops the Enter from also reaching the focused
            ' control.
            SendKeys.Send("{Tab}")
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    '-----------------------------------------------------------------------------
    '------- FUNKCIJA KOJA GO KRIJUVA NOVIOT ID NA STRANA NA APLIKACIJATA --------
    '-----------------------------------------------------------------------------
    Function Krijo_NewFID() As String
        ' Builds an id from the current local time in the form yyyyMMddHHmmss, 14 digits, by
        ' removing the dashes, space and colons from the formatted string. Two calls within the
        ' same second return the same value.
        Dim Operacija As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Operacija = Operacija.Replace("-", "")
        Operacija = Operacija.Replace(" ", "")
        Operacija = Operacija.Replace(":", "")
        Return Operacija
    End Function
    ''' <summary>
    ''' Closes without opening the items form, so nothing entered in the header is passed on.
    ''' </summary>
    Private Sub btn_otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_otkazi.Click
        'X-----------X Gasenje i zatvoranje na forma X-----------X
        Me.Close()
    End Sub

#End Region

End Class
