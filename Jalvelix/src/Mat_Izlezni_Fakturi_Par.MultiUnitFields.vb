' Switches the invoice form between two layouts and refreshes numbering and due date when the user
' leaves the document date. _Mshefi_Multi_OE hides the sales-point, service and rate-suffixed
' fields (0, 5, 10, 18) and resets their values. _Lishoj_Multi_OE shows those fields again and
' also resets the combos and amounts. cmb_data_Leave uses the mode in Par_llojforme to decide
' whether to rebuild the document number, invoice number and due date. Option Compare Text makes
' that mode comparison case-insensitive, so "Insert" matches "insert".
Option Compare Text

Imports System
Imports System.Data.SqlClient


Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Values are cleared as well as hidden, so no sales point, combo choice or amount from the
    ''' other layout stays behind unseen. Amounts reset to 0, combos to an empty string.
    ''' </summary>
    Sub _Mshefi_Multi_OE()
        cmb_ProdMesto.Value = ""
        cmb_ProdMesto.Visible = False
        chk_Usluga.Checked = False
        chk_Usluga.Visible = False
        UltraLabel24.Visible = False
        UltraLabel25.Visible = False
        lbl_ProdMesto.Visible = False
        UltraLabel11.Visible = True
        UltraLabel16.Visible = True
        UltraLabel18.Visible = False
        UltraLabel34.Visible = False
        UltraLabel9.Visible = False
        UltraLabel10.Visible = False
        UltraLabel33.Visible = False
        UltraLabel35.Visible = False
        UltraLabel15.Visible = False
        UltraLabel16.Visible = False
        UltraLabel11.Visible = False
        btn_ProdMesto.Visible = False

        txt_DDV_0.Visible = False
        txt_DDV_5.Visible = False
        txt_DDV_10.Visible = False
        txt_DDV18.Visible = False

        grp_Usluga.Visible = False
        cmb_7_0.Value = ""
        cmb_7_0.Visible = False
        cmb_7_5.Value = ""
        cmb_7_5.Visible = False
        cmb_7_10.Value = ""
        cmb_7_10.Visible = False
        cmb_7_18.Value = ""
        cmb_7_18.Visible = False

        txt_ProdVredBezDDV0.Value = 0
        txt_ProdVredBezDDV0.Visible = False
        txt_ProdVredBezDDV5.Value = 0
        txt_ProdVredBezDDV5.Visible = False
        txt_ProdVredBezDDV10.Value = 0
        txt_ProdVredBezDDV10.Visible = False
        txt_ProdVredBezDDV18.Value = 0
        txt_ProdVredBezDDV18.Visible = False
        btn_prodolzi.Visible = False


    End Sub

    ''' <summary>
    ''' Unlike the hide path, this leaves cmb_ProdMesto's value as it is, so a sales point chosen
    ''' earlier survives. The service box still ends unchecked, so cmb_data_Leave numbers by sales
    ''' point until the user ticks it.
    ''' </summary>
    Sub _Lishoj_Multi_OE()
        cmb_ProdMesto.Visible = True
        lbl_ProdMesto.Visible = True
        chk_Usluga.Checked = False
        chk_Usluga.Visible = True
        UltraLabel24.Visible = True
        UltraLabel25.Visible = True
        UltraLabel11.Visible = True
        UltraLabel16.Visible = True
        UltraLabel18.Visible = True
        UltraLabel9.Visible = True
        UltraLabel10.Visible = True
        UltraLabel33.Visible = True
        UltraLabel35.Visible = True
        UltraLabel15.Visible = True
        btn_ProdMesto.Visible = True
        UltraLabel34.Visible = True
        txt_DDV_0.Visible = True
        txt_DDV_5.Visible = True
        txt_DDV_10.Visible = True
        txt_DDV18.Visible = True
        cmb_7_0.Value = ""
        cmb_7_0.Visible = True
        grp_Usluga.Visible = True

        cmb_7_5.Value = ""
        cmb_7_5.Visible = True
        cmb_7_10.Value = ""
        cmb_7_10.Visible = True
        cmb_7_18.Value = ""
        cmb_7_18.Visible = True

        txt_ProdVredBezDDV0.Value = 0
        txt_ProdVredBezDDV0.Visible = True
        txt_ProdVredBezDDV5.Value = 0
        txt_ProdVredBezDDV5.Visible = True
        txt_ProdVredBezDDV10.Value = 0
        txt_ProdVredBezDDV10.Visible = True
        txt_ProdVredBezDDV18.Value = 0
        txt_ProdVredBezDDV18.Visible = True

        btn_prodolzi.Visible = True
    End Sub


    ''' <summary>
    ''' Runs every time focus leaves the date control, so the numbers are regenerated on each visit,
    ''' not only the first. In update mode nothing is recomputed, so an existing document keeps its
    ''' numbers. Any mode other than the four listed has no effect.
    ''' </summary>
    Private Sub cmb_data_Leave(sender As System.Object, e As System.EventArgs) Handles cmb_data.Leave
        Select Case Par_llojforme
            Case "update"

            Case "insert"


                ' With the setting at 1 and the service box ticked, the number is built with an
                ' empty sales point. Otherwise the chosen sales point is used. And evaluates both
                ' sides without short-circuiting.
                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                ' The invoice number is refreshed together with the document number, so both
                ' follow the latest date and document type.
                txt_BrFakt.Text = _Br_Na_Faktura()

                Dim cmb_datas As Date = cmb_data.Value


                Dim datumi As DateTime
                ' Due date is the document date plus txt_rokplacanje days. A term of 30 gives the
                ' date 30 days later, and a term of 0 makes it equal to the document date.
                datumi = cmb_datas.AddDays(txt_rokplacanje.Value)


                ' .Date drops any time part, so only the calendar day is stored.
                cmb_DataDo.Value = datumi.Date

            ' Same steps as insert, kept in a separate branch with its own local variables.
            Case "faktura"


                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()


                Dim cmb_datas1 As Date = cmb_data.Value

                Dim datumi1 As DateTime
                datumi1 = cmb_datas1.AddDays(txt_rokplacanje.Value)


                cmb_DataDo.Value = datumi1.Date

            ' Follows the identical numbering and due-date rule as the other two creating modes.
            Case "profaktura"

                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()

                Dim cmb_datas2 As Date = cmb_data.Value

                Dim datumi2 As DateTime
                datumi2 = cmb_datas2.AddDays(txt_rokplacanje.Value)

                cmb_DataDo.Value = datumi2.Date

        End Select
    End Sub



End Class
