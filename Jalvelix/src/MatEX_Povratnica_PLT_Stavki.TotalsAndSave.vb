' Computes per-row sale prices, tax and margin in the DG grid, rolls every row up into the form's
' summary fields, writes item lines into the mat_stavki_Out table, and drives the save button.
' Matematika_DDVMK_19 reads tax rate, quantity, unit cost and gross sale price from one row and
' writes the derived values back into columns 16 to 22. mat_Shumat_Gjithsej then walks all rows
' and multiplies per-unit columns by quantity. Those columns include 17, 18 and 21, which the row
' calculation fills, so rows should be recalculated before the totals are taken. The DG grid and
' the M_ working values are shared between the first two methods, while Insert_Incizo_Stavki
' touches neither and Krijo_FID builds a time-based identifier string.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Imports Microsoft.Office.Interop.Excel

Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Drawing

Imports Infragistics.Documents.Excel

Imports BarcodeLib

Imports System.Math

Imports IniFileCs


Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recalculates one grid row, given by its index Row, from four input columns: 15 tax rate in
    ''' percent, 4 quantity, 9 unit cost without tax and 19 sale price with tax. The branch is
    ''' chosen by the first three characters of Par_Pr1; any prefix other than "663" or "660"
    ''' matches no Case and leaves the row untouched. Results are held in M_ values declared outside
    ''' this method, so they still carry the last row's figures after it returns.
    ''' </summary>
    Sub Matematika_DDVMK_19(ByVal Row As Integer)
        ' The "0" and "1" branches run the same statements; any other setting value matches
        ' neither, and the method then does nothing. Option Compare Text makes these string
        ' matches case-insensitive.
        Select Case My.Settings.Firma_EdbMK
            Case Is = "0"
                ' For a String, = Nothing is also true for an empty string, so both exit here. A
                ' non-empty value shorter than three characters reaches Substring outside any Try
                ' and throws ArgumentOutOfRangeException to the caller.
                If Par_Pr1 = Nothing Then
                    Exit Sub
                Else
                    Select Case Par_Pr1.Substring(0, 3)
                        Case "663"
                            ' mala prodazba 
                            Try
                                ' Cell values are converted implicitly to the M_ variables' types.
                                ' A DBNull or non-numeric cell throws here, and the empty Catch
                                ' swallows it with no message, so the row keeps its previous
                                ' columns 16 to 22.
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                                M_Prod_CenaSODDV = DG.Item(19, Row).Value


                                ' Removes tax from the gross price. With rate 18 and column 19 =
                                ' 118, 118 / (0.18 + 1) = 100 net per unit, and quantity 3 gives
                                ' M_Prod_IznosSoDDV = 354.
                                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' Tax per unit is gross minus net, 118 - 100 = 18, and the tax
                                ' amount for quantity 3 is 54.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                ' Margin per unit is net sale price minus cost. With cost 80 it is
                                ' 100 - 80 = 20, and a negative result triggers the salmon
                                ' highlight below.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                ' With a unit cost of zero or less, M_Marza_Pos is set to zero, so
                                ' column 16 gets zero for this row.
                                M_Marza_Pos = 0
                                If M_Edin_Cena_Bez_DDV > 0 Then
                                    ' Markup on cost in percent: (100*100 - 100*80) / 80 = 25 for
                                    ' the example figures.
                                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                                End If

                                ' Column 19 is written back unchanged, so it remains the input for
                                ' the next recalculation. Of the outputs, mat_Shumat_Gjithsej
                                ' later reads columns 17, 18 and 21.
                                DG.Item(16, Row).Value = M_Marza_Pos
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                ' Colours all seven output cells: LightSalmon when the row sells
                                ' below cost, otherwise LightGray. The LightGray branch also
                                ' clears an earlier salmon mark once the margin is zero or
                                ' positive. Exit Sub only ends the method where it would end
                                ' anyway.
                                If M_Marza_Den < 0 Then
                                    DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                    Exit Sub
                                Else
                                    DG.Item(16, Row).Style.BackColor = Color.LightGray
                                    DG.Item(17, Row).Style.BackColor = Color.LightGray
                                    DG.Item(18, Row).Style.BackColor = Color.LightGray
                                    DG.Item(19, Row).Style.BackColor = Color.LightGray
                                    DG.Item(20, Row).Style.BackColor = Color.LightGray
                                    DG.Item(21, Row).Style.BackColor = Color.LightGray
                                    DG.Item(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception
                            End Try
                        ' Same steps as "663", except that tax per unit and tax amount are forced
                        ' to zero. Column 18 is still the price with the row's rate removed, so
                        ' 118 at 18 percent still shows 100 net, while columns 21 and 22 hold
                        ' zero.
                        Case "660"
                            Try
                                ' teska prodazba
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                                M_Prod_CenaSODDV = DG.Item(19, Row).Value

                                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' With column 21 at zero, these rows add nothing to the per-rate
                                ' output tax totals in mat_Shumat_Gjithsej or to the tax part of
                                ' V_Vkupno.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                M_Marza_Pos = 0
                                If M_Edin_Cena_Bez_DDV > 0 Then
                                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                                End If

                                DG.Item(16, Row).Value = M_Marza_Pos
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                If M_Marza_Den < 0 Then
                                    DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                    Exit Sub
                                Else
                                    DG.Item(16, Row).Style.BackColor = Color.LightGray
                                    DG.Item(17, Row).Style.BackColor = Color.LightGray
                                    DG.Item(18, Row).Style.BackColor = Color.LightGray
                                    DG.Item(19, Row).Style.BackColor = Color.LightGray
                                    DG.Item(20, Row).Style.BackColor = Color.LightGray
                                    DG.Item(21, Row).Style.BackColor = Color.LightGray
                                    DG.Item(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception
                            End Try
                    End Select
                End If
            ' Statement for statement identical to the "0" branch. A change to the pricing steps
            ' has to be made in both branches for the two setting values to behave alike.
            Case Is = "1"
                If Par_Pr1 = Nothing Then
                    Exit Sub
                Else
                    Select Case Par_Pr1.Substring(0, 3)
                        Case "663"
                            ' mala prodazba 
                            Try
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                                M_Prod_CenaSODDV = DG.Item(19, Row).Value

                                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                M_Marza_Pos = 0
                                If M_Edin_Cena_Bez_DDV > 0 Then
                                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                                End If

                                DG.Item(16, Row).Value = M_Marza_Pos
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                If M_Marza_Den < 0 Then
                                    DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                    Exit Sub
                                Else
                                    DG.Item(16, Row).Style.BackColor = Color.LightGray
                                    DG.Item(17, Row).Style.BackColor = Color.LightGray
                                    DG.Item(18, Row).Style.BackColor = Color.LightGray
                                    DG.Item(19, Row).Style.BackColor = Color.LightGray
                                    DG.Item(20, Row).Style.BackColor = Color.LightGray
                                    DG.Item(21, Row).Style.BackColor = Color.LightGray
                                    DG.Item(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception
                            End Try
                        ' Zero-tax case for this setting value, matching the "660" case of the "0"
                        ' branch.
                        Case "660"
                            Try
                                ' teska prodazba
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                                M_Prod_CenaSODDV = DG.Item(19, Row).Value

                                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                M_Marza_Pos = 0
                                If M_Edin_Cena_Bez_DDV > 0 Then
                                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                                End If

                                DG.Item(16, Row).Value = M_Marza_Pos
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                If M_Marza_Den < 0 Then
                                    DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                    DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                    Exit Sub
                                Else
                                    DG.Item(16, Row).Style.BackColor = Color.LightGray
                                    DG.Item(17, Row).Style.BackColor = Color.LightGray
                                    DG.Item(18, Row).Style.BackColor = Color.LightGray
                                    DG.Item(19, Row).Style.BackColor = Color.LightGray
                                    DG.Item(20, Row).Style.BackColor = Color.LightGray
                                    DG.Item(21, Row).Style.BackColor = Color.LightGray
                                    DG.Item(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception
                            End Try
                    End Select
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Recomputes every summary field from the whole grid, with all sums starting at zero, so
    ''' nothing carries over between calls. Each row contributes per-unit column values times its
    ''' quantity in column 4. Rows are grouped by the tax rate in column 15 into 5 percent, 18
    ''' percent and zero-rate totals.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Dim V_Vlezen_18 As Double = 0
        Dim V_Vlezen_5 As Double = 0
        Dim V_Osnovica_18 As Double = 0
        Dim V_Osnovica_5 As Double = 0
        Dim V_Izlezen_Iznos_BezDDV As Double = 0
        Dim V_Izlezen_Iznos_SoDDV As Double = 0
        Dim V_Izlezen_Iznos_Rabat As Double = 0

        Dim V_Izlezen_Iznos_Rabat18 As Double = 0
        Dim V_Izlezen_Iznos_Rabat0 As Double = 0

        Dim V_vkupno_Marza As Double = 0
        Dim V_vkupno_Vkalk5 As Double = 0
        Dim V_vkupno_Vkalk18 As Double = 0
        Dim V_Vkupno_Vrednost_Nabavna As Double = 0

        Try
            V_Vlezen_18 = 0
            V_Vlezen_5 = 0
            V_Osnovica_18 = 0
            V_Osnovica_5 = 0
            V_Izlezen_Iznos_BezDDV = 0
            V_Izlezen_Iznos_SoDDV = 0
            V_Izlezen_Iznos_Rabat = 0
            V_Izlezen_Iznos_Rabat18 = 0
            V_vkupno_Marza = 0
            V_vkupno_Vkalk5 = 0
            V_vkupno_Vkalk18 = 0
            V_Vkupno_Vrednost_Nabavna = 0
            V_Izlezen_Iznos_Rabat0 = 0

            ' With zero rows the loop is skipped and every summary field below is set to zero.
            If DG.Rows.Count > 0 Then
                For i As Integer = 0 To DG.Rows.Count - 1
                    ' Rows whose column 1 is DBNull or equal to Nothing are skipped entirely,
                    ' including from the overall totals after the Select.
                    If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                        Continue For
                    End If

                    ' The rate is matched as a number. A row with any other rate lands in no rate
                    ' total but still adds to the overall net, gross, margin and column 18 plus 21
                    ' totals below.
                    Select Case DG.Item(15, i).Value
                        Case Is = 18
                            V_Vlezen_18 = V_Vlezen_18 + DG.Item(13, i).Value * DG.Item(4, i).Value
                            V_Osnovica_18 = V_Osnovica_18 + DG.Item(9, i).Value * DG.Item(4, i).Value
                            ' Column 8 times quantity feeds the discount total for the rate; each
                            ' rate keeps its own discount sum.
                            V_Izlezen_Iznos_Rabat18 = V_Izlezen_Iznos_Rabat18 + DG.Item(8, i).Value * DG.Item(4, i).Value
                            V_vkupno_Vkalk18 = V_vkupno_Vkalk18 + DG.Item(21, i).Value * DG.Item(4, i).Value

                        Case Is = 5
                            V_Vlezen_5 = V_Vlezen_5 + DG.Item(13, i).Value * DG.Item(4, i).Value
                            V_Osnovica_5 = V_Osnovica_5 + DG.Item(9, i).Value * DG.Item(4, i).Value
                            V_Izlezen_Iznos_Rabat = V_Izlezen_Iznos_Rabat + DG.Item(8, i).Value * DG.Item(4, i).Value
                            V_vkupno_Vkalk5 = V_vkupno_Vkalk5 + DG.Item(21, i).Value * DG.Item(4, i).Value

                        ' Zero-rate rows are pooled into the same input-tax, base and column 21
                        ' totals as 18 percent rows. Their column 8 discount goes to the separate
                        ' V_Izlezen_Iznos_Rabat0.
                        Case Is = 0
                            V_Vlezen_18 = V_Vlezen_18 + DG.Item(13, i).Value * DG.Item(4, i).Value
                            V_Osnovica_18 = V_Osnovica_18 + DG.Item(9, i).Value * DG.Item(4, i).Value
                            V_Izlezen_Iznos_Rabat0 = V_Izlezen_Iznos_Rabat0 + DG.Item(8, i).Value * DG.Item(4, i).Value
                            V_vkupno_Vkalk18 = V_vkupno_Vkalk18 + DG.Item(21, i).Value * DG.Item(4, i).Value

                    End Select
                    ' Overall totals across all rates. A row with quantity 2, column 9 = 100 and
                    ' column 10 = 118 adds 200 net and 236 gross.
                    V_Izlezen_Iznos_BezDDV = V_Izlezen_Iznos_BezDDV + DG.Item(9, i).Value * DG.Item(4, i).Value
                    V_Izlezen_Iznos_SoDDV = V_Izlezen_Iznos_SoDDV + DG.Item(10, i).Value * DG.Item(4, i).Value

                    ' Column 17 is the per-unit margin written by Matematika_DDVMK_19, so margin
                    ' 20 at quantity 2 adds 40. A row that was not recalculated contributes
                    ' whatever column 17 currently holds.
                    V_vkupno_Marza = V_vkupno_Marza + DG.Item(17, i).Value * DG.Item(4, i).Value

                    ' Adds net sale value plus output tax for the row: column 18 = 100 and column
                    ' 21 = 18 at quantity 2 add 236.
                    V_Vkupno_Vrednost_Nabavna = V_Vkupno_Vrednost_Nabavna + (DG.Item(18, i).Value * DG.Item(4, i).Value + DG.Item(21, i).Value * DG.Item(4, i).Value)
                Next
            End If

            ' Form fields are updated only after the loop completes. If any row throws, for
            ' example on a DBNull amount, none of them change and the Catch shows the exception
            ' text instead.
            txt_Iznos_Faktura_SoDDB.Value = V_Izlezen_Iznos_SoDDV
            txt_Iznos_faktura_Bez_DDV.Value = V_Izlezen_Iznos_BezDDV
            txt_Osnovica5.Value = V_Osnovica_5
            txt_Osnovica18.Value = V_Osnovica_18
            txt_Vlezen_5.Value = V_Vlezen_5
            txt_Vlezen_18.Value = V_Vlezen_18

            V_Vred_BezDDV.Value = V_Izlezen_Iznos_BezDDV
            ' V_Rabat combines the 5 percent, 18 percent and zero-rate discount totals.
            V_Rabat.Value = V_Izlezen_Iznos_Rabat + V_Izlezen_Iznos_Rabat18 + V_Izlezen_Iznos_Rabat0
            ' Subtracts only the 5 and 18 percent discounts; the zero-rate discount counts in
            ' V_Rabat but not here. Example: net 200, input tax 36 at 18 percent and discount 10
            ' give 200 + 0 + 36 - 10 = 226.
            V_Nab_Vred.Value = V_Izlezen_Iznos_BezDDV + V_Vlezen_5 + V_Vlezen_18 - (V_Izlezen_Iznos_Rabat18 + V_Izlezen_Iznos_Rabat)
            V_Marza.Value = V_vkupno_Marza
            V_Vkalk5.Value = V_vkupno_Vkalk5
            V_Vkalk18.Value = V_vkupno_Vkalk18
            V_Vkupno.Value = V_Vkupno_Vrednost_Nabavna


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one item line into mat_stavki_Out, one named parameter per column, on a connection
    ''' opened and disposed within the call. A failure shows the exception text and returns
    ''' normally, so the caller cannot tell that the line was not stored.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_Rok As Integer, _
                             ByVal Out_DatumDO As Date, ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, _
                             ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, _
                             ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, _
                             ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, _
                             ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal dataora As String)
        Try
            ' Using disposes both connection and command even when ExecuteNonQuery throws, before
            ' control reaches the Catch.
            Using Vcon As New MySqlConnection(My.Settings.DBConnStr)
            Using Kmd As New MySqlCommand
            Dim Upit As String
            Upit = "INSERT INTO mat_stavki_Out " _
                & "( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " _
                & " Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " _
                & " Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " _
                & " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " _
                & " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec " _
                & " )  VALUES (  " _
                & "@Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " _
                & " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv, " _
                & " @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen, " _
                & " @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " _
                & " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec " _
                & " ) "

            Vcon.Open()
            With Kmd
                .CommandText = Upit
                .Connection = Vcon
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' dataora is appended to the format pattern, not to the output, so its characters
                ' are read as date and time specifiers applied to Out_Datum. A value such as
                ' "HH:mm:ss" therefore yields Out_Datum's own time of day after the date.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " + dataora + ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' The due date is sent as text holding only the date, with no time part.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantity, prices, discounts, amounts, tax and rate are passed through NUmDec2
                ' with 4 before binding. Out_Usluga and the integer and text arguments are bound
                ' as received.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", NUmDec2(Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", NUmDec2(Out_DDVStapka, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                ' The record timestamp goes in as 24-hour text to the second. Every date parameter
                ' is sent as a formatted string rather than a Date value.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Format(Out_DateTimeRec, "yyyy-MM-dd HH:mm:ss"))
                .ExecuteNonQuery()
            End With
            ' Explicit close before End Using, which would also close the connection when
            ' disposing it.
            Vcon.Close()
            End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a yyyyMMddHHmmss string from the current local time by formatting with separators and
    ''' then removing the dashes, the space and the colons. Its resolution is one second, so calls
    ''' within the same second return equal strings.
    ''' </summary>
    Function Krijo_FID() As String
        Dim A As String
        A = Now.ToString("yyyy-MM-dd HH:mm:ss")
        A = A.Replace("-", "")
        A = A.Replace(" ", "")
        A = A.Replace(":", "")
        Return A
    End Function

    ''' <summary>
    ''' Save flow: Kontrollo must pass first, then Incizo_BTN_F9 runs with the wait cursor shown,
    ''' and the form closes after it returns.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Snimi.Click
        ' A failed check shows the bilingual warning and leaves the form open with nothing saved.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоците / Kontrolloni të dhënat  .. ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES  !!!! / ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Me.UseWaitCursor = True
        Call Incizo_BTN_F9()
        Me.UseWaitCursor = False
        ' The form closes whenever Incizo_BTN_F9 returns without throwing; nothing it does is
        ' checked here.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validation gate for the save button. As written it returns True for every call, so
    ''' Btn_Snimi_Click always proceeds to Incizo_BTN_F9.
    ''' </summary>
    Function Kontrollo() As Boolean
        Return True
    End Function

End Class
