' Builds the accounting entries, the grid contents and the print run for this form, and asks
' before closing it. Update_Mbushe_DG reads stored lines from mat_stavki_out joined with art into
' DG, turning the negatively stored quantities and amounts positive and adding sale prices and
' margins. Kolona_Shuma totals a grid column per DDV rate. krijo_Nalog writes journal lines from
' the form's total fields. The print button saves through Incizo_BTN_F9 first and then prints. The
' konto text box is shared state: its full text filters the query and its first three characters
' choose the price columns.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Chooses the "660" or "663" set of entries in krijo_Nalog's first branch; any other value
    ''' writes no entries there.
    ''' </summary>
    Dim PLT_Tip As String

    ''' <summary>
    ''' Set by krijo_Nalog to the month of the posting date and passed as the order number of every
    ''' entry it writes.
    ''' </summary>
    Dim BR_NALOG As Integer


    ''' <summary>
    ''' Writes the journal lines through Funkcionet_Perbashketa.Krijo_stavka_Nalog, using the form's
    ''' computed totals rather than the grid. Every call uses 100, the same document title,
    ''' BR_NALOG, the day value from krijo_Dita_Fund and FID. Each amount goes through rumb and is
    ''' then multiplied by -1, so a total of 250 is written as -250.
    ''' </summary>
    Sub krijo_Nalog(ByVal BRDOK As Integer, ByVal FID As String)
        ' Because SMK is True, the Case SMK branch below is taken only when DDVMK is True.
        Dim SMK As Boolean = True

        Dim DateNalog As Date = CDate(cmb_Data.Value)
        Dim Pershkrim As String = "Фактура - " & txt_Faktura_BR.Text
        Dim BRDOK_Old As String = "Повратница Бр.: " & BRDOK

        ' A posting date of 15 March gives BR_NALOG = 3.
        BR_NALOG = DateNalog.Month

        ' An empty konto field stops the method before any entry is written, so nothing is posted
        ' without a store konto.
        If txt_PR1_konto.Text = Nothing Then
            Exit Sub
        End If

        ' The DDVMK branch writes the detailed DDV entries. Any other value falls through to Case
        ' Else, which writes three summary lines.
        Select Case DDVMK

            Case SMK

                Select Case PLT_Tip

                    Case "660"

                        ' Debits the store konto with V_Vkupno. The store-side lines use BRDOK_Old
                        ' as their text, and the supplier and DDV lines use Pershkrim.
                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_PR1_konto.Text, BRDOK_Old,
                                                                  Funkcionet_Perbashketa.rumb(V_Vkupno.Value()) * -1, "D", FID)

                        ' A zero DDV amount skips its 130005 or 130018 line, so no zero-value
                        ' entries appear.
                        If txt_Vlezen_5.Value = 0 Then

                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "130005", Pershkrim,
                                                                     Funkcionet_Perbashketa.rumb(txt_Vlezen_5.Value()) * -1, "D", FID)
                        End If

                        If txt_Vlezen_18.Value = 0 Then

                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "130018", Pershkrim,
                                                                   Funkcionet_Perbashketa.rumb(txt_Vlezen_18.Value()) * -1, "D", FID)
                        End If

                        ' Credits the supplier konto with the invoice total including DDV.
                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_Dob_Konto.Text, Pershkrim,
                                                                  Funkcionet_Perbashketa.rumb(txt_Iznos_Faktura_SoDDB.Value()) * -1, "P", FID)

                        Dim MarzaZborMK As Double = V_Marza.Value()

                        ' Credits 669000 with the margin from V_Marza.
                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "669000", BRDOK_Old,
                                                                 Funkcionet_Perbashketa.rumb(MarzaZborMK) * -1, "P", FID)

                        ' Writes 994005 and 999005 as a debit and a credit of the same base
                        ' amount. Both lines are skipped when the base is zero.
                        If txt_Osnovica5.Value = 0 Then


                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "994005", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica5.Value()) * -1, "D", FID)

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "999005", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica5.Value()) * -1, "P", FID)
                        End If

                        If txt_Osnovica18.Value = 0 Then


                        Else
                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "994018", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica18.Value()) * -1, "D", FID)

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "999018", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica18.Value()) * -1, "P", FID)

                        End If

                    ' Writes the same lines as "660", plus a credit to 664005 and a credit to
                    ' 664018 taken from V_Vkalk5 and V_Vkalk18.
                    Case "663"



                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_PR1_konto.Text, BRDOK_Old,
                                                         Funkcionet_Perbashketa.rumb(V_Vkupno.Value()) * -1, "D", FID)

                        If txt_Vlezen_5.Value = 0 Then

                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "130005", Pershkrim,
                                                                     Funkcionet_Perbashketa.rumb(txt_Vlezen_5.Value()) * -1, "D", FID)
                        End If

                        If txt_Vlezen_18.Value = 0 Then

                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "130018", Pershkrim,
                                                                   Funkcionet_Perbashketa.rumb(txt_Vlezen_18.Value()) * -1, "D", FID)
                        End If

                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_Dob_Konto.Text, Pershkrim,
                                                                  Funkcionet_Perbashketa.rumb(txt_Iznos_Faktura_SoDDB.Value()) * -1, "P", FID)

                        Dim MarzaZborMK As Double = V_Marza.Value()

                        Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "669000", BRDOK_Old,
                                                                  Funkcionet_Perbashketa.rumb(MarzaZborMK) * -1, "P", FID)

                        ' Each 664 line is skipped when its amount is zero.
                        If V_Vkalk5.Value = 0 Then

                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "664005", BRDOK_Old,
                                                                      Funkcionet_Perbashketa.rumb(V_Vkalk5.Value()) * -1, "P", FID)
                        End If

                        If V_Vkalk18.Value = 0 Then

                        Else
                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "664018", BRDOK_Old,
                                                                       Funkcionet_Perbashketa.rumb(V_Vkalk18.Value()) * -1, "P", FID)
                        End If

                        If txt_Osnovica5.Value = 0 Then


                        Else

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "994005", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica5.Value()) * -1, "D", FID)

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "999005", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica5.Value()) * -1, "P", FID)
                        End If

                        If txt_Osnovica18.Value = 0 Then


                        Else
                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "994018", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica18.Value()) * -1, "D", FID)

                            Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "999018", Pershkrim,
                                                                      Funkcionet_Perbashketa.rumb(txt_Osnovica18.Value()) * -1, "P", FID)

                        End If


                End Select



            ' Writes three lines: a store debit of margin plus purchase value, a supplier credit,
            ' and a margin credit. With V_Marza 100 and V_Nab_Vred 400, the store debit is -500
            ' and the 669000 credit is -100.
            Case Else


                Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_PR1_konto.Text, BRDOK_Old,
                                                 Funkcionet_Perbashketa.rumb(V_Marza.Value() + V_Nab_Vred.Value()) * -1, "D", FID)

                Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, txt_Dob_Konto.Text, Pershkrim,
                                                          Funkcionet_Perbashketa.rumb(txt_Iznos_Faktura_SoDDB.Value()) * -1, "P", FID)


                Funkcionet_Perbashketa.Krijo_stavka_Nalog(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(DateNalog), DateNalog, "669000", BRDOK_Old,
                                                          Funkcionet_Perbashketa.rumb(V_Marza.Value()) * -1, "P", FID)

        End Select





    End Sub

    ''' <summary>
    ''' Sums column kolona multiplied by the quantity in column 4. Only rows where columns 23 and 24
    ''' are False and column 15 equals tatimi are counted. An empty grid returns rumb(0).
    ''' </summary>
    Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double)
        Dim shuma As Double = 0.0

        If DG.Rows.Count > 0 Then

            For xj As Integer = 0 To DG.Rows.Count - 1

                ' Column 15 holds the DDV rate loaded by Update_Mbushe_DG, so passing 18 keeps
                ' only the rows at that rate.
                If DG.Item(23, xj).Value = False AndAlso DG.Item(24, xj).Value = False AndAlso DG.Item(15, xj).Value = tatimi Then
                    ' Two matching rows with values 10 and 5 and quantities 2 and 3 give 20 + 15 =
                    ' 35.
                    shuma += CDbl(DG.Item(kolona, xj).Value) * CDbl(DG.Item(4, xj).Value)


                End If

            Next
        End If

        ' The function declares no return type, so callers receive the rounded sum as Object.
        Return Funkcionet_Perbashketa.rumb(shuma)
    End Function


    ''' <summary>
    ''' Reloads DG with the stored lines for one document type and number at the store given by the
    ''' konto field.
    ''' </summary>
    Sub Update_Mbushe_DG(ByVal tipdoki As String, ByVal brdoki As Integer)


        ' Clearing first keeps a reload from adding the rows a second time.
        DG.Rows.Clear()


        ' The later Item(n) reads depend on this column order: 5–19 are line fields, 20–21 are
        ' Art_Cmimi_Pakic with and without DDV, 22–23 are Art_Cmimi_Furnizues, 24–25 are
        ' Art_Cmimi_Shumic, 26 is Art_ID and 27 is the line FID. Lines whose Sifra has no matching
        ' Art_NrIntern are dropped by the join.
        Dim stQuery = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_Kupuvac," &
                      " mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_BrFakt," &
                      " mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv," &
                      " mat_stavki_out.Mat_Stavki_Out_EdMera, mat_stavki_out.Mat_Stavki_Out_Kolicina, mat_stavki_out.Mat_Stavki_Out_CenaBezDDV," &
                      " mat_stavki_out.Mat_Stavki_Out_CenaSoDDV, mat_stavki_out.Mat_Stavki_Out_RabatPos,  mat_stavki_out.Mat_Stavki_Out_RabatDen," &
                      " mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, mat_stavki_out.Mat_Stavki_Out_IznosBezDDV," &
                      " mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, mat_stavki_out.Mat_Stavki_Out_PresDDV, mat_stavki_out.Mat_Stavki_Out_DDVStapka," &
                      " art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV," &
                      " art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, art.Art_ID, mat_stavki_out.Mat_Stavki_Out_FID" &
                      " FROM  mat_stavki_out , art" &
                      " WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto = @ProdMesto AND mat_stavki_out.Mat_Stavki_Out_BrDok = @BrDok AND " &
                      " mat_stavki_out.Mat_Stavki_Out_Sifra = art.Art_NrIntern AND mat_stavki_out.Mat_Stavki_Out_TipDok = @TipDok; "


        Dim Konekcioni As MySqlConnection
        Dim DT As DataTable
        Dim DA As MySqlDataAdapter
        Dim Komanda As MySqlCommand

        Try

            Konekcioni = New MySqlConnection(My.Settings.DBConnStr)

            DT = New DataTable
            Konekcioni.Open()
            DT.Clear()
            Komanda = New MySqlCommand
            DA = New MySqlDataAdapter(stQuery, Konekcioni)
            ' The store filter takes the whole konto text, while the price choice below uses only
            ' its first three characters.
            DA.SelectCommand.Parameters.AddWithValue("@ProdMesto", txt_PR1_konto.Text)
            DA.SelectCommand.Parameters.AddWithValue("@BrDok", brdoki)
            DA.SelectCommand.Parameters.AddWithValue("@TipDok", tipdoki)

            DA.Fill(DT)
            ' The data is already in DT at this point, so the connection can close before the grid
            ' is filled.
            Konekcioni.Close()


            If DT.Rows.Count > 0 Then

                For xj As Integer = 0 To DT.Rows.Count - 1

                    ' Inserts an empty row at position xj so that the indexed writes below address
                    ' it.
                    DG.Rows.Insert(xj, New Object() {})


                    DG.Item(0, xj).Value = DT.Rows(xj).Item(5)  'Rbr

                    DG.Item(1, xj).Value = DT.Rows(xj).Item(6)  'Sifra

                    DG.Item(2, xj).Value = DT.Rows(xj).Item(7)  'pershkrimi

                    DG.Item(3, xj).Value = DT.Rows(xj).Item(8)  'Edm

                    ' Quantities and amounts are stored negative and are negated to show as
                    ' positive. The discount percent in column 7 and the DDV rate in column 15 are
                    ' copied unchanged.
                    DG.Item(4, xj).Value = DT.Rows(xj).Item(9) * -1 'kolicina

                    DG.Item(5, xj).Value = DT.Rows(xj).Item(10) * -1   'NabCenaBezDDV

                    DG.Item(6, xj).Value = DT.Rows(xj).Item(11) * -1   'NabCenaDDV

                    DG.Item(7, xj).Value = DT.Rows(xj).Item(12)     'rabat %

                    DG.Item(8, xj).Value = DT.Rows(xj).Item(13) * -1   'RabatDen

                    DG.Item(9, xj).Value = DT.Rows(xj).Item(14) * -1     'RabateneCenaBezDDV

                    DG.Item(10, xj).Value = DT.Rows(xj).Item(15) * -1     'RabateneCenaSoDDV

                    DG.Item(11, xj).Value = DT.Rows(xj).Item(16) * -1   'ProdIznosBezDDV

                    DG.Item(12, xj).Value = DT.Rows(xj).Item(17) * -1     'ProdIznosSoDDV

                    ' Both PresDDV and the quantity are negated, so the signs cancel. A stored -36
                    ' with quantity -2 gives 18 per unit.
                    DG.Item(13, xj).Value = (DT.Rows(xj).Item(18) * -1) / (DT.Rows(xj).Item(9) * -1)     'Maon

                    DG.Item(14, xj).Value = DT.Rows(xj).Item(18) * -1   'VkIzn

                    DG.Item(15, xj).Value = DT.Rows(xj).Item(19)     'DDV

                    ' Columns 16–22 start at zero, so rows whose konto prefix is neither "663" nor
                    ' "660" keep zeros there.
                    DG.Item(16, xj).Value = 0
                    DG.Item(17, xj).Value = 0
                    DG.Item(18, xj).Value = 0
                    DG.Item(19, xj).Value = 0
                    DG.Item(20, xj).Value = 0
                    DG.Item(21, xj).Value = 0
                    DG.Item(22, xj).Value = 0
                    DG.Item(22, xj).Value = 0
                    DG.Item(22, xj).Value = 0
                    ' Art_ID goes to column 27 and the stored line FID goes to column 25, which is
                    ' the reverse of their order in the query.
                    DG.Item(26, xj).Value = "V"
                    DG.Item(27, xj).Value = DT.Rows(xj).Item(26)
                    DG.Item(25, xj).Value = DT.Rows(xj).Item(27)
                    ' The same Par_OldFid value is assigned on every row.
                    Stavki_FID = Par_OldFid

                    DG.Item(28, xj).Value = DT.Rows(xj).Item(22)
                    DG.Item(29, xj).Value = DT.Rows(xj).Item(23)

                    ' The konto text must have at least three characters. A shorter text raises an
                    ' exception inside the loop, and the Catch reports it with only the earlier
                    ' rows filled.
                    Dim KontoJson = txt_PR1_konto.Text.Substring(0, 3)

                    ' Prefix "663" takes its sale prices from Art_Cmimi_Pakic (items 20 and 21).
                    If KontoJson = "663" Then

                        M_ProdCenaBezDDV = DT.Rows(xj).Item(20)
                        M_Prod_CenaSODDV = DT.Rows(xj).Item(21)
                        M_Prod_IznosSoDDV = DT.Rows(xj).Item(21) * (DT.Rows(xj).Item(9) * -1)
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * (DT.Rows(xj).Item(9) * -1)

                        ' Margin is the sale price without DDV minus the negated ProCenaBezDDV.
                        ' With a sale price of 120 and a stored -100, the margin is 20 and the
                        ' percent is (12000 - 10000) / 100 = 20.
                        M_Marza_Den = M_ProdCenaBezDDV - (DT.Rows(xj).Item(14) * -1)
                        M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * (DT.Rows(xj).Item(14) * -1))) / (DT.Rows(xj).Item(14) * -1)


                        DG.Item(16, xj).Value = M_Marza_Pos
                        DG.Item(17, xj).Value = M_Marza_Den
                        DG.Item(18, xj).Value = M_ProdCenaBezDDV
                        DG.Item(19, xj).Value = M_Prod_CenaSODDV
                        DG.Item(20, xj).Value = M_Prod_IznosSoDDV
                        DG.Item(21, xj).Value = M_DDVEdinCena_Izlez
                        DG.Item(22, xj).Value = M_DDV_Iznos_Izlez

                        DG.Item(30, xj).Value = DT.Rows(xj).Item(20)
                        DG.Item(31, xj).Value = DT.Rows(xj).Item(21)

                    End If

                    ' Prefix "660" runs the same calculation with Art_Cmimi_Furnizues (items 22
                    ' and 23). Sale 141.6 with DDV and 120 without, at a stored quantity of -2,
                    ' gives an amount of 283.2, DDV per unit of 21.6 and DDV total of 43.2.
                    If KontoJson = "660" Then

                        M_ProdCenaBezDDV = DT.Rows(xj).Item(22)
                        M_Prod_CenaSODDV = DT.Rows(xj).Item(23)
                        M_Prod_IznosSoDDV = DT.Rows(xj).Item(23) * (DT.Rows(xj).Item(9) * -1)
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * (DT.Rows(xj).Item(9) * -1)

                        M_Marza_Den = M_ProdCenaBezDDV - (DT.Rows(xj).Item(14) * -1)
                        M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * (DT.Rows(xj).Item(14) * -1))) / (DT.Rows(xj).Item(14) * -1)

                        DG.Item(16, xj).Value = M_Marza_Pos
                        DG.Item(17, xj).Value = M_Marza_Den
                        DG.Item(18, xj).Value = M_ProdCenaBezDDV
                        DG.Item(19, xj).Value = M_Prod_CenaSODDV
                        DG.Item(20, xj).Value = M_Prod_IznosSoDDV
                        DG.Item(21, xj).Value = M_DDVEdinCena_Izlez
                        DG.Item(22, xj).Value = M_DDV_Iznos_Izlez

                        DG.Item(30, xj).Value = DT.Rows(xj).Item(22)
                        DG.Item(31, xj).Value = DT.Rows(xj).Item(23)
                    End If

                Next
            End If
        Catch ex As Exception
            ' Errors are only shown in a message box and are not rethrown, so the caller continues
            ' with whatever rows were filled.
            MsgBox(ex.ToString)
        Finally
            ' Runs on both paths, so the connection is closed after a failure as well.
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Removes every mat_stavki_out row whose FID matches, however many that is.
    ''' </summary>
    Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim Konekcioni As MySqlConnection
        Dim Komanda As MySqlCommand

        Dim KmdStr As String

        KmdStr = "DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @FID;"

        Komanda = New MySqlCommand

        Try
            Konekcioni = New MySqlConnection(My.Settings.DBConnStr)
            Konekcioni.Open()

            With Komanda
                .CommandText = KmdStr
                .Connection = Konekcioni
                .Parameters.AddWithValue("@FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With

            Konekcioni.Close()
        Catch ex As Exception
            ' A failed delete is only reported, so a caller that goes on to insert new lines does
            ' so without knowing the old ones remain.
            MsgBox(ex.ToString)
        Finally
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Stops at the warning when Kontrollo returns False. Otherwise it saves, prints, and
    ''' optionally opens the waybill form before closing.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        ' The wait cursor covers only the save step and is cleared before the print dialog opens.
        Me.UseWaitCursor = True

        Incizo_BTN_F9()

        Me.UseWaitCursor = False

        ' print_Stavki does nothing when the grid is empty.
        print_Stavki()
        If chkTovaren.Checked = True Then
            Dim frm As New MatEX__Tovarni_List_Par


            ' Opens the waybill form in "Insert" mode as a modal dialog.
            frm.Par_llojforme = "Insert"
            frm.ShowDialog()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the print form for this document, identified by NewFID, the number in txt_Br_Kalk and
    ''' the konto as OE, and then closes this form.
    ''' </summary>
    Sub print_Stavki()

        If DG.Rows.Count > 0 Then

            Dim frm As New MatEX_Prodazba_Print
            frm.Par_llojPrint = "Povratnica"
            frm.Par_FID = NewFID
            frm.Par_BrDOk = txt_Br_Kalk.Value
            frm.Par_OE = txt_PR1_konto.Text

            frm.ShowDialog()
            ' This runs after the modal print dialog returns.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Asks in the language returned by _gjuha whether to leave without saving, and closes the form
    ''' only on Yes.
    ''' </summary>
    Sub DILEXIT()
        Dim rezultati As DialogResult

        Dim MsgTxt As String = ""

        ' Only "mk" and "sq" set a text. Any other code shows the box with an empty message.
        Select Case _gjuha()

            Case "mk"
                MsgTxt = "Дали сте сигурни да излезете без снимање на податоците"

            Case "sq"
                MsgTxt = "Jeni të sigurët se dëshironi të dilni nga Dritarja pa inçizimin e të dhënave "

        End Select

        ' The title carries both languages, so it is readable whichever text is chosen.
        rezultati = MessageBox.Show(MsgTxt, "KUJDES  !!!   /   ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
        If rezultati = DialogResult.Yes Then
            Me.Close()
            Exit Sub
        ElseIf rezultati = DialogResult.No Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The cancel button goes through the same confirmation instead of closing directly.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click

        DILEXIT()
    End Sub
End Class
