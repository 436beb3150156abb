' Loads one saved outgoing invoice row, chosen by its ID, into this form's controls so that it can
' be edited. The row is read once into a DataSet, and then the type code in column 1 picks one of
' two branches. The 002101/663552 branch negates every amount, and the 000101/663550 branch shows
' amounts as stored. Within each branch, the VetUsluga and MultiOE flags set checkboxes before the
' amount fields are filled. Option Compare Text makes the type-code string comparisons below use
' text comparison.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row columns are read by position, so each index below follows the SELECT order. For example,
    ''' 1 is Mat_FinFok_Out_TipDok, 13 is VkupIznos, 21 is VetUsluga, 32 is MultiOE, 35 is Arhiv_Br
    ''' and 39 is ProdMesto_Sub. Adding or reordering a selected column shifts every index after it.
    ''' </summary>
    Sub load_Update(ByVal BRID As Integer)
        Dim strQuery As String
        strQuery = "SELECT mat_findok_out.mat_FinDok_Out_ID, mat_findok_out.Mat_FinFok_Out_TipDok, mat_findok_out.Mat_FinDok_Out_BrDok, mat_findok_out.Mat_FinDok_Out_DataDok, mat_findok_out.Mat_FinDok_Out_Dena, mat_findok_out.Mat_FinDok_Out_DataDO, mat_findok_out.Mat_FinDok_Out_Stavki, mat_findok_out.Mat_FinDok_Out_Plateno, mat_findok_out.Mat_FinDok_Out_ProdMesto, mat_findok_out.Mat_FinDok_Out_Kupuvac, mat_findok_out.Mat_FinDok_Out_Usluga, mat_findok_out.Mat_FinDok_Out_UslugaIznos, mat_findok_out.Mat_FinDok_Out_Clen32, mat_findok_out.Mat_FinDok_Out_VkupIznos, mat_findok_out.Mat_FinDok_Out_DDV5, mat_findok_out.Mat_FinDok_Out_DDV18, mat_findok_out.Mat_FinDok_Out_ProdVred5, mat_findok_out.Mat_FinDok_Out_ProdVred18, mat_findok_out.Mat_FinDok_Out_FID, mat_findok_out.Mat_FinDok_Out_BrFakt, Mat_FinDok_Out_UslugaDDV, " &
        " mat_findok_out.Mat_FinDok_Out_VetUsluga, mat_findok_out.Mat_FinDok_Out_Usluga5konto, mat_findok_out.Mat_FinDok_Out_Usluga5, mat_findok_out.Mat_Findok_Out_Usluga18konto, mat_findok_out.Mat_Findok_Out_Usluga18, mat_findok_out.Mat_FinDok_Out_Usluga5ddv, mat_findok_out.Mat_FinDok_Out_Usluga18ddv, mat_findok_out.Mat_FinDok_Out_ProdVred5konto, mat_findok_out.Mat_FinDok_Out_ProdVred18konto, Mat_FinDok_Out_AnalitikaKonto, Mat_FinDok_Out_Opis, Mat_FinDok_Out_MultiOE, Mat_FinDok_Out_DDV10 , Mat_FinDok_Out_ProdVred10, " &
        "Mat_FinDok_Out_Arhiv_Br , Mat_FinDok_Out_ProdVred10konto, Mat_FinDok_Out_ProdVred0konto, Mat_FinDok_Out_ProdVred0, Mat_FinDok_Out_ProdMesto_Sub, " &
        " Mat_Findok_Out_Usluga0,	Mat_FinDok_Out_Usluga0konto,	Mat_FinDok_Out_Usluga10ddv,	Mat_Findok_Out_Usluga10, " &
        "Mat_FinDok_Out_Usluga10konto" &
        " FROM mat_findok_out" &
        " WHERE mat_findok_out.mat_FinDok_Out_ID = " & BRID

        Try
            Dim adapter As MySqlDataAdapter
            Dim mConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim objDs As New DataSet
            Dim commandDataBase As MySqlCommand
            mConnection.Open()
            objDs.Clear()
            commandDataBase = New MySqlCommand
            adapter = New MySqlDataAdapter(strQuery, mConnection)
            Try
            ' Finally closes the connection even when Fill throws. The exception then reaches the
            ' outer Catch, so no control is touched.
            adapter.Fill(objDs, "Nalogu")
            Finally
            mConnection.Close()
            End Try

            ' With zero rows for BRID, nothing is loaded and the form keeps whatever it showed
            ' before.
            If objDs.Tables(0).Rows.Count() = 1 Then
                ' Opis is filled before the type check. A row whose code matches neither branch
                ' therefore updates only this field.
                txt_Opis.Text = NotNull(objDs.Tables(0).Rows(0)(31), "")
                If objDs.Tables(0).Rows(0).Item(1) = "002101" Or objDs.Tables(0).Rows(0).Item(1) = "663552" Then

                    'pomosen ekstra cmb za nivni arhivi
                    cmb_ProdMesto.Value = objDs.Tables(0).Rows(0)(8)

                    ' Both 002101 and 663552 are shown as 663552 in the document-type combo, so
                    ' either code leads to the same displayed type.
                    If objDs.Tables(0).Rows(0).Item(1) = "002101" Then
                        cmb_vrsta_Dok.Value = "663552"
                    Else
                        cmb_vrsta_Dok.Value = objDs.Tables(0).Rows(0)(1)
                    End If

                    cmb_Kupuvac.Value = objDs.Tables(0).Rows(0)(9)
                    cmb_analitika.Value = objDs.Tables(0).Rows(0)(30)
                    txt_brdok.Text = objDs.Tables(0).Rows(0)(2)
                    cmb_data.Value = objDs.Tables(0).Rows(0)(3)
                    txt_rokplacanje.Value = objDs.Tables(0).Rows(0)(4)
                    cmb_DataDo.Value = objDs.Tables(0).Rows(0)(5)
                    ' Amounts in this branch are negated for display. For example, a stored
                    ' VkupIznos of -1200 appears as 1200. Here rumb runs before the sign change,
                    ' while the fields below negate first and then call rumb.
                    txt_IznosFaktura.Value = rumb(objDs.Tables(0).Rows(0)(13)) * -1
                    ' Columns read without NotNull must hold a value. A conversion error on one of
                    ' them jumps to the Catch, leaving the form partly filled.
                    If objDs.Tables(0).Rows(0)(12) = 1 Then
                        chkbox_clen32.Checked = True
                    Else
                        chkbox_clen32.Checked = False
                    End If
                    txt_BrFakt.Value = objDs.Tables(0).Rows(0)(19)

                    ' The multi-OE handling is the same in both arms. Only chk_Usluga differs, and
                    ' it is set after _Mshefi_Multi_OE or _Lishoj_Multi_OE has run.
                    If objDs.Tables(0).Rows(0)(21) = 1 Then 'ako e uslgua sodrzi
                        If objDs.Tables(0).Rows(0)(32) = 1 Then
                            '' 'ako e multioe
                            chk_multiOE.Checked = True
                            _Mshefi_Multi_OE()
                        Else
                            chk_multiOE.Checked = False
                            _Lishoj_Multi_OE()
                        End If
                        chk_Usluga.Checked = True
                    Else
                        chk_Usluga.Checked = False
                        If objDs.Tables(0).Rows(0)(32) = 1 Then
                            '' multioe
                            chk_multiOE.Checked = True
                            _Mshefi_Multi_OE()
                        Else
                            chk_multiOE.Checked = False
                            _Lishoj_Multi_OE()
                        End If
                    End If


                    ' The branch is decided by reading back the checkbox just set from VetUsluga,
                    ' not the row value itself.
                    If chk_Usluga.Checked = False Then

                        ' Without the service flag, the goods fields and their accounts come from
                        ' the DDV/ProdVred columns. The separate service controls are also filled
                        ' from the Usluga columns.
                        txt_DDV_5.Value = rumb(objDs.Tables(0).Rows(0)(14) * -1)
                        txt_DDV_10.Value = rumb(objDs.Tables(0).Rows(0)(33) * -1)
                        txt_DDV18.Value = rumb(objDs.Tables(0).Rows(0)(15) * -1)
                        txt_ProdVredBezDDV0.Value = rumb(objDs.Tables(0).Rows(0)(38) * -1)
                        txt_ProdVredBezDDV5.Value = rumb(objDs.Tables(0).Rows(0)(16) * -1)
                        txt_ProdVredBezDDV10.Value = rumb(objDs.Tables(0).Rows(0)(34) * -1)
                        txt_ProdVredBezDDV18.Value = rumb(objDs.Tables(0).Rows(0)(17) * -1)
                        cmb_7_0.Value = objDs.Tables(0).Rows(0)(37)
                        cmb_7_5.Value = objDs.Tables(0).Rows(0)(28)
                        cmb_7_10.Value = objDs.Tables(0).Rows(0)(36)
                        cmb_7_18.Value = objDs.Tables(0).Rows(0)(29)

                        txt_UslugaDDV5.Value = rumb(objDs.Tables(0).Rows(0)(26) * -1)
                        ' The 0% and 10% service columns are wrapped in NotNull with a default of
                        ' 0, and they skip rumb. A null therefore shows as 0 instead of raising an
                        ' error.
                        txt_UslugaDDV10.Value = (NotNull(objDs.Tables(0).Rows(0)(42), 0) * -1)
                        txt_UslugaDDV18.Value = rumb(objDs.Tables(0).Rows(0)(27) * -1)
                        txt_uslugaIznos0.Value = (NotNull(objDs.Tables(0).Rows(0)(40), 0) * -1)
                        txt_uslugaIznos5.Value = rumb(objDs.Tables(0).Rows(0)(23)) * -1
                        txt_uslugaIznos10.Value = (NotNull(objDs.Tables(0).Rows(0)(43), 0) * -1)
                        txt_uslugaIznos18.Value = rumb(objDs.Tables(0).Rows(0)(25)) * -1
                        cmb_Usluga0.Value = objDs.Tables(0).Rows(0)(41)
                        cmb_Usluga5.Value = objDs.Tables(0).Rows(0)(22)
                        cmb_Usluga10.Value = objDs.Tables(0).Rows(0)(44)
                        cmb_Usluga18.Value = objDs.Tables(0).Rows(0)(24)

                    Else

                        ' With the service flag set, the service columns (Usluga*ddv, Usluga*,
                        ' Usluga*konto) are shown in the goods-named VAT, value and account
                        ' controls. The txt_Usluga* and cmb_Usluga* controls are left untouched.
                        txt_DDV_5.Value = rumb(objDs.Tables(0).Rows(0)(26)) * -1
                        txt_DDV_10.Value = NotNull(objDs.Tables(0).Rows(0)(42), 0) * -1
                        txt_DDV18.Value = rumb(objDs.Tables(0).Rows(0)(27)) * -1
                        cmb_7_0.Value = NotNull(objDs.Tables(0).Rows(0)(41), "")
                        cmb_7_5.Value = objDs.Tables(0).Rows(0)(22)
                        cmb_7_10.Value = NotNull(objDs.Tables(0).Rows(0)(44), "")
                        cmb_7_18.Value = objDs.Tables(0).Rows(0)(24)
                        txt_ProdVredBezDDV0.Value = NotNull(objDs.Tables(0).Rows(0)(40), 0) * -1
                        txt_ProdVredBezDDV5.Value = objDs.Tables(0).Rows(0)(23) * -1
                        txt_ProdVredBezDDV10.Value = NotNull(objDs.Tables(0).Rows(0)(43), 0) * -1
                        txt_ProdVredBezDDV18.Value = objDs.Tables(0).Rows(0)(25) * -1
                    End If
                    txt_arhiv.Text = NotNull(objDs.Tables(0).Rows(0)(35), "")

                    ' When the sub-analytics setting is 1 and the row is a service row,
                    ' cmb_ProdMesto is overwritten with ProdMesto_Sub (column 39). This replaces
                    ' the ProdMesto value (column 8) set at the start of the branch.
                    If My.Settings.Prg_Fin_Subanalitika = 1 Then


                        If chk_Usluga.Checked = True Then
                            cmb_ProdMesto.Value = objDs.Tables(0).Rows(0)(39)
                        End If

                    End If


                ElseIf objDs.Tables(0).Rows(0).Item(1) = "000101" Or objDs.Tables(0).Rows(0).Item(1) = "663550" Then

                    'pomosen ekstra cmb za nivni arhivi
                    cmb_ProdMesto.Value = objDs.Tables(0).Rows(0)(8)
                    ' Both 000101 and 663550 are displayed as 663550.
                    cmb_vrsta_Dok.Value = "663550"
                    cmb_Kupuvac.Value = objDs.Tables(0).Rows(0)(9)
                    cmb_analitika.Value = objDs.Tables(0).Rows(0)(30)
                    txt_brdok.Text = objDs.Tables(0).Rows(0)(2)
                    cmb_data.Value = objDs.Tables(0).Rows(0)(3)
                    txt_rokplacanje.Value = objDs.Tables(0).Rows(0)(4)
                    cmb_DataDo.Value = objDs.Tables(0).Rows(0)(5)
                    ' In this branch, amounts keep their stored sign. For example, a VkupIznos of
                    ' 1200 stays 1200.
                    txt_IznosFaktura.Value = rumb(objDs.Tables(0).Rows(0)(13))
                    txt_BrFakt.Value = objDs.Tables(0).Rows(0)(19)

                    If objDs.Tables(0).Rows(0)(12) = 1 Then
                        chkbox_clen32.Checked = True
                    Else
                        chkbox_clen32.Checked = False
                    End If


                    ' The flag handling mirrors the first branch: multi-OE first, then chk_Usluga
                    ' from VetUsluga.
                    If objDs.Tables(0).Rows(0)(21) = 1 Then 'ako e uslgua sodrzi
                        If objDs.Tables(0).Rows(0)(32) = 1 Then 'ako e multioe
                            chk_multiOE.Checked = True
                            _Mshefi_Multi_OE()
                        Else
                            chk_multiOE.Checked = False
                            _Lishoj_Multi_OE()
                        End If
                        chk_Usluga.Checked = True
                    Else
                        chk_Usluga.Checked = False
                        If objDs.Tables(0).Rows(0)(32) = 1 Then 'multioe
                            chk_multiOE.Checked = True
                            _Mshefi_Multi_OE()
                        Else
                            chk_multiOE.Checked = False
                            _Lishoj_Multi_OE()
                        End If
                    End If


                    ' The field mapping matches the first branch's non-service case, without
                    ' negation.
                    If chk_Usluga.Checked = False Then
                        txt_DDV_5.Value = rumb(objDs.Tables(0).Rows(0)(14))
                        txt_DDV_10.Value = rumb(objDs.Tables(0).Rows(0)(33))
                        txt_DDV18.Value = rumb(objDs.Tables(0).Rows(0)(15))
                        txt_ProdVredBezDDV0.Value = rumb(objDs.Tables(0).Rows(0)(38))
                        txt_ProdVredBezDDV5.Value = rumb(objDs.Tables(0).Rows(0)(16))
                        txt_ProdVredBezDDV10.Value = rumb(objDs.Tables(0).Rows(0)(34))
                        txt_ProdVredBezDDV18.Value = rumb(objDs.Tables(0).Rows(0)(17))
                        cmb_7_0.Value = objDs.Tables(0).Rows(0)(37)
                        cmb_7_5.Value = objDs.Tables(0).Rows(0)(28)
                        cmb_7_10.Value = objDs.Tables(0).Rows(0)(36)
                        cmb_7_18.Value = objDs.Tables(0).Rows(0)(29)

                        txt_UslugaDDV5.Value = rumb(objDs.Tables(0).Rows(0)(26))
                        ' Unlike the first branch, the 10% and 0% service columns here are neither
                        ' wrapped in NotNull nor rounded. A null is assigned to the control as it
                        ' comes from the row.
                        txt_UslugaDDV10.Value = (objDs.Tables(0).Rows(0)(42))
                        txt_UslugaDDV18.Value = rumb(objDs.Tables(0).Rows(0)(27))
                        txt_uslugaIznos0.Value = (objDs.Tables(0).Rows(0)(40))
                        txt_uslugaIznos5.Value = rumb(objDs.Tables(0).Rows(0)(23))
                        txt_uslugaIznos10.Value = (objDs.Tables(0).Rows(0)(43))

                        txt_uslugaIznos18.Value = rumb(objDs.Tables(0).Rows(0)(25))
                        cmb_Usluga0.Value = objDs.Tables(0).Rows(0)(41)
                        cmb_Usluga5.Value = objDs.Tables(0).Rows(0)(22)
                        cmb_Usluga10.Value = objDs.Tables(0).Rows(0)(44)
                        cmb_Usluga18.Value = objDs.Tables(0).Rows(0)(24)

                    Else
                        ' Service rows again route the Usluga columns into the goods controls.
                        ' Only the 0% and 10% columns get null defaults, and the 5% and 18% values
                        ' bypass rumb.
                        txt_ProdVredBezDDV5.Value = (objDs.Tables(0).Rows(0)(23))
                        txt_DDV_5.Value = rumb(objDs.Tables(0).Rows(0)(26))
                        txt_ProdVredBezDDV18.Value = (objDs.Tables(0).Rows(0)(25))
                        txt_DDV18.Value = rumb(objDs.Tables(0).Rows(0)(27))
                        cmb_7_5.Value = objDs.Tables(0).Rows(0)(22)
                        cmb_7_18.Value = objDs.Tables(0).Rows(0)(24)
                        txt_ProdVredBezDDV0.Value = NotNull(objDs.Tables(0).Rows(0)(40), 0)
                        cmb_7_0.Value = NotNull(objDs.Tables(0).Rows(0)(41), "")
                        txt_DDV_10.Value = NotNull(objDs.Tables(0).Rows(0)(42), 0)
                        txt_ProdVredBezDDV10.Value = NotNull(objDs.Tables(0).Rows(0)(43), 0)
                        cmb_7_10.Value = NotNull(objDs.Tables(0).Rows(0)(44), "")
                    End If
                    txt_arhiv.Text = NotNull(objDs.Tables(0).Rows(0)(35), "")


                    ' Same sub-analytics override as the first branch: a service row takes its
                    ' sales place from ProdMesto_Sub.
                    If My.Settings.Prg_Fin_Subanalitika = 1 Then


                        If chk_Usluga.Checked = True Then
                            cmb_ProdMesto.Value = objDs.Tables(0).Rows(0)(39)
                        End If

                    End If

                End If
            End If
        Catch ex As Exception
            ' Any failure in opening, querying or converting is reported as the full exception
            ' text. The method then returns without rethrowing.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the new-account dialog modally and disposes it once it closes, because a form shown
    ''' with ShowDialog is not disposed when closed. Only after that does it refresh the 5% service
    ''' account combo, so any accounts added in the dialog can appear in the refreshed list.
    ''' </summary>
    Private Sub btn_Kamata_Click(sender As System.Object, e As System.EventArgs)
        Dim ele = New Mat_VlezniFak_NewKonto()
        ele.ShowDialog()
        ele.Dispose()
        mbush_cmb_Usluga5()
    End Sub

End Class
