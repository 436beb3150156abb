' Builds per-VAT-rate price rows on a purchase invoice form. For each of the 0, 5, 10 and 18
' percent rates, four numeric editors hold a margin amount, a base price, a tax amount and a gross
' total, and M_V_1 to M_V_4 hold the column totals. _Kalkulo_Marza_Posto works forward from the
' purchase amounts and a markup percent, colors each row by the sign of its margin, and then calls
' _Shumat_Gjithsejt to refresh the totals. Leaving the 0% gross field works backward from the
' gross total; when chk_Dobavuvac_NeeDDV is checked it hands off to _kalkulo_dob_pa_ddv, which
' splits gross totals into base and tax and spreads the difference from the invoice amount across
' the rates.
Option Compare Text

Imports Jalvelix.Funkcionet_Perbashketa

Partial Public Class Mat_VlezniFakt_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the branch in _Kalkulo_Marza_Posto: "663" adds tax on each marked-up base, and "660"
    ''' sets tax to zero. Any other value leaves all rows as they were, though coloring and totals
    ''' still run.
    ''' </summary>
    Dim _TIP_PRMESTO As String

    ''' <summary>
    ''' Markup percent read by _Kalkulo_Marza_Posto; the calculation runs only when this is greater
    ''' than zero.
    ''' </summary>
    Friend WithEvents txt_nab_marzha As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' Editors are named M_&lt;rate&gt;_&lt;column&gt;: column 1 is the margin (base minus purchase
    ''' amount), 2 the marked-up base, 3 the tax on the base, and 4 the gross, which is base plus
    ''' tax.
    ''' </summary>
    Friend WithEvents M_0_4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_18_4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_5_4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_0_3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_0_2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_18_2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_5_2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_0_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_18_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_5_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor

    ''' <summary>
    ''' Leaving the 18% purchase field triggers a recalculation through
    ''' _Kalkulo_Nab_Vrednost_BezDDV.
    ''' </summary>
    Private Sub txt_nab_18_1_Leave(sender As Object, e As EventArgs) Handles txt_nab_18_1.Leave
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    Public Sub kontrola()
        ' The difference is zero when the invoice amount equals the four purchase amounts plus the
        ' three transferred-tax fields; a positive result means the invoice total is larger.
        txt_kontrola.Value = txt_IznosFaktura.Value - (txt_nab_0_1.Value + txt_nab_5_1.Value + txt_nab_10_1.Value + txt_nab_18_1.Value + txt_Pren_DDV_5.Value + txt_Pren_DDV_10.Value + txt_Pren_DDV_18.Value)
    End Sub

    ''' <summary>
    ''' A markup of zero or less exits without touching any editor, so earlier results and colors
    ''' stay on screen.
    ''' </summary>
    Public Sub _Kalkulo_Marza_Posto()
        'sub procedura za presmetka na zadadena procent vo nabavna cena
        If (txt_nab_marzha.Value > 0) Then
            ' Each rate row follows the same pattern: base = purchase × (1 + markup/100), passed
            ' through rumb. For example, purchase 1000 at 20% gives base 1200 and margin 200, then
            ' tax at 18% gives 216 and gross 1416. A row with no positive purchase amount is
            ' zeroed.
            If (_TIP_PRMESTO = "663") Then
                'kalkulacija za 0%ddv
                If txt_nab_0_1.Value > 0 Then
                    M_0_2.Value = rumb((txt_nab_0_1.Value * txt_nab_marzha.Value / 100) + txt_nab_0_1.Value)
                    M_0_1.Value = rumb(M_0_2.Value - txt_nab_0_1.Value)
                    ' The 0% row carries no tax in either branch, so its gross equals its base.
                    M_0_3.Value = 0
                    M_0_4.Value = M_0_2.Value
                Else
                    M_0_1.Value = 0
                    M_0_2.Value = 0
                    M_0_3.Value = 0
                    M_0_4.Value = 0
                End If

                'kalkulacija za 5%ddv
                If txt_nab_5_1.Value > 0 Then
                    M_5_2.Value = rumb((txt_nab_5_1.Value * txt_nab_marzha.Value / 100) + txt_nab_5_1.Value)
                    M_5_1.Value = rumb(M_5_2.Value - txt_nab_5_1.Value)
                    M_5_3.Value = rumb(M_5_2.Value * 5 / 100)
                    M_5_4.Value = M_5_3.Value + M_5_2.Value
                Else
                    M_5_1.Value = 0
                    M_5_2.Value = 0
                    M_5_3.Value = 0
                    M_5_4.Value = 0
                End If

                'kalkulacija za 10%ddv
                If txt_nab_10_1.Value > 0 Then
                    M_10_2.Value = rumb((txt_nab_10_1.Value * txt_nab_marzha.Value / 100) + txt_nab_10_1.Value)
                    M_10_1.Value = rumb(M_10_2.Value - txt_nab_10_1.Value)
                    M_10_3.Value = rumb(M_10_2.Value * 10 / 100)
                    M_10_4.Value = M_10_3.Value + M_10_2.Value
                Else
                    M_10_1.Value = 0
                    M_10_2.Value = 0
                    M_10_3.Value = 0
                    M_10_4.Value = 0
                End If
                'kalkulacija za 18%DDV
                If txt_nab_18_1.Value > 0 Then
                    M_18_2.Value = rumb((txt_nab_18_1.Value * txt_nab_marzha.Value / 100) + txt_nab_18_1.Value)
                    M_18_1.Value = rumb(M_18_2.Value - txt_nab_18_1.Value)
                    M_18_3.Value = rumb(M_18_2.Value * 18 / 100)
                    ' The gross is the sum of two values that rumb has already processed, so no
                    ' further rumb call is applied here.
                    M_18_4.Value = M_18_3.Value + M_18_2.Value
                Else
                    M_18_1.Value = 0
                    M_18_2.Value = 0
                    M_18_3.Value = 0
                    M_18_4.Value = 0
                End If
            ElseIf _TIP_PRMESTO = "660" Then
                'kalkulacija za 0%ddv
                If txt_nab_0_1.Value > 0 Then
                    M_0_2.Value = rumb((txt_nab_0_1.Value * txt_nab_marzha.Value / 100) + txt_nab_0_1.Value)
                    M_0_1.Value = rumb(M_0_2.Value - txt_nab_0_1.Value)
                    M_0_3.Value = 0
                    M_0_4.Value = M_0_2.Value
                Else
                    M_0_1.Value = 0
                    M_0_2.Value = 0
                    M_0_3.Value = 0
                    M_0_4.Value = 0
                End If

                'kalkulacija za 5%ddv
                If txt_nab_5_1.Value > 0 Then
                    M_5_2.Value = rumb((txt_nab_5_1.Value * txt_nab_marzha.Value / 100) + txt_nab_5_1.Value)
                    M_5_1.Value = rumb(M_5_2.Value - txt_nab_5_1.Value)
                    M_5_3.Value = 0
                    M_5_4.Value = M_5_3.Value + M_5_2.Value
                Else
                    M_5_1.Value = 0
                    M_5_2.Value = 0
                    M_5_3.Value = 0
                    M_5_4.Value = 0
                End If

                'kalkulacija za 10%ddv
                If txt_nab_10_1.Value > 0 Then
                    M_10_2.Value = rumb((txt_nab_10_1.Value * txt_nab_marzha.Value / 100) + txt_nab_10_1.Value)
                    M_10_1.Value = rumb(M_10_2.Value - txt_nab_10_1.Value)
                    M_10_3.Value = 0
                    M_10_4.Value = M_10_3.Value + M_10_2.Value
                Else
                    M_10_1.Value = 0
                    M_10_2.Value = 0
                    M_10_3.Value = 0
                    M_10_4.Value = 0
                End If
                'kalkulacija za 18%DDV
                If txt_nab_18_1.Value > 0 Then
                    M_18_2.Value = rumb((txt_nab_18_1.Value * txt_nab_marzha.Value / 100) + txt_nab_18_1.Value)
                    M_18_1.Value = rumb(M_18_2.Value - txt_nab_18_1.Value)
                    M_18_3.Value = 0
                    M_18_4.Value = M_18_3.Value + M_18_2.Value
                Else
                    M_18_1.Value = 0
                    M_18_2.Value = 0
                    M_18_3.Value = 0
                    M_18_4.Value = 0
                End If
            End If
            ' A margin of exactly zero matches neither test, so the row keeps whatever background
            ' color it had before.
            If (M_0_1.Value < 0) Then
                M_0_1.Appearance.BackColor = Color.LightSalmon
                M_0_2.Appearance.BackColor = Color.LightSalmon
                M_0_3.Appearance.BackColor = Color.LightSalmon
                M_0_4.Appearance.BackColor = Color.LightSalmon
            ElseIf M_0_1.Value > 0 Then
                M_0_1.Appearance.BackColor = Color.LightGreen
                M_0_2.Appearance.BackColor = Color.LightGreen
                M_0_3.Appearance.BackColor = Color.LightGreen
                M_0_4.Appearance.BackColor = Color.LightGreen
            End If

            ' MARGINA 5%
            If (M_5_1.Value < 0) Then
                M_5_1.Appearance.BackColor = Color.LightSalmon
                M_5_2.Appearance.BackColor = Color.LightSalmon
                M_5_3.Appearance.BackColor = Color.LightSalmon
                M_5_4.Appearance.BackColor = Color.LightSalmon
            ElseIf (M_5_1.Value > 0) Then
                M_5_1.Appearance.BackColor = Color.LightGreen
                M_5_2.Appearance.BackColor = Color.LightGreen
                M_5_3.Appearance.BackColor = Color.LightGreen
                M_5_4.Appearance.BackColor = Color.LightGreen
            End If

            ' MARGINA 10%
            If (M_10_1.Value < 0) Then
                M_10_1.Appearance.BackColor = Color.LightSalmon
                M_10_2.Appearance.BackColor = Color.LightSalmon
                M_10_3.Appearance.BackColor = Color.LightSalmon
                M_10_4.Appearance.BackColor = Color.LightSalmon
            ElseIf (M_10_1.Value > 0) Then
                M_10_1.Appearance.BackColor = Color.LightGreen
                M_10_2.Appearance.BackColor = Color.LightGreen
                M_10_3.Appearance.BackColor = Color.LightGreen
                M_10_4.Appearance.BackColor = Color.LightGreen
            End If

            'MARGINA 18%
            If (M_18_1.Value < 0) Then
                M_18_1.Appearance.BackColor = Color.LightSalmon
                M_18_2.Appearance.BackColor = Color.LightSalmon
                M_18_3.Appearance.BackColor = Color.LightSalmon
                M_18_4.Appearance.BackColor = Color.LightSalmon
            ElseIf (M_18_1.Value > 0) Then
                M_18_1.Appearance.BackColor = Color.LightGreen
                M_18_2.Appearance.BackColor = Color.LightGreen

                M_18_3.Appearance.BackColor = Color.LightGreen

                M_18_4.Appearance.BackColor = Color.LightGreen
            End If

            ' Totals are refreshed only after all four rows are final, because _Shumat_Gjithsejt
            ' reads every row.
            _Shumat_Gjithsejt()

        End If
    End Sub

    Public Sub _Shumat_Gjithsejt()
        ' Plain column sums with no rumb call, so each total depends on the rows already being
        ' computed.
        M_V_1.Value = M_0_1.Value + M_5_1.Value + M_10_1.Value + M_18_1.Value
        M_V_2.Value = M_0_2.Value + M_5_2.Value + M_10_2.Value + M_18_2.Value
        M_V_3.Value = M_0_3.Value + M_5_3.Value + M_10_3.Value + M_18_3.Value
        M_V_4.Value = M_0_4.Value + M_5_4.Value + M_10_4.Value + M_18_4.Value


    End Sub

    Private Sub M_0_4_Leave(sender As Object, e As EventArgs) Handles M_0_4.Leave
        ' This path runs when the supplier box is unchecked. The 0% gross entered by the user
        ' becomes the base, and the margin is base minus purchase amount, computed without rumb.
        ' For example, gross 1200 against purchase 1000 gives margin 200.
        If (chk_Dobavuvac_NeeDDV.Checked = False) Then
            If M_0_4.Value > 0 And txt_nab_0_1.Value > 0 Then
                M_0_3.Value = 0
                M_0_2.Value = M_0_4.Value
                M_0_1.Value = M_0_4.Value - txt_nab_0_1.Value
            Else
                M_0_1.Value = 0
                M_0_2.Value = 0
                M_0_3.Value = 0
                M_0_4.Value = 0
            End If

            ' MARGINA 0%
            If (M_0_1.Value < 0) Then
                M_0_1.Appearance.BackColor = Color.LightSalmon
                M_0_2.Appearance.BackColor = Color.LightSalmon
                M_0_3.Appearance.BackColor = Color.LightSalmon
                M_0_4.Appearance.BackColor = Color.LightSalmon
            ElseIf M_0_1.Value > 0 Then
                M_0_1.Appearance.BackColor = Color.LightGreen
                M_0_2.Appearance.BackColor = Color.LightGreen
                M_0_3.Appearance.BackColor = Color.LightGreen
                M_0_4.Appearance.BackColor = Color.LightGreen
            End If

            ' Only the 0% row changes here, but all four totals are recomputed.
            _Shumat_Gjithsejt()
        Else
            ' With the box checked, every row is recomputed from its gross value instead of the 0%
            ' row alone.
            _kalkulo_dob_pa_ddv()
        End If
    End Sub

    ''' <summary>
    ''' Treats column 4 of each row as tax-inclusive and backs out base and tax: base = gross / (1 +
    ''' rate), and tax = gross − base. For example, an 18% gross of 1180 gives base 1000 and tax
    ''' 180. No rumb call or coloring is applied on this path.
    ''' </summary>
    Public Sub _kalkulo_dob_pa_ddv()
        If chk_Dobavuvac_NeeDDV.Checked = True Then
            Dim pk_05, pk_0, pk_10, pk_18 As Double
            Dim rab As Double = 0.0R
            Try
                pk_0 = 0.0R
                pk_05 = 0.0R
                pk_10 = 0.0R
                pk_18 = 0.0R
                ' The totals are set directly here and not through _Shumat_Gjithsejt, because the
                ' margin column is filled last using the base total.
                M_V_4.Value = M_0_4.Value + M_5_4.Value + M_10_4.Value + M_18_4.Value

                'MARGINA 0%
                M_0_3.Value = 0
                M_5_3.Value = M_5_4.Value - (M_5_4.Value / 1.05)
                M_10_3.Value = M_10_4.Value - (M_10_4.Value / 1.1)
                M_18_3.Value = M_18_4.Value - (M_18_4.Value / 1.18)
                M_V_3.Value = M_0_3.Value + M_5_3.Value + M_10_3.Value + M_18_3.Value


                M_0_2.Value = M_0_4.Value
                M_5_2.Value = M_5_4.Value / 1.05
                M_10_2.Value = M_10_4.Value / 1.1
                M_18_2.Value = M_18_4.Value / 1.18
                M_V_2.Value = M_0_2.Value + M_5_2.Value + M_10_2.Value + M_18_2.Value


                'PROCENTOT
                If M_V_2.Value <> 0 Then
                    pk_0 = (M_0_2.Value / M_V_2.Value) * 100
                    pk_05 = (M_5_2.Value / M_V_2.Value) * 100
                    pk_10 = (M_10_2.Value / M_V_2.Value) * 100
                    pk_18 = (M_18_2.Value / M_V_2.Value) * 100
                End If

                'RABATOT
                rab = M_V_2.Value - txt_IznosFaktura.Value

                'PRESMETKA NA RABAT
                M_0_1.Value = (pk_0 * rab) / 100
                M_5_1.Value = (pk_05 * rab) / 100
                M_10_1.Value = (pk_10 * rab) / 100
                M_18_1.Value = (pk_18 * rab) / 100
                M_V_1.Value = M_0_1.Value + M_5_1.Value + M_10_1.Value + M_18_1.Value
            Catch ex As Exception
                ' Any exception is shown in full text in a message box, and the fields assigned
                ' before the failure keep their new values.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
End Class
