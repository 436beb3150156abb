Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports System.Management
Imports Infragistics.Win
Imports MySql.Data.MySqlClient


Partial Public Class MatEX_PLT_Stavki
    Inherits Form

    ''' <summary>
    ''' Shows the selected row's price summary below the grid. Row must be a valid row index. With
    ''' no rows at all the summary is cleared to zero instead.
    ''' </summary>
    Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                ' Option Compare Text makes these language checks ignore case. Any language other
                ' than the three listed falls back to the Macedonian label.
                If Funkcionet_Perbashketa._gjuha() = "mk" Then
                    GRP_BOX.Text = "Rbr.: " & DG(0, Row).Value & " BC: " & DG(27, Row).Value & " ЕдМера:" & DG(3, Row).Value

                ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                    GRP_BOX.Text = "Rbr.: " & DG(0, Row).Value & "BC: " & DG(27, Row).Value & " Njësia:" & DG(3, Row).Value

                ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                    GRP_BOX.Text = "Rbr.: " & DG(0, Row).Value & "BC: " & DG(27, Row).Value & " :" & DG(3, Row).Value

                Else
                    GRP_BOX.Text = "Rbr.: " & DG(0, Row).Value & "BC: " & DG(27, Row).Value & " ЕдМера:" & DG(3, Row).Value

                End If
                A_Cena.Value = DG(5, Row).Value
                ' Column 8 is divided by the quantity in column 4. A zero, empty or non-numeric
                ' quantity shows a discount of zero.
                If IsNumeric(DG(4, Row).Value) AndAlso DG(4, Row).Value <> 0 Then
                    A_Rabat.Value = DG(8, Row).Value / DG(4, Row).Value
                Else
                    A_Rabat.Value = 0
                End If
                a_CenaBezDDV.Value = DG(9, Row).Value
                A_IznosDDV.Value = DG(13, Row).Value
                ' Unit cost plus input VAT per unit. Both "with VAT" boxes always get the same
                ' figure.
                A_CenaSoDDV.Value = DG(9, Row).Value + DG(13, Row).Value
                A_CenaSoDDV2.Value = DG(9, Row).Value + DG(13, Row).Value
                A_Marzha_Per.Value = DG(16, Row).Value
                A_Prod_cenabezDDV.Value = DG(18, Row).Value
                A_Prod_IznosDDV.Value = DG(21, Row).Value
                A_Prod_Iznos_SoDDV.Value = DG(19, Row).Value
            Catch ex As Exception

            End Try
        Else
            GRP_BOX.Text = ""
            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
            A_CenaSoDDV2.Value = 0
            A_Marzha_Per.Value = 0
            A_Prod_cenabezDDV.Value = 0
            A_Prod_IznosDDV.Value = 0
            A_Prod_Iznos_SoDDV.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Recalculates one grid row in two stages. The source account (first three characters of
    ''' txt_PR1_konto) sets cost, discount and input VAT. The target account (first three characters
    ''' of txt_Dob_Konto) then sets selling price, output VAT and margin. The second stage reads
    ''' M_Edin_Cena_Bez_DDV and M_edin_cena_So_DDV from the first, so the order must stay.
    ''' </summary>
    Public Sub Matematika_4_5_7_Prenos(ByVal row As Integer)
        Dim konto_Pri As String
        Dim konto_Dob As String
        ' Substring(0, 3) throws when the account text has fewer than three characters. This is
        ' outside any Try, so the exception reaches the caller and the row is not updated.
        konto_Pri = txt_PR1_konto.Text.Substring(0, 3)
        konto_Dob = txt_Dob_Konto.Text.Substring(0, 3)
        ' Read before the branches, as the quantity is written back whatever the source prefix. A
        ' stage whose prefix matches none of the five accounts keeps the row's own cells for its
        ' fields, so nothing of a row computed earlier is written into this one.
        M_kolicina = DG(4, row).Value
        If konto_Pri = "663" Then
            Try
                'интерни пренос од робен магацин 1 на робен магацин 2 (део од цената ; стапка на ДДВ се зема од цена со ДДВ од магацин 2)
                M_Stapka_DDV = DG(15, row).Value
                M_Troshok = DG(37, row).Value
                M_kolicina = DG(4, row).Value
                M_Rabatposto = DG(7, row).Value
                '--------------------------------------------------
                M_cena_bez_DDV = DG(5, row).Value
                ' Example: price 100 at 18% VAT gives 118.
                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                ' Unit cost is price minus discount plus the per-unit cost from column 37.
                ' Example: 100 with 10% discount and cost 2 gives 100 - 10 + 2 = 92.
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok


                ' When Opt_DobDDV is 0 no VAT is added. The "with VAT" figures equal the net ones
                ' and input VAT is zero.
                If Opt_DobDDV.Value = 0 Then
                    '1:Единечна цена со ДДВ 
                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV 'prva EDINECNA SO DDV 
                    '----------------------------------------
                Else
                    '1'Единечна сјо ДДВ вора
                    M_edin_cena_So_DDV = (M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100) + M_Edin_Cena_Bez_DDV 'druga EDINECNA SO DDV 
                    '-----------------------
                End If
                ' Example: 92 × 5 = 460 net. With 18% VAT the amount becomes 542.8 and input VAT
                ' per unit 16.56.
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina


                If Opt_DobDDV.Value = 0 Then
                    M_Iznos_So_DDV = M_Iznos_BezDDV 'prva IZNOS SO DDV 
                Else
                    '5:Износ СО ДДВ
                    M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV 'druga IZNOS SO DDV 
                End If

                If Opt_DobDDV.Value = 0 Then
                    M_DDV_Ed_Cena_Vlezen = 0 'vtora M_DDV_Ed_Cena_Vlezen  ddvvlez
                Else

                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                End If
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina 'IZNOS DA[N OD IZNOS BEX DA I SO DDV 
                '================================================================================

            Catch ex As Exception
                Exit Sub
            End Try
        ElseIf konto_Pri = "633" Then
            '11: way Mal za interen Prenos od Dobaven na Prodaven - Prenesen se MAL so POSLEDNATA PRODAJNA CENA SO DDV
            Try 'interni prenos od za dobavuvanje na prodavnica (desna hema)

                M_Stapka_DDV = DG(15, row).Value
                ' Unlike the 663 branch, which always starts from column 5, this branch and the
                ' 660, 310 and 630 branches start from column 6 when Opt_DobDDV is 0.
                If Opt_DobDDV.Value = 0 Then
                    M_cena_bez_DDV = DG(6, row).Value
                Else
                    M_cena_bez_DDV = DG(5, row).Value 'ЕВЕНТУАЛЕН НЕТОРЕДУВАЊЕ
                End If
                M_Troshok = DG(37, row).Value
                M_kolicina = DG(4, row).Value
                M_Rabatposto = DG(7, row).Value
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100 '------------------------------------------------------------
                '3:Цена СО ДДВ
                'zhirata i radio nisto---Може да се смени ставката на ДДВ 
                If Opt_DobDDV.Value = 0 Then
                    M_Cena_SO_DDV = M_cena_bez_DDV
                Else
                    M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                End If

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                If Opt_DobDDV.Value = 0 Then
                    '1:Единечна цена со ДДВ (nb ali si ja smeni stavkata da smeni i nea)
                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                Else
                    '1'Единечна сјо ДДВ вора
                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                End If
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                If Opt_DobDDV.Value = 0 Then
                    M_Iznos_So_DDV = M_Iznos_BezDDV 'prva IZNOS SO DDV 
                Else
                    'Износ СО ДДВ
                    M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV 'druga IZNOS SO DDV 
                End If

                If Opt_DobDDV.Value = 0 Then
                    M_DDV_Ed_Cena_Vlezen = 0 'vtora M_DDV_Ed_Cena_Vlezen  e za prazno 
                Else
                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100) 'treta e za druga opcija e M_DDV_Ed_Cena_Vlezen
                End If
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina  'IZNOS DA[N OD IZNOS BEX DA I SO DDV 
                '================================================================================

            Catch ex As Exception
                Exit Sub
            End Try
        ElseIf konto_Pri = "660" Then 'way Maloo- Nabavna cena na Magacin (sredina), Dobavuvanje Desna Hema- Potvrda
            Try
                M_Stapka_DDV = DG(15, row).Value
                If Opt_DobDDV.Value = 0 Then
                    M_cena_bez_DDV = DG(6, row).Value 'ЕВЕНТУАЛЕН НЕТОРЕДУВАЊЕ
                Else
                    M_cena_bez_DDV = DG(5, row).Value
                End If
                M_Troshok = DG(37, row).Value
                M_kolicina = DG(4, row).Value
                M_Rabatposto = DG(7, row).Value

                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                '-----------------------------------------------------------------
                If Opt_DobDDV.Value = 0 Then
                    ' Both branches assign the same value here, so Opt_DobDDV changes nothing for
                    ' account 660. The price "with VAT" is the price before discount and
                    ' cost, and input VAT is always zero.
                    M_Cena_SO_DDV = M_cena_bez_DDV
                Else
                    M_Cena_SO_DDV = M_cena_bez_DDV
                End If

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                If Opt_DobDDV.Value = 0 Then
                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                Else
                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                End If

                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                If Opt_DobDDV.Value = 0 Then
                    M_Iznos_So_DDV = M_Iznos_BezDDV 'prva IZNOS SO DDV 
                Else
                    M_Iznos_So_DDV = M_Iznos_BezDDV
                End If


                If Opt_DobDDV.Value = 0 Then
                    M_DDV_Ed_Cena_Vlezen = 0 'vtora M_DDV_Ed_Cena_Vlezen 2
                Else

                    M_DDV_Ed_Cena_Vlezen = 0
                End If
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                '================================================================================

            Catch ex As Exception
                Exit Sub
            End Try
        ElseIf konto_Pri = "310" Then
            '21: Mal za Interen Prenos od Prodavnica na Prodavnica - Pri Poptavka i Interen Prenos i od Primarna Dostavnica (Sredina) i od Prodavnica od Dobavuvanje (Sredina)
            Try 'interni prenos od prodavnica na prodavnica (GOTOVO))
                M_Stapka_DDV = DG(15, row).Value
                If Opt_DobDDV.Value = 0 Then
                    M_cena_bez_DDV = DG(6, row).Value 'ЕВЕНТУАЛЕН НЕТОРЕДУВАЊЕ
                Else
                    M_cena_bez_DDV = DG(5, row).Value
                End If
                M_Troshok = DG(37, row).Value
                M_kolicina = DG(4, row).Value
                M_Rabatposto = DG(7, row).Value
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                ' As for account 660, both options give the same result here, and the input VAT
                ' amount is always zero.
                If Opt_DobDDV.Value = 0 Then

                    M_Cena_SO_DDV = M_cena_bez_DDV
                Else
                    M_Cena_SO_DDV = M_cena_bez_DDV
                End If

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                If Opt_DobDDV.Value = 0 Then
                    M_edin_cena_So_DDV = M_cena_bez_DDV
                Else
                    M_edin_cena_So_DDV = M_cena_bez_DDV
                End If
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Iznos_BezDDV 'если уваживаш ДДВ kpimo uvazuvame od prmarna sredina  iznos so DDV
                M_DDV_Ed_Cena_Vlezen = 0
                M_DDV_Iznos_Vlezen = 0
            Catch ex As Exception
                Exit Sub
            End Try

        ElseIf konto_Pri = "630" Then
            '20:Mal За Н. Преносници Од Робен Магацин на Примарна Дост.
            Try 'interni prenos od za dobavuvanje na prodavnica (desna hema)
                M_Stapka_DDV = DG(15, row).Value
                If Opt_DobDDV.Value = 0 Then
                    M_cena_bez_DDV = DG(6, row).Value
                Else
                    M_cena_bez_DDV = DG(5, row).Value 'ЕВЕНТУАЛЕН НЕТОРЕДУВАЊЕ
                End If

                M_Troshok = DG(37, row).Value
                M_kolicina = DG(4, row).Value
                M_Rabatposto = DG(7, row).Value
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100 '------------------------------------------------------------
                '3:Цена СО ДДВ
                'zhirata i radio nisto---Може да се смени ставката на ДДВ 
                If Opt_DobDDV.Value = 0 Then
                    M_Cena_SO_DDV = M_cena_bez_DDV
                Else
                    M_Cena_SO_DDV = M_cena_bez_DDV
                End If

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                If Opt_DobDDV.Value = 0 Then
                    '1:Единечна цена со ДДВ (nb ali si ja smeni stavkata da smeni i nea)
                    M_edin_cena_So_DDV = M_cena_bez_DDV
                Else
                    '1'Единечна сјо ДДВ вора
                    M_edin_cena_So_DDV = M_cena_bez_DDV
                End If
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Iznos_BezDDV 'prva IZNOS SO DDV 
                M_DDV_Ed_Cena_Vlezen = 0
                M_DDV_Iznos_Vlezen = 0
            Catch ex As Exception
                Exit Sub
            End Try
        Else
            M_cena_bez_DDV = NotNUmber(DG(5, row).Value, 0)
            M_Cena_SO_DDV = NotNUmber(DG(6, row).Value, 0)
            M_Rabatposto = NotNUmber(DG(7, row).Value, 0)
            M_Rabatden = NotNUmber(DG(8, row).Value, 0)
            M_Edin_Cena_Bez_DDV = NotNUmber(DG(9, row).Value, 0)
            M_edin_cena_So_DDV = NotNUmber(DG(10, row).Value, 0)
            M_Iznos_BezDDV = NotNUmber(DG(11, row).Value, 0)
            M_Iznos_So_DDV = NotNUmber(DG(12, row).Value, 0)
            M_DDV_Ed_Cena_Vlezen = NotNUmber(DG(13, row).Value, 0)
            M_DDV_Iznos_Vlezen = NotNUmber(DG(14, row).Value, 0)
            M_Troshok = NotNUmber(DG(37, row).Value, 0)
        End If
        '------------------END-------------------------
        '=========================================================================================
        If konto_Dob = "663" Then
            Try

                M_ProdCenaBezDDV = DG(30, row).Value
                M_Prod_CenaSODDV = DG(31, row).Value
                '34:Производна Цена со ДДВ 
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina 'Prodazna vrednost so DDV
                ' Output VAT per unit is the difference between the selling prices in columns 31
                ' and 30. Example: 118 - 100 = 18, times quantity 5 gives 90.
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                'Maloo za Interen prenos od 2 Operacii 'drug prenos vo Pri Poptavka!!!!!!!!!!!!!!
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' Margin percent is taken over unit cost. Example: selling 115 against cost 92
                ' gives (11500 - 9200) / 92 = 25. A zero unit cost gives no meaningful percentage.
                ' If that raises an exception, the Catch keeps the previous M_Marza_Pos.
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf konto_Dob = "633" Then
            Try 'interni prenos od za dobavuvanje planirana na prodavnica i realizirana na prodavnica (desna hema)

                M_ProdCenaBezDDV = DG(30, row).Value
                M_Prod_CenaSODDV = DG(31, row).Value
                '34:Производна Цена со ДДВ 
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina 'Prodazna vrednost so DDV
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                'Maloo za Interen prenos od 2 Operacii 'drug prenos vo Pri Poptavka!!!!!!!!!!!!!!
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try

        ElseIf konto_Dob = "660" Then 'way Maloo- Nabavna cena na Magacin (sredina), Dobavuvanje Desna Hema- Potvrda
            Try
                M_ProdCenaBezDDV = DG(30, row).Value
                M_Prod_CenaSODDV = DG(31, row).Value
                '34:Производна Цена со ДДВ 
                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                    M_ProdCenaBezDDV = DG(30, row).Value
                    M_Prod_CenaSODDV = DG(31, row).Value
                Else
                    M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                    M_Prod_CenaSODDV = M_edin_cena_So_DDV
                End If
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina 'Prodazna vrednost so DDV
                ' For targets 660, 310 and 630 output VAT is always zero, whatever columns 30 and
                ' 31 hold.
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                'Maloo za Interen prenos od 2 Operacii 'drug prenos vo Pri Poptavka!!!!!!!!!!!!!!
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf konto_Dob = "310" Then
            Try 'interni prenos od za dobavuvanje planirana na prodavnica i realizirana na prodavnica (desna hema)

                M_ProdCenaBezDDV = DG(30, row).Value
                M_Prod_CenaSODDV = DG(31, row).Value
                '34:Производна Цена со ДДВ 
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina 'Prodazna vrednost so DDV
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                'Maloo za Interen prenos od 2 Operacii 'drug prenos vo Pri Poptavka!!!!!!!!!!!!!!
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf konto_Dob = "630" Then
            Try 'interni prenos od za dobavuvanje planirana na prodavnica i realizirana na prodavnica (desna hema)

                M_ProdCenaBezDDV = DG(30, row).Value
                M_Prod_CenaSODDV = DG(31, row).Value
                '34:Производна Цена со ДДВ 
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina 'Prodazna vrednost so DDV
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                'Maloo za Interen prenos od 2 Operacii 'drug prenos vo Pri Poptavka!!!!!!!!!!!!!!
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        Else
            M_Marza_Pos = NotNUmber(DG(16, row).Value, 0)
            M_Marza_Den = NotNUmber(DG(17, row).Value, 0)
            M_ProdCenaBezDDV = NotNUmber(DG(18, row).Value, 0)
            M_Prod_CenaSODDV = NotNUmber(DG(19, row).Value, 0)
            M_Prod_IznosSoDDV = NotNUmber(DG(20, row).Value, 0)
            M_DDVEdinCena_Izlez = NotNUmber(DG(21, row).Value, 0)
            M_DDV_Iznos_Izlez = NotNUmber(DG(22, row).Value, 0)
        End If
        ' Every computed field is written back through NUmDec2 with 3, including quantity and
        ' cost, which were read from these same cells.
        DG(4, row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 3)
        DG(5, row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bez_DDV, 3)
        DG(6, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Cena_SO_DDV, 3)
        DG(7, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabatposto, 3)
        DG(8, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabatden, 3)
        DG(9, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Edin_Cena_Bez_DDV, 3)
        DG(10, row).Value = Funkcionet_Perbashketa.NUmDec2(M_edin_cena_So_DDV, 3)
        DG(11, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_BezDDV, 3)
        DG(12, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_So_DDV, 3)
        DG(13, row).Value = Funkcionet_Perbashketa.NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
        DG(14, row).Value = Funkcionet_Perbashketa.NUmDec2(M_DDV_Iznos_Vlezen, 3)
        DG(16, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Marza_Pos, 3)
        DG(17, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Marza_Den, 3)
        DG(18, row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCenaBezDDV, 3)
        DG(19, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_CenaSODDV, 3)
        DG(20, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_IznosSoDDV, 3)
        DG(21, row).Value = Funkcionet_Perbashketa.NUmDec2(M_DDVEdinCena_Izlez, 3)
        DG(22, row).Value = Funkcionet_Perbashketa.NUmDec2(M_DDV_Iznos_Izlez, 3)
        DG(37, row).Value = Funkcionet_Perbashketa.NUmDec2(M_Troshok, 3)
        ' A negative money margin marks the selling columns 16 to 22 in salmon. Otherwise they are
        ' reset to light grey, so a row that is later corrected loses the mark.
        If M_Marza_Den < 0 Then
            DG(16, row).Style.BackColor = Color.LightSalmon
            DG(17, row).Style.BackColor = Color.LightSalmon
            DG(18, row).Style.BackColor = Color.LightSalmon
            DG(19, row).Style.BackColor = Color.LightSalmon
            DG(20, row).Style.BackColor = Color.LightSalmon
            DG(21, row).Style.BackColor = Color.LightSalmon
            DG(22, row).Style.BackColor = Color.LightSalmon
        Else
            DG(16, row).Style.BackColor = Color.LightGray
            DG(17, row).Style.BackColor = Color.LightGray
            DG(18, row).Style.BackColor = Color.LightGray
            DG(19, row).Style.BackColor = Color.LightGray
            DG(20, row).Style.BackColor = Color.LightGray
            DG(21, row).Style.BackColor = Color.LightGray
            DG(22, row).Style.BackColor = Color.LightGray
        End If


    End Sub

    ''' <summary>
    ''' Document value is the sum of quantity (column 4) times column 6 over all rows, skipping rows
    ''' whose quantity or column 6 is not numeric. Example: 2 × 118 + 3 × 10 = 266. No rows gives 0.
    ''' </summary>
    Public Function KtheVleren() As Double
        KtheVleren = 0
        Try
            For i = 0 To DG.Rows.Count - 1
                ' Rows whose quantity or column 6 is not numeric are skipped.
                If IsNumeric(DG(4, i).Value) AndAlso IsNumeric(DG(6, i).Value) Then
                    KtheVleren = KtheVleren + DG(4, i).Value * DG(6, i).Value
                End If

            Next
        Catch ex As Exception

        End Try
    End Function

End Class
