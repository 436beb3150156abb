Option Compare Text

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

#Region " Variables "
    ''' <summary>
    ''' These fields are overwritten on every call of Matematika_DDVMK_4_7, so they hold values only
    ''' for the last row processed.
    ''' </summary>
    Private M_cena_bez_DDV As Double    'Promenlivi za vnesuvanje vo kniga
    Private M_kolicina As Double
    Private M_Rabatposto As Double
    Private M_Iznos_So_DDV As Double
    Private M_Rabatden As Double
    Private M_edin_cena_So_DDV As Double
    Private M_Edin_Cena_Bez_DDV As Double
    Private M_Iznos_BezDDV As Double
    Private M_DDV_Ed_Cena_Vlezen As Double
    Private M_DDV_Iznos_Vlezen As Double
    Private M_Stapka_DDV As Double
    Private M_Marza_Pos As Double
    Private M_Marza_Den As Double
    Private M_ProdCenaBezDDV As Double  'Promenlivi za izlez od kniga
    Private M_Prod_CenaSODDV As Double
    Private M_Prod_IznosSoDDV As Double
    Private M_DDVEdinCena_Izlez As Double
    Private M_DDV_Iznos_Izlez As Double
    Private M_Cena_SO_DDV As Double
#End Region
    ''' <summary>
    ''' Recalculates one row of DG in place. My.Settings.Firma_EdbMK selects the single-rate rules
    ''' (0) or the multi-rate rules (1); any other value does nothing. Within each set of rules, the
    ''' first three characters of Pr1 choose the "663" or "660" formulas. The class fields only
    ''' carry intermediate values and keep the figures of the last row processed, including partial
    ''' figures after a caught exception.
    ''' </summary>
    Public Sub Matematika_DDVMK_4_7(ByVal Row As Integer)
        ''ВНЕС НА ФАКТУРА - 663660 ***************************************************************************
        Select Case My.Settings.Firma_EdbMK
            ' Single-rate rules: VAT from column 15 is always added to the purchase price,
            ' whatever Opt_Dob_ddv holds.
            Case 0
                'МОНО стапки
                If Pr1 = Nothing Then Exit Sub
                ' Pr1 must hold at least three characters, because this Substring runs outside the
                ' Try blocks and a shorter value throws to the caller. Only the prefixes "663" and
                ' "660" are handled; any other prefix leaves the row untouched.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            ' All inputs are read before any cell is written, because columns 4, 5
                            ' and 7 are both read and rewritten. A cell that CDbl cannot convert,
                            ' such as an empty string or DBNull, throws here. So does an invalid
                            ' Row index. The Catch then shows the error, and as the branch ends before
                            ' anything is written, the row keeps its previous values.
                            M_Stapka_DDV = CDbl(DG(15, Row).Value)   'DDV vo procenti ODNOSNO  Stapka na DDV od Vlezniot ajtem
                            M_cena_bez_DDV = CDbl(DG(5, Row).Value)   'Cena pred popust
                            M_kolicina = CDbl(DG(4, Row).Value)    'Kolicina
                            M_Rabatposto = CDbl(DG(7, Row).Value)  'Rabat vo posto
                            M_ProdCenaBezDDV = CDbl(DG(30, Row).Value)  'Cena nabavna za principal ili product cena izlezna bez ddv
                            M_Prod_CenaSODDV = CDbl(DG(31, Row).Value)    'Cena izlezna So DDV
                            ' The discount is taken from the net price, and VAT is then applied
                            ' to the discounted net unit price. Example: price 100,
                            ' quantity 10, VAT 18, discount 10 gives discount 100, gross price
                            ' 118, net unit 90, gross unit 90 × 1.18 = 106.2, input VAT 16.2
                            ' per unit and 162 in total. A quantity of 0 makes the unit prices
                            ' 0/0, which gives NaN in Double rather than an exception, so the
                            ' Catch does not stop the later steps.
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            '***********SODDV bez popust*****VLEZ************
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            '***********BezDDV bez popust*****VLEZ***********
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            '***********BezDDV popust*****IZLEZ************
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            '*************IZNOS Vlez BEZ DDV*****************
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            '*************IZNOS Vlez SO DDV*****************
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            '********** Вoзврат DDV EC Вlez EC**********
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            '********** Вoзврат DDV Iznos Vlez**********
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '**********SODDV  s popust *****IZLEZ***********
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '**********Пресметка на ДДВ По ЕДИНИЧНА цена и по ИЗНОС ИЗЛЕЗ***********
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            '***********IZLEZEN IZNOS DDV****************
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            '***********Marzha Vo denari i posto*****
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin percent is a markup on the net unit cost, not on the sale
                            ' price. Example: sale net 120 and cost 90 give a margin of 30 and
                            ' (12000 - 9000) / 90 = 33.3333. A net unit cost of 0 makes this a
                            ' Double division by zero, which gives Infinity or NaN and no
                            ' exception.
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            'мало броеви 4
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)       'Това е за прикажи ги броевите 4 места после точка
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)

                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)

                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            '***********PROVERKA ZA NEGATIVEN PROFIT ****************
                            If M_Marza_Den < 0 Then    'Proverka za NEGATIVEN PROFIT
                                ' Columns 16 to 22 turn light salmon only when the money margin is
                                ' below zero. The Else sets them back to light gray, so a row that
                                ' becomes profitable again loses the warning. A margin of exactly
                                ' 0, or NaN, takes the gray branch.
                                DG(16, Row).Style.BackColor = Color.LightSalmon
                                DG(17, Row).Style.BackColor = Color.LightSalmon
                                DG(18, Row).Style.BackColor = Color.LightSalmon
                                DG(19, Row).Style.BackColor = Color.LightSalmon
                                DG(20, Row).Style.BackColor = Color.LightSalmon
                                DG(21, Row).Style.BackColor = Color.LightSalmon
                                DG(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG(16, Row).Style.BackColor = Color.LightGray
                                DG(17, Row).Style.BackColor = Color.LightGray
                                DG(18, Row).Style.BackColor = Color.LightGray
                                DG(19, Row).Style.BackColor = Color.LightGray
                                DG(20, Row).Style.BackColor = Color.LightGray
                                DG(21, Row).Style.BackColor = Color.LightGray
                                DG(22, Row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    ' The input side here matches "663", but output VAT per unit and in total is
                    ' forced to 0. The gross sale total still uses column 31, and the margin still
                    ' uses the net sale price from column 30.
                    Case "660"
                        Try

                            M_Stapka_DDV = CDbl(DG(15, Row).Value)   'DDV vo procenti ODNOSNO  Stapka na DDV od Vlezniot ajtem
                            M_cena_bez_DDV = CDbl(DG(5, Row).Value)   'Cena pred popust
                            M_kolicina = CDbl(DG(4, Row).Value)    'Kolicina
                            M_Rabatposto = CDbl(DG(7, Row).Value)  'Rabat vo posto
                            M_ProdCenaBezDDV = CDbl(DG(30, Row).Value) 'Cena nabavna za principal ili product cena izlezna bez ddv
                            M_Prod_CenaSODDV = CDbl(DG(31, Row).Value)    'Cena izlezna So DDV
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            '***********SODDV bez popust*****VLEZ************
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            '***********BezDDV bez popust*****VLEZ***********
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            '***********BezDDV popust*****IZLEZ************
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            '*************IZNOS Vlez BEZ DDV*****************
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            '*************IZNOS Vlez SO DDV*****************
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            '********** Вoзврат DDV EC Вlez EC**********
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            '********** Вoзврат DDV Iznos Vlez**********
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '*                   section Izlez         *
                            '**********SODDV  s popust *****IZLEZ***********
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '**********Пресметка на ДДВ По ЕДИНИЧНА цена и по ИЗНОС ИЗЛЕЗ***********
                            M_DDVEdinCena_Izlez = 0
                            '***********IZLEZEN IZNOS DDV****************
                            M_DDV_Iznos_Izlez = 0
                            '***********Marzha Vo denari i posto*****
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            'мало броеви 4
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)       'Това е за прикажи ги броевите 4 места после точка
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)

                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)

                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            '***********PROVERKA ZA NEGATIVEN PROFIT ****************
                            If M_Marza_Den < 0 Then    'Proverka za NEGATIVEN PROFIT
                                DG(16, Row).Style.BackColor = Color.LightSalmon
                                DG(17, Row).Style.BackColor = Color.LightSalmon
                                DG(18, Row).Style.BackColor = Color.LightSalmon
                                DG(19, Row).Style.BackColor = Color.LightSalmon
                                DG(20, Row).Style.BackColor = Color.LightSalmon
                                DG(21, Row).Style.BackColor = Color.LightSalmon
                                DG(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG(16, Row).Style.BackColor = Color.LightGray
                                DG(17, Row).Style.BackColor = Color.LightGray
                                DG(18, Row).Style.BackColor = Color.LightGray
                                DG(19, Row).Style.BackColor = Color.LightGray
                                DG(20, Row).Style.BackColor = Color.LightGray
                                DG(21, Row).Style.BackColor = Color.LightGray
                                DG(22, Row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                End Select
            ' Multi-rate rules: Opt_Dob_ddv decides whether VAT is added to the purchase price.
            Case 1
                'МУЛТИ стапки
                If Pr1 = Nothing Then Exit Sub
                ' Pr1 must hold at least three characters here too, because this Substring also
                ' runs outside the Try blocks.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            M_Stapka_DDV = CDbl(DG(15, Row).Value)   'DDV vo procenti ODNOSNO  Stapka na DDV od Vlezniot ajtem
                            M_cena_bez_DDV = CDbl(DG(5, Row).Value)   'Cena pred popust
                            M_kolicina = CDbl(DG(4, Row).Value)    'Kolicina
                            M_Rabatposto = CDbl(DG(7, Row).Value)  'Rabat vo posto
                            M_ProdCenaBezDDV = CDbl(DG(30, Row).Value)  'Cena nabavna za principal ili product cena izlezna bez ddv
                            M_Prod_CenaSODDV = CDbl(DG(31, Row).Value)    'Cena izlezna So DDV
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            '***********SODDV bez popust*****VLEZ************
                            If Opt_Dob_ddv.Value = 1 Then
                                ' Only a value of exactly 1 applies VAT; any other value leaves
                                ' the gross price equal to the net price.
                                M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            End If
                            '***********BezDDV bez popust*****VLEZ***********
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            '***********BezDDV popust*****IZLEZ************
                            If Opt_Dob_ddv.Value = 1 Then
                                ' Here VAT is applied to the discounted net unit price, as in the
                                ' single-rate branch. For price 100, quantity 10, VAT 18 and
                                ' discount 10, this gives 90 × 1.18 = 106.2.
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            End If
                            '*************IZNOS Vlez BEZ DDV*****************
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            '*************IZNOS Vlez SO DDV*****************
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            '********** Вoзврат DDV EC Вlez EC**********
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                ' With no VAT on the purchase, columns 13 and 14 show 0, and
                                ' column 12 equals column 11.
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If
                            '********** Вoзврат DDV Iznos Vlez**********
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            '**********SODDV  s popust *****IZLEZ***********
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '**********Пресметка на ДДВ По ЕДИНИЧНА цена и по ИЗНОС ИЗЛЕЗ***********
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            '***********IZLEZEN IZNOS DDV****************
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            '***********Marzha Vo denari i posto*****
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            'мало броеви 4
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)       'Това е за прикажи ги броевите 4 места после точка
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)

                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)

                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            '***********PROVERKA ZA NEGATIVEN PROFIT ****************
                            If M_Marza_Den < 0 Then    'Proverka za NEGATIVEN PROFIT
                                DG(16, Row).Style.BackColor = Color.LightSalmon
                                DG(17, Row).Style.BackColor = Color.LightSalmon
                                DG(18, Row).Style.BackColor = Color.LightSalmon
                                DG(19, Row).Style.BackColor = Color.LightSalmon
                                DG(20, Row).Style.BackColor = Color.LightSalmon
                                DG(21, Row).Style.BackColor = Color.LightSalmon
                                DG(22, Row).Style.BackColor = Color.LightSalmon
                                Exit Sub
                            Else
                                DG(16, Row).Style.BackColor = Color.LightGray
                                DG(17, Row).Style.BackColor = Color.LightGray
                                DG(18, Row).Style.BackColor = Color.LightGray
                                DG(19, Row).Style.BackColor = Color.LightGray
                                DG(20, Row).Style.BackColor = Color.LightGray
                                DG(21, Row).Style.BackColor = Color.LightGray
                                DG(22, Row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    ' The input side follows the multi-rate "663" rules, including Opt_Dob_ddv,
                    ' while output VAT is forced to 0 as in the single-rate "660" branch.
                    Case "660"
                        Try
                            M_Stapka_DDV = CDbl(DG(15, Row).Value)   'DDV vo procenti ODNOSNO  Stapka na DDV od Vlezniot ajtem
                            M_cena_bez_DDV = CDbl(DG(5, Row).Value)   'Cena pred popust
                            M_kolicina = CDbl(DG(4, Row).Value)    'Kolicina
                            M_Rabatposto = CDbl(DG(7, Row).Value)  'Rabat vo posto
                            M_ProdCenaBezDDV = CDbl(DG(30, Row).Value)  'Cena nabavna za principal ili product cena izlezna bez ddv
                            M_Prod_CenaSODDV = CDbl(DG(31, Row).Value)  'Cena izlezna So DDV
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            '***********SODDV bez popust*****VLEZ************
                            If Opt_Dob_ddv.Value = 1 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            End If
                            '***********BezDDV bez popust*****VLEZ***********
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            '***********BezDDV popust*****IZLEZ************
                            If Opt_Dob_ddv.Value = 1 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            End If
                            '*************IZNOS Vlez BEZ DDV*****************
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            '*************IZNOS Vlez SO DDV*****************
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            '********** Вoзврат DDV EC Вlez EC**********
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If
                            '********** Вoзврат DDV Iznos Vlez**********
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '**********SODDV  s popust *****IZLEZ***********
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '**********Пресметка на ДДВ По ЕДИНИЧНА цена и по ИЗНОС ИЗЛЕЗ***********
                            M_DDVEdinCena_Izlez = 0
                            '***********IZLEZEN IZNOS DDV****************
                            M_DDV_Iznos_Izlez = 0
                            '***********Marzha Vo denari i posto*****
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV

                            'мало броеви 4
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)       'Това е за прикажи ги броевите 4 места после точка
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)

                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)

                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            '***********PROVERKA ZA NEGATIVEN PROFIT ****************
                            If M_Marza_Den < 0 Then    'Proverka za NEGATIVEN PROFIT
                                DG(16, Row).Style.BackColor = Color.LightSalmon
                                DG(17, Row).Style.BackColor = Color.LightSalmon
                                DG(18, Row).Style.BackColor = Color.LightSalmon
                                DG(19, Row).Style.BackColor = Color.LightSalmon
                                DG(20, Row).Style.BackColor = Color.LightSalmon
                                DG(21, Row).Style.BackColor = Color.LightSalmon
                                DG(22, Row).Style.BackColor = Color.LightSalmon
                                Exit Sub
                            Else
                                DG(16, Row).Style.BackColor = Color.LightGray
                                DG(17, Row).Style.BackColor = Color.LightGray
                                DG(18, Row).Style.BackColor = Color.LightGray
                                DG(19, Row).Style.BackColor = Color.LightGray
                                DG(20, Row).Style.BackColor = Color.LightGray
                                DG(21, Row).Style.BackColor = Color.LightGray
                                DG(22, Row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                End Select
        End Select
    End Sub

End Class
