' Fills and recalculates the item rows of the DG grid on this form. One routine loads an article's
' data into a given row, two others check whether a typed code or name matches an article and
' otherwise open a browse dialog, and three routines recompute a row's prices, discount, totals
' and VAT. The lookup writes the VAT rate into column 15, Art_Cmimi_Furnizues into column 17 and
' the floor price into column 34, and the recalculation routines read those cells back, so a row
' must be loaded before it is recalculated. The recalculation routines share the M_ fields as
' scratch values and load them from the row they are given before using them. The two check
' routines get their result from the browse dialog through AABrowse, which they copy into column 1
' of the current row.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch values for the three Matematika routines; each routine fills them from its row, then
    ''' writes them back into columns 4 to 13, 25 and 26.
    ''' </summary>
    Dim M_kolicina As Double
    Dim M_cena_bezDDV As Double, M_cena_soDDV As Double, M_RabatPosto As Double, M_Rabat_den As Double
    Dim M_ProdCena_bezDDV As Double, M_ProdCena_soDDV As Double, M_Iznos_bezDDV As Double, M_Iznos_soDDV As Double, M_DDV As Double, M_DDVStapka As Double
    Dim M_Gar_Cena As Double
    ''' <summary>
    ''' Loads the article whose Art_NrIntern equals artikulli_id into grid row i. It keeps the
    ''' price, discount percent and quantity already typed in columns 6, 7 and 4, and derives the
    ''' net price, discount amount, line totals and VAT from them. If no article matches, the row is
    ''' left untouched.
    ''' </summary>
    Private Sub ArtID_Kerko_POS(ByVal artikulli_id As String, ByVal i As Integer)

        Dim NabCena As Double, NabCenaShites As Double
        Dim konekcioni As New MySqlConnection
        Dim sdaAG As MySqlDataAdapter
        Dim ds As New DataTable
        konekcioni.ConnectionString = My.Settings.DBConnStr
        ' The join to llojtatimesh means an article whose Art_Tatim_ID has no matching tax row is
        ' not found; only the first returned row is used.
        Dim sSQL_Baraj_Ex As String = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                                    " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar" & _
                                    " FROM 	art, 	llojtatimesh  " & _
                                    " WHERE 	art.Art_NrIntern = @artikulli_id " & _
                                    " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        konekcioni.Open()
        sdaAG = New MySqlDataAdapter(sSQL_Baraj_Ex, konekcioni)
        sdaAG.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        sdaAG.Fill(ds)
        konekcioni.Close()
        If ds.Rows.Count <> 0 Then
            'smeni KAJ IZRACUNALO ZA MK   $$$
            Dim red As Double
            Dim cenaSoDdvMK As Double
            Dim cenaSoDdvGl As Double
            Dim kolicinaGl As Double
            Dim stDDVMK As Double

            ' Column 6 is read as the price with VAT. Example with DDVMK set and a rate of 18: 118
            ' / (18 / 100 + 1) gives a net price of 100. Without DDVMK the price is used as is and
            ' the rate counts as 0.
            cenaSoDdvGl = DG.Item(6, i).Value
            If DDVMK = True Then
                cenaSoDdvMK = (cenaSoDdvGl / ((ds.Rows(0).Item(11) / 100) + 1))
                stDDVMK = ds.Rows(0).Item(11)
            Else
                cenaSoDdvMK = cenaSoDdvGl
                stDDVMK = 0
            End If
            ' Column 7 holds the discount percent, which the Matematika routines read as
            ' M_RabatPosto; column 4 holds the quantity.
            NabCenaShites = DG.Item(7, i).Value
            kolicinaGl = DG.Item(4, i).Value

            ' Columns 1 to 3 get the internal number, the name joined with the model, and the
            ' unit; columns 6 and 7 are written back unchanged.
            DG.Item(1, i).Value = ds.Rows(0).Item(1)
            DG.Item(2, i).Value = ds.Rows(0).Item(2)
            DG.Item(3, i).Value = ds.Rows(0).Item(4)
            DG.Item(5, i).Value = cenaSoDdvMK
            DG.Item(6, i).Value = cenaSoDdvGl
            DG.Item(7, i).Value = NabCenaShites


            DG.Item(7, i).Value = NabCenaShites

            ' Discount amount for the whole line. Example: net 100, quantity 2, discount 10 gives
            ' 100 * 2 * 10 / 100 = 20.
            red = cenaSoDdvMK * kolicinaGl * NabCenaShites / 100
            DG.Item(8, i).Value = red
            ' Net unit price after discount; continuing the example, (200 - 20) / 2 = 90. A
            ' quantity of 0 makes this 0 / 0, which is NaN in Double arithmetic, and columns 9 to
            ' 13 carry it on.
            DG.Item(9, i).Value = ((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl 'Iznos bez ddv - rabat
            ' Unit price after discount with VAT added back: 90 * 1.18 = 106.2.
            DG.Item(10, i).Value = (((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl) * ((stDDVMK / 100) + 1) 'iznos so ddv - rabat 
            ' Line total without VAT: 90 * 2 = 180.
            DG.Item(11, i).Value = (((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl) * kolicinaGl
            ' Line total with VAT: 106.2 * 2 = 212.4.
            DG.Item(12, i).Value = ((((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl) * ((stDDVMK / 100) + 1)) * kolicinaGl
            ' VAT amount as the difference of the two totals: 212.4 - 180 = 32.4.
            DG.Item(13, i).Value = ((((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl) * ((stDDVMK / 100) + 1)) * kolicinaGl - ((((cenaSoDdvMK * kolicinaGl) - red) / kolicinaGl) * kolicinaGl)
            DG.Item(14, i).Value = False

            ' Column 15 keeps the same rate used for the split, so later recalculation divides and
            ' multiplies by it consistently (0 without DDVMK).
            If DDVMK = True Then

                DG.Item(15, i).Value = ds.Rows(0).Item(11)
            Else
                DG.Item(15, i).Value = 0 'dali ima DDV
            End If

            ' Columns 16 to 21 come straight from the query row. They are the article ID,
            ' Art_Cmimi_Furnizues and Art_Cmimi_Furnizues_DDV, Art_Sherbim in column 19 and Art_MK
            ' in column 21. The Matematika routines compare the net sale price with column 17 to
            ' colour the row.
            DG.Item(16, i).Value = ds.Rows(0).Item(0) 'Interen ID na artikal
            DG.Item(17, i).Value = ds.Rows(0).Item(7) 'nabavna cena bez DDV
            DG.Item(18, i).Value = ds.Rows(0).Item(8) 'nabavna cena so DDV

            DG.Item(19, i).Value = ds.Rows(0).Item(10) 'servis ili stavka
            DG.Item(21, i).Value = ds.Rows(0).Item(9)

            ' Column 20 gets the result of Mat_Zaliha_Momentalno_Sifra_Art_Zaliha for the account
            ' typed in txt_PR1_konto and the article's internal number.
            DG.Item(20, i).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, ds.Rows(0).Item(1))

            DG.Item(23, i).Value = 0 '0 kolicinaDOC


            ' Column 24 keeps Art_Paket_Sasia. When Par_Kurs is nonzero, column 26 takes the
            ' line amount in the foreign currency.
            DG.Item(24, i).Value = ds.Rows(0).Item(14)
            ' A Par_Kurs of 0 sets both foreign-currency cells to 0 instead of dividing by it.
            If Par_Kurs = 0 Then
                DG.Item(25, i).Value = 0
                DG.Item(26, i).Value = 0
            Else
                DG.Item(25, i).Value = cenaSoDdvGl / Par_Kurs 'NABAVNA CENA VO EVRA PO EDINICA OD ARTIKAL
                DG.Item(26, i).Value = kolicinaGl * (cenaSoDdvGl / Par_Kurs) 'Iznos NabCena vo EVRA
            End If
            ' Columns 27 and 28 keep copies of the gross price as typed and the net price derived
            ' from it.
            DG.Item(27, i).Value = cenaSoDdvGl
            DG.Item(28, i).Value = cenaSoDdvMK

            ' Column 31 is column 20 divided by the package quantity in column 24, rounded to 2
            ' decimals by NUmDec2. A non-numeric or zero package quantity gives 0. Example: 25 and
            ' 10 give 2.5.
            If IsNumeric(DG.Item(24, i).Value) = True Then
                If DG.Item(24, i).Value = 0 Then
                    DG.Item(31, i).Value = 0
                Else
                    DG.Item(31, i).Value = NUmDec2((NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0)), 2)
                End If
            Else
                DG.Item(31, i).Value = 0
            End If

            ' Column 34 is the floor price with VAT that the Matematika routines enforce; 0 turns
            ' the floor off there.
            DG.Item(34, i).Value = ds.Rows(0).Item(15) 'GAR CENA SO DDV

        End If
    End Sub
    ''' <summary>
    ''' Pads a number with leading zeros to six characters, e.g. 42 becomes "000042" and 123456
    ''' stays as it is. The value is concatenated unchanged, so a fractional number keeps its
    ''' decimal part after the padding.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim myID As String = ""
        If vlera <= 9 Then
            myID = "00000" & vlera
        ElseIf vlera <= 99 Then
            myID = "0000" & vlera
        ElseIf vlera <= 999 Then
            myID = "000" & vlera
        ElseIf vlera <= 9999 Then
            myID = "00" & vlera
        ElseIf vlera <= 99999 Then
            myID = "0" & vlera
        ElseIf vlera >= 100000 Then
            myID = vlera.ToString
        End If
        Return myID
    End Function
    ''' <summary>
    ''' Checks that an article with internal number artikulli_id exists. If it does not, the browse
    ''' dialog opens with the code from column 1 of the current row; once it closes, column 1 takes
    ''' whatever AABrowse then holds. The method works on DG.CurrentRow, so it must be called while
    ''' the edited row is current.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Dim konekcioni As New MySqlConnection
        Dim sdaAG As MySqlDataAdapter
        Dim ds As New DataTable
        konekcioni.ConnectionString = My.Settings.DBConnStr
        Dim sSQL_Baraj_Ex As String = " SELECT art.Art_ID, art.Art_NrIntern" & _
                                        " FROM art" & _
                                        " WHERE art.Art_NrIntern = @artikulli_id ;"

        konekcioni.Open()
        sdaAG = New MySqlDataAdapter(sSQL_Baraj_Ex, konekcioni)
        sdaAG.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        sdaAG.Fill(ds)
        konekcioni.Close()
        ' Only the row count matters here; the selected columns are not read.
        If ds.Rows.Count = 0 Then

            Dim New_Artikal As New Mat_VlezniFakturi_Art_Browse
            New_Artikal.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            New_Artikal.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
        Else
            ' When the code exists AABrowse takes the typed code, so callers can read AABrowse
            ' after either outcome.
            AABrowse = artikulli_id
        End If


    End Sub
    ''' <summary>
    ''' Resolves a typed name prefix to an article's internal number. Exactly one match fills column
    ''' 1 of the current row and AABrowse directly. No match or several matches open the browse
    ''' dialog preset with the typed text and then copy AABrowse into column 1.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim konekcioni As New MySqlConnection
        Dim sdaAG As MySqlDataAdapter
        Dim ds As New DataTable
        konekcioni.ConnectionString = My.Settings.DBConnStr
        ' The name is passed as a parameter, but any % or _ it contains still act as LIKE
        ' wildcards, since CONCAT adds the trailing % on the server. Case handling follows the
        ' column's collation in MySQL, not Option Compare Text.
        Dim sSQL_Baraj_Ex As String = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri" & _
                                        " FROM art" & _
                                        " WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') ;"

        konekcioni.Open()
        ds.Clear()
        sdaAG = New MySqlDataAdapter(sSQL_Baraj_Ex, konekcioni)
        sdaAG.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)
        sdaAG.Fill(ds)
        konekcioni.Close()
        If ds.Rows.Count = 0 Then

            Dim New_Artikal As New Mat_VlezniFakturi_Art_Browse
            New_Artikal.T_Art = artikulli_emri
            New_Artikal.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf ds.Rows.Count = 1 Then

            ' Item 1 of this query is Art_NrIntern, the same value that ArtID_Kerko_POS and
            ' Art_ID_Nuk_Egziston match on.
            DG.Item(1, DG.CurrentRow.Index).Value = ds.Rows(0).Item(1) 'Art_ID
            AABrowse = ds.Rows(0).Item(1)	'Art_ID

        Else
            Dim New_Artikal As New Mat_VlezniFakturi_Art_Browse
            New_Artikal.T_Art = artikulli_emri
            New_Artikal.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
        End If
    End Sub
    ''' <summary>
    ''' Recalculates row Row starting from the price in column 6, or from column 5 when chk_clen32
    ''' is checked; in that case no VAT is split off or added. The discount percent is applied to
    ''' the unit price. If the discounted price with VAT falls below a nonzero floor in column 34,
    ''' it is raised to the floor and the discount percent and amount are worked back from it.
    ''' </summary>
    Sub Matematika_DDVMK_4(ByVal Row As Integer)
        ''CENA SO DDV PROMENETA PRED DA GO PRESMETAAT RABATOT
        Try
            ' A cell value that can't be converted to Double, such as DBNull or text, jumps to the
            ' empty Catch and ends the routine quietly with the row only partly updated.
            If chk_clen32.Checked = True Then
                M_cena_soDDV = DG.Item(5, Row).Value
            Else
                M_cena_soDDV = DG.Item(6, Row).Value
            End If

            ' A Prg_Odluka_NabCeni setting of 3 forces the rate to 0, so net and gross prices come
            ' out equal; otherwise the rate stored in column 15 is used.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            If chk_clen32.Checked = True Then
                M_cena_bezDDV = M_cena_soDDV
            Else
                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
            End If

            M_Gar_Cena = DG.Item(34, Row).Value ' GARANTIRANA CENA SO DDV
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value

            ' The money discount is for the whole line; the unit price takes the percent off
            ' directly, so a quantity of 0 still gives a price.
            M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv

            ' Unit sale price after discount. For example, net 100 at 20% gives 80, and with a
            ' rate of 18 the gross price computed next is 94.4.
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

            If chk_clen32.Checked = True Then

                M_ProdCena_soDDV = M_ProdCena_bezDDV
            Else
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
            End If

            ' Example: floor 106.2, rate 18, net 100 at 20%. Since 94.4 is below 106.2, the gross
            ' becomes 106.2 and the net 106.2 / 1.18 = 90. The discount becomes 10 per unit (30
            ' for a quantity of 3) and the percent (100 - 90) / 100 * 100 = 10, which goes back to
            ' column 7. The floor is split with the rate even when chk_clen32 is checked.
            If M_Gar_Cena <> 0 Then
                If M_ProdCena_soDDV < M_Gar_Cena Then
                    M_ProdCena_soDDV = M_Gar_Cena
                    M_ProdCena_bezDDV = (M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1))
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                End If
            End If

            ' Totals as in the lookup; the difference of the two totals is the VAT amount for
            ' column 13.
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

            ' Column 14 is ticked exactly when column 19, the Art_Sherbim value copied by the
            ' lookup, equals 1.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' Column 5 now holds the net price before discount and column 6 the gross one, so
            ' recalculating after editing either starts from matching values.
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV '' PRODAPCENA BEX DDV +  RABAT DEN
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto 'RABAT POSTO
            DG.Item(8, Row).Value = M_Rabat_den     'RABAT DEN
            DG.Item(9, Row).Value = M_ProdCena_bezDDV ' ''PRODAPCENA BEX DDV BEZ RABAT
            DG.Item(10, Row).Value = M_ProdCena_soDDV  '''PRODAPCENA SO DDV BEZ RABAT
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV
            ' Foreign-currency unit price and line amount with VAT, rounded to 4 decimals; these
            ' use txt_kurs, whereas the lookup uses Par_Kurs.
            DG.Item(25, Row).Value = NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)

            Dim NabCena As Double
            NabCena = DG.Item(17, Row).Value
            ' A net sale price below column 17 colours the row light salmon, otherwise white. The
            ' colour goes on DG.CurrentRow rather than on Row, so it lands on the recalculated row
            ' only when Row is the current row.
            If M_ProdCena_bezDDV < NabCena Then

                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recalculates row Row starting from the net price before discount in column 5, deriving the
    ''' gross price in column 6 from it. With a nonzero floor in column 34, the net price is first
    ''' raised to at least the floor without VAT, rounded to 4 decimals. The discount percent in
    ''' column 7 is kept and taken off that price.
    ''' </summary>
    Sub Matematika_DDVMK_5(ByVal Row As Integer)
        'Cena bez ddv pred da prodapcena bez DDV
        Try
            M_cena_bezDDV = DG.Item(5, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value

            M_Gar_Cena = DG.Item(34, Row).Value ' GARANTIRANA CENA SO DDV

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            If M_Gar_Cena <> 0 Then
                ' Example: a floor of 118 at a rate of 18 gives 100, so a typed net price of 95
                ' becomes 100. A 10% discount then gives 90 net and 106.2 gross, because here the
                ' floor limits the price before discount.
                If M_cena_bezDDV < NUmDec2(M_Gar_Cena / ((M_DDVStapka / 100) + 1), 4) Then
                    M_cena_bezDDV = NUmDec2(M_Gar_Cena / ((M_DDVStapka / 100) + 1), 4)
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv

                    If chk_clen32.Checked = True Then

                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    If chk_clen32.Checked = True Then

                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                Else

                    ' The typed price already meets the floor, so the same steps run on it
                    ' unchanged. The no-floor branch below repeats them too, so a change to this
                    ' arithmetic has to be made in all three branches.
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv
                    If chk_clen32.Checked = True Then

                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    If chk_clen32.Checked = True Then

                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                End If
            Else
                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv
                If chk_clen32.Checked = True Then

                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                End If
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                If chk_clen32.Checked = True Then

                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                End If
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If
            End If


            ' Write-back as in Matematika_DDVMK_4; M_RabatPosto goes back unchanged because this
            ' routine never alters the percent.
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV '' PRODAPCENA BEX DDV +  RABAT DEN
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto 'RABAT POSTO
            DG.Item(8, Row).Value = M_Rabat_den     'RABAT DEN
            DG.Item(9, Row).Value = M_ProdCena_bezDDV ' ''PRODAPCENA BEX DDV BEZ RABAT
            DG.Item(10, Row).Value = M_ProdCena_soDDV  '''PRODAPCENA SO DDV BEZ RABAT
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            DG.Item(25, Row).Value = NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)

            ' Same marking of DG.CurrentRow against column 17 as in Matematika_DDVMK_4.
            Dim NabCena As Double
            NabCena = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < NabCena Then

                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recalculates row Row starting from the gross price in column 6. A gross price below a
    ''' nonzero floor in column 34 is raised to the floor before the net price is split off. The
    ''' discount percent is then applied to the net price, and the gross price is rebuilt from the
    ''' net one.
    ''' </summary>
    Sub Matematika_DDVMK_6(ByVal Row As Integer)

        Try

            M_cena_soDDV = DG.Item(6, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value


            M_Gar_Cena = DG.Item(34, Row).Value ' GARANTIRANA CENA SO DDV
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If


            ' Example: gross 100, floor 118, rate 18. The gross is raised to 118 and the net
            ' becomes 100. With 10% off, the discount is 10 per unit, the net sale price 90 and
            ' the gross sale price 106.2.
            If M_Gar_Cena <> 0 Then
                If M_cena_soDDV < M_Gar_Cena Then
                    M_cena_soDDV = M_Gar_Cena
                    ' In this branch the net price is split off with the rate even when chk_clen32
                    ' is checked; the checked box then sets the gross price equal to that net
                    ' price.
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)

                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv

                    If chk_clen32.Checked = True Then

                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    If chk_clen32.Checked = True Then

                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If


                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                Else
                    ' With chk_clen32 checked the gross price is used as the net price. Otherwise
                    ' it is divided by (1 + rate / 100) and multiplied back, so column 6 can
                    ' differ from the typed value only by rounding.
                    If chk_clen32.Checked = True Then
                        M_cena_bezDDV = M_cena_soDDV
                    Else
                        M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                    End If

                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv

                    If chk_clen32.Checked = True Then

                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    If chk_clen32.Checked = True Then

                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If


                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                End If

            Else
                ' Without a floor the steps of the previous branch repeat; the arithmetic is
                ' duplicated in all three branches.
                If chk_clen32.Checked = True Then
                    M_cena_bezDDV = M_cena_soDDV
                Else
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                End If

                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100      'cena_bezDDV = cena bez ddv
                If chk_clen32.Checked = True Then

                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                End If

                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                If chk_clen32.Checked = True Then

                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                End If

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = (M_Iznos_soDDV) - M_Iznos_bezDDV

                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If

            End If

            ' Write-back into the same columns as the other two routines; the discount percent
            ' goes back unchanged.
            DG.Item(4, Row).Value = M_kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV '' PRODAPCENA BEX DDV +  RABAT DEN
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto 'RABAT POSTO
            DG.Item(8, Row).Value = M_Rabat_den     'RABAT DEN
            DG.Item(9, Row).Value = M_ProdCena_bezDDV ' ''PRODAPCENA BEX DDV BEZ RABAT
            DG.Item(10, Row).Value = M_ProdCena_soDDV  '''PRODAPCENA SO DDV BEZ RABAT
            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            DG.Item(25, Row).Value = NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)

            Dim NabCena As Double
            NabCena = DG.Item(17, Row).Value
            ' Marks DG.CurrentRow against column 17 as the other two routines do.
            If M_ProdCena_bezDDV < NabCena Then

                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
