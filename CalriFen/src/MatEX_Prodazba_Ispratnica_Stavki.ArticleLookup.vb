' Fills the grid's current row from a single article record read from MySQL. ArtID_Kerko chooses
' the search column, runs a parameterized SELECT into a DataTable and closes the connection. If
' nothing matches, it shows a warning in the user's language and removes the row; otherwise it
' copies the article columns into fixed cell indexes of that row. Prg_Opt_Ispratnica_Cena decides
' whether prices come from the article's stored price sets, chosen by account prefix, or from
' Prosecna_Nabavna_Cena. Stock always comes from Mat_Zaliha_Momentalno_Sifra_Art_Zaliha. Option
' Compare Text makes every string comparison here case-insensitive, so "s" selects the
' internal-code search and a language code like "MK" matches "mk".
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up one article and fills the grid's current row with its name, unit, prices, tax rate,
    ''' stock and exchange-rate values. _SB = "S" searches by Art_NrIntern; any other value searches
    ''' by Art_ID. DG.CurrentRow must be the row being entered, because every write below targets
    ''' its index.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String, ByVal _SB As String)


        ' A new connection, adapter and table are created on each call, and nothing from the
        ' lookup is kept in fields, so repeated lookups do not share state.
        Dim con As New MySqlConnection
        Dim dac As MySqlDataAdapter
        ' Stays empty when no article matches. When more than one row matches, every read below
        ' uses only row 0.
        Dim data As New DataTable


        con.ConnectionString = My.Settings.DBConnStr



        ' Both query texts differ only in the WHERE column. The Item(n) indexes used below rely on
        ' this exact column order: 0 Art_ID, 1 Art_NrIntern, 2 name and model, 3 Art_Tatim_ID, 4
        ' Art_Njesia, 5 Pakic, 6 Pakic_DDV, 7 Furnizues, 8 Furnizues_DDV, 9 Art_MK, 10
        ' Art_Sherbim, 11 Tatim_Perqin, 12 Shumic, 13 Shumic_DDV, 14 Art_Paket_Sasia, 15
        ' Plan_Furn, 16 Art_Cmim_Shites_Gar. Adding or reordering a column in one query and not
        ' the other shifts every index.
        Dim _query As String
        ' A Nothing _SB compares equal to an empty string, so it takes the Art_ID search in the
        ' Else branch.
        If (_SB = "S") Then
            ' IFNULL keeps a NULL model from turning the whole CONCAT into NULL. When the model is
            ' NULL, the name ends with a trailing space.
            _query = " SELECT art.Art_ID, " _
                   & "art.Art_NrIntern, " _
                   & "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " _
                   & "art.Art_Tatim_ID, " _
                   & "art.Art_Njesia, " _
                   & "art.Art_Cmimi_Pakic, " _
                   & "art.Art_Cmimi_Pakic_DDV, " _
                   & "art.Art_Cmimi_Furnizues, " _
                   & "art.Art_Cmimi_Furnizues_DDV, " _
                   & " art.Art_MK, " _
                   & "art.Art_Sherbim, " _
                   & "llojtatimesh.Tatim_Perqin, " _
                   & "art.Art_Cmimi_Shumic, " _
                   & "art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, " _
                   & "art.Art_Cmimi_Plan_Furn, " _
                   & "Art_Cmim_Shites_Gar FROM 	art, " _
                   & "	llojtatimesh  " _
                   & " WHERE 	art.Art_NrIntern = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        Else
            ' Search by Art_ID, with the same column list as the internal-code query, so the
            ' Item(n) indexes read below apply to both.
            _query = " SELECT art.Art_ID, " _
                   & "art.Art_NrIntern, " _
                   & "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " _
                   & "art.Art_Tatim_ID, " _
                   & "art.Art_Njesia, " _
                   & "art.Art_Cmimi_Pakic, " _
                   & "art.Art_Cmimi_Pakic_DDV, " _
                   & "art.Art_Cmimi_Furnizues, " _
                   & "art.Art_Cmimi_Furnizues_DDV, " _
                   & " art.Art_MK, " _
                   & "art.Art_Sherbim, " _
                   & "llojtatimesh.Tatim_Perqin, " _
                   & "art.Art_Cmimi_Shumic, " _
                   & "art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, " _
                   & "art.Art_Cmimi_Plan_Furn, " _
                   & "Art_Cmim_Shites_Gar FROM 	art, " _
                   & "	llojtatimesh  " _
                   & " WHERE 	art.Art_ID = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        End If

        ' The connection is opened before Fill. Because it is already open, Fill leaves it open,
        ' and the explicit Close below is what releases it.
        con.Open()
        ' This constructor builds SelectCommand from the query text, so the parameter can only be
        ' attached after this line and must be attached before Fill.
        dac = New MySqlDataAdapter(_query, con)
        ' The code goes in as a parameter, not spliced into the SQL text. A Nothing code is sent
        ' as an empty string rather than as a NULL parameter.
        dac.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        ' The computed CONCAT column has no alias, so the result columns are read by position with
        ' Item(n) rather than by name.
        dac.Fill(data)
        ' The connection is released before the message box or any grid writes, so it is not held
        ' open while the user reads the warning.
        con.Close()

        ' Only the year of this date is used, as the year for the average purchase price in the
        ' Prg_Opt_Ispratnica_Cena branch.
        Dim datumiOD As Date = cmb_DataOD.Value

        ' No matching article: warn, then drop the row so no half-filled line stays in the grid.
        If data.Rows.Count = 0 Then
            ' Every branch of the language test below sets both the text and the caption, so
            ' neither stays empty when the box is shown.
            Dim msg As String = ""
            Dim cap As String = ""

            ' Any language other than mk, sq or tr falls back to the Macedonian text.
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                msg = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                cap = "ВНИМАНИЕ !!!!"
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                msg = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                cap = " KUJDES !!! "
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                msg = "Şifresi girilmiş ürün mevcut değil  – lütfen kontrol edin"
                cap = " DİKKAT !!! "
            Else
                msg = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                cap = "ВНИМАНИЕ !!!!"
            End If

            ' The message box blocks until the user closes it. Only after that is the row removed
            ' and focus moved.
            MsgBox(msg, MsgBoxStyle.Critical, cap)

            ' After removing the row, focus returns to column 1 of the new row. Column 1 is where
            ' the article code is typed, so the user can retype it.
            DG.Rows.Remove(DG.CurrentRow)
            DG.CurrentCell = DG(1, DG.NewRowIndex)
        Else


            ' With Prg_Opt_Ispratnica_Cena = 0, prices come from the article's stored price
            ' columns and are chosen by account prefix. Any other value uses the average purchase
            ' price in the Else branch.
            If My.Settings.Prg_Opt_Ispratnica_Cena = 0 Then
                ' sldPROD holds only the three-character prefix used to pick the price set.
                ' tmpproracunski_korisnik_id holds the full account, which is later passed to the
                ' stock query.
                Dim sldPROD As String
                Dim tmpproracunski_korisnik_id As String

                ' With Par_MultiOE = 1, each row carries its own account in cell 32. Otherwise the
                ' header account txt_PR1_konto applies to every row. Either source must have at
                ' least three characters, or Substring throws.
                If Par_MultiOE = 1 Then
                    ' Cell 32 must already hold a value when the lookup runs. If it is empty or
                    ' shorter than three characters, this line throws before any price is written.
                    sldPROD = DG.Rows(DG.CurrentRow.Index).Cells(32).Value.ToString.Substring(0, 3)
                    tmpproracunski_korisnik_id = DG.Rows(DG.CurrentRow.Index).Cells(32).Value

                Else
                    sldPROD = txt_PR1_konto.Text.Substring(0, 3)
                    tmpproracunski_korisnik_id = txt_PR1_konto.Text

                End If

                ' The first three characters of the account select the price set. 663 and 660 use
                ' retail (5/6) and wholesale (12/13) prices. 630 and 310 use supplier prices
                ' (7/8). 633 uses retail prices. Any other prefix uses retail prices. For 630, 310
                ' and 633, Prg_Odluka_NabCeni = 3 replaces those prices with the plan supplier
                ' price (item 15).
                Dim cRed As Integer = DG.CurrentRow.Index

                ' For example, an account of 66310 gives the prefix "663" and takes this branch.
                ' The comparison is case-insensitive, which matters only if an account contains
                ' letters.
                If (sldPROD = "663") Then
                    ' Every branch starts the same way: internal code (item 1), name with model
                    ' (item 2), unit (item 4), and a quantity of 1 in cell 4.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1

                    ' When chk_clen32 is checked, the price without DDV is written into both the
                    ' without and with columns, so no DDV is added.
                    If chk_clen32.Checked = True Then
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(5)

                        ' A value minus itself is always 0, so with chk_clen32 checked the DDV
                        ' amount cell shows no tax, e.g. 100 - 100 = 0.
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(5) - data.Rows(0).Item(5)
                        ' Checked, both cells 27 and 28 get the price without DDV. Unchecked, cell
                        ' 27 gets the price with DDV and cell 28 the price without.
                        DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(5)
                    Else
                        ' Unchecked, the odd cells 5, 9 and 11 get the retail price without DDV
                        ' (item 5), and the even cells 6, 10 and 12 get it with DDV (item 6), e.g.
                        ' 100 and 118.
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(6)
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(6)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(6)
                        ' Difference between the price with DDV and without, e.g. 118 - 100 = 18.
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(6) - data.Rows(0).Item(5)
                        DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(6)
                        DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(5)
                    End If

                    ' Cell 7 takes the customer rebate from the header. Cell 8 starts at 0 for
                    ' each new line.
                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0


                    ' Cell 14 is first reset to False and only later set to True when Art_Sherbim
                    ' (item 10) is 1. A row reused for a new code therefore never keeps an old
                    ' True.
                    DG.Rows(cRed).Cells(14).Value = False

                    ' Cell 15 holds the tax percentage only when DDVMK is True; otherwise it is 0.
                    If DDVMK = True Then
                        ' Item 11 is Tatim_Perqin from the joined tax table, e.g. 18 for an 18
                        ' percent rate.
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If


                    ' The comparison converts item 10 to a number. A NULL Art_Sherbim comes back
                    ' as DBNull, which cannot be converted, so this column must hold a value.
                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    ' Cell 16 holds Art_ID, while cell 1 holds the internal code, so the row
                    ' carries both keys of the article.
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)
                    ' In this branch, cells 17 and 18 always take the supplier prices without and
                    ' with DDV (items 7 and 8), regardless of chk_clen32.
                    DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                    DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                    ' Cell 19 takes the raw Art_Sherbim value, while cell 14 holds the same fact
                    ' as a Boolean.
                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)


                    ' Stock is looked up for the same account that chose the price set and for the
                    ' article's internal code, not its ID.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))

                    ' Cell 21 takes Art_MK (item 9) unchanged.
                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)

                    ' Cell 23 starts at 0 for each line that is looked up.
                    DG.Rows(cRed).Cells(23).Value = 0
                    ' Cell 24 takes Art_Paket_Sasia. It is the divisor for cell 31 further down.
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)

                    ' The rate must be positive before dividing. A zero or negative rate leaves
                    ' both foreign-currency cells at 0. Example: 118 / 61.5 = 1.9187.
                    If txt_kurs.Value > 0 Then

                        If chk_clen32.Checked = True Then
                            ' With chk_clen32 checked, both foreign-currency cells use the price
                            ' without DDV, e.g. 100 / 61.5 = 1.6260.
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(5) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(5) / txt_kurs.Value
                        Else
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(6) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(6) / txt_kurs.Value
                        End If

                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If

                ElseIf (sldPROD = "660") Then
                    ' The 660 branch has the same layout as 663, with the wholesale items 12 and
                    ' 13 in place of the retail items 5 and 6.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1
                    If chk_clen32.Checked = True Then
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(12)
                        ' Always 0, because the same wholesale price is subtracted from itself.
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(12) - data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(12)
                    Else
                        ' Unchecked, the wholesale price without DDV goes into cells 5, 9 and 11
                        ' and the price with DDV into cells 6, 10 and 12. For example, 90 and
                        ' 106.2 give 16.2 in cell 13.
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(13)
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(13)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(13)
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(13) - data.Rows(0).Item(12)
                        DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(13)
                        DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(12)

                    End If

                    ' The customer rebate from the header is copied into each new line at lookup
                    ' time. A later change in the header does not reach lines already filled.
                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0


                    DG.Rows(cRed).Cells(14).Value = False

                    If DDVMK = True Then
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If


                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)
                    DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                    DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)

                    ' Stock uses the same account that chose the price set: the row's own account
                    ' under Par_MultiOE = 1, otherwise the header account.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))

                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)

                    DG.Rows(cRed).Cells(23).Value = 0
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                    ' The foreign-currency cells in this branch follow the wholesale price:
                    ' without DDV when checked, with DDV otherwise.
                    If txt_kurs.Value > 0 Then

                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(12) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(12) / txt_kurs.Value
                        Else
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(13) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(13) / txt_kurs.Value
                        End If

                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If

                ElseIf (sldPROD = "630") Then
                    ' The 630 branch uses supplier prices, so cells 5 and 6 are written before the
                    ' rebate cells here, not after a retail price test.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1
                    ' Prg_Odluka_NabCeni = 3 writes the plan supplier price into both columns and
                    ' ignores chk_clen32.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(15)
                    Else
                        ' Unless the plan price applies, a checked chk_clen32 writes the supplier
                        ' price without DDV (item 7) into both cells. Unchecked, items 7 and 8 go
                        ' in that order.
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(8)
                        End If

                    End If

                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0

                    ' Prg_Odluka_NabCeni is tested again for cells 9 to 13, with the same choice
                    ' as for cells 5 and 6, so these two groups always agree.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(15)
                        ' Always 0, because the plan supplier price is used for both the with and
                        ' without columns.
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(15) - data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(7) - data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(8)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(8)
                            ' For example, a supplier price of 50 without and 59 with DDV gives 9
                            ' in cell 13.
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(8) - data.Rows(0).Item(7)
                        End If

                    End If
                    ' As in the other branches, cell 14 is reset first, and the Art_Sherbim test
                    ' below can only set it to True.
                    DG.Rows(cRed).Cells(14).Value = False

                    If DDVMK = True Then
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If

                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)

                    ' Unlike 663 and 660, cells 17 and 18 here follow the same plan-or-supplier
                    ' choice as cells 5 and 6.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                        End If
                    End If

                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)

                    ' The stock lookup takes the internal code (item 1), not Art_ID.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))
                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)
                    DG.Rows(cRed).Cells(23).Value = 0
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                    ' The plan price is not used for these cells, even when Prg_Odluka_NabCeni is
                    ' 3. Checked, both cells take item 7. Unchecked, cell 25 takes item 7 and cell
                    ' 26 takes item 8, so the two cells differ only in this case.
                    If txt_kurs.Value > 0 Then

                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(7) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(7) / txt_kurs.Value
                        Else
                            DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(7) / txt_kurs.Value
                            DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(8) / txt_kurs.Value
                        End If

                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If
                    ' Cells 27 and 28 take the wholesale prices (13 and 12) here, even though
                    ' cells 5 and 6 carry supplier or plan prices.
                    DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(13)
                    ' Cell 28 takes the wholesale price without DDV (item 12), to pair with item
                    ' 13 in cell 27.
                    DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(12)
                ElseIf (sldPROD = "310") Then
                    ' The 310 branch matches 630 for cells 1 to 24. Only the foreign-currency
                    ' cells below differ.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1
                    ' With Prg_Odluka_NabCeni = 3, item 15 goes into both cells 5 and 6, whatever
                    ' chk_clen32 says.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(8)
                        End If
                    End If

                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0

                    ' This follows the same plan-or-supplier choice as cells 5 and 6, so cell 13
                    ' is 0 under the plan price or under a checked chk_clen32.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(15) - data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(7) - data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(8)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(8)
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(8) - data.Rows(0).Item(7)
                        End If
                    End If

                    DG.Rows(cRed).Cells(14).Value = False

                    If DDVMK = True Then
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If


                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)

                    ' Cells 17 and 18 repeat the plan-or-supplier choice made for cells 5 and 6.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(7)
                        Else
                            DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                            DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                        End If
                    End If

                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)

                    ' Stock comes from the account selected earlier and the article's internal
                    ' code, as in the other branches.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))
                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)
                    DG.Rows(cRed).Cells(23).Value = 0
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                    ' For 310, the foreign-currency cells always use the wholesale price with DDV
                    ' (item 13), whatever chk_clen32 or Prg_Odluka_NabCeni say.
                    If txt_kurs.Value > 0 Then
                        ' For example, a wholesale price of 106.2 with DDV and a rate of 61.5
                        ' gives 1.7268 in both cells.
                        DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(13) / txt_kurs.Value
                        DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(13) / txt_kurs.Value
                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If

                    ' Cells 27 and 28 take the wholesale prices with and without DDV, independent
                    ' of the supplier or plan prices in cells 5 and 6.
                    DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(13)
                    DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(12)
                ElseIf (sldPROD = "633") Then
                    ' The 633 branch uses retail prices 5 and 6, but Prg_Odluka_NabCeni = 3
                    ' replaces them with the plan price, as in 630 and 310.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(15)
                    Else

                        ' Without the plan price, a checked chk_clen32 writes the retail price
                        ' without DDV into both cells.
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(5)
                        Else
                            DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(6)
                        End If

                    End If

                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0

                    ' Cells 9 to 13 repeat the choice made for cells 5 and 6. Cell 13 is 0 under
                    ' the plan price or a checked chk_clen32.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(15) - data.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(5) - data.Rows(0).Item(5)
                        Else
                            ' Unchecked, the retail price without DDV goes into cells 9 and 11 and
                            ' with DDV into 10 and 12, e.g. 100 and 118.
                            DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(6)
                            DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(5)
                            DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(6)
                            DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(6) - data.Rows(0).Item(5)
                        End If

                    End If
                    DG.Rows(cRed).Cells(14).Value = False

                    If DDVMK = True Then
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If

                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)

                    ' Only the plan price overrides the supplier prices in cells 17 and 18 here.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(15)
                        DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(15)
                    Else
                        ' In this Else, cells 17 and 18 take supplier prices 7 and 8 without
                        ' checking chk_clen32.
                        DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                        DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                    End If

                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)


                    ' Stock uses the account chosen before the prefix test and the internal code.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))
                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)
                    DG.Rows(cRed).Cells(23).Value = 0
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                    ' For 633, the foreign-currency cells always use the wholesale price with DDV
                    ' (item 13).
                    If txt_kurs.Value > 0 Then
                        DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(13) / txt_kurs.Value
                        DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(13) / txt_kurs.Value
                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If
                    ' As in 630 and 310, cells 27 and 28 take wholesale prices here, even though
                    ' the line itself is priced from retail or plan prices.
                    DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(13)
                    DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(12)

                Else
                    ' Fallback for any other prefix: retail prices are taken as stored, and
                    ' chk_clen32 is not consulted.
                    DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                    DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                    DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                    DG.Rows(cRed).Cells(4).Value = 1
                    ' Retail prices go in as stored: item 5 without DDV and item 6 with DDV.
                    DG.Rows(cRed).Cells(5).Value = data.Rows(0).Item(5)
                    DG.Rows(cRed).Cells(6).Value = data.Rows(0).Item(6)

                    DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                    DG.Rows(cRed).Cells(8).Value = 0
                    ' Cells 9 to 12 alternate without and with DDV, as in the unchecked 663 case.
                    DG.Rows(cRed).Cells(9).Value = data.Rows(0).Item(5)
                    DG.Rows(cRed).Cells(10).Value = data.Rows(0).Item(6)
                    DG.Rows(cRed).Cells(11).Value = data.Rows(0).Item(5)
                    DG.Rows(cRed).Cells(12).Value = data.Rows(0).Item(6)


                    ' For example, 200 without and 236 with DDV give 36.
                    DG.Rows(cRed).Cells(13).Value = data.Rows(0).Item(6) - data.Rows(0).Item(5)

                    DG.Rows(cRed).Cells(14).Value = False

                    If DDVMK = True Then
                        DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                    Else
                        DG.Rows(cRed).Cells(15).Value = 0
                    End If

                    If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                    DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)

                    ' Cells 17 and 18 take the supplier prices without and with DDV.
                    DG.Rows(cRed).Cells(17).Value = data.Rows(0).Item(7)
                    DG.Rows(cRed).Cells(18).Value = data.Rows(0).Item(8)
                    DG.Rows(cRed).Cells(19).Value = data.Rows(0).Item(10)


                    ' Stock uses the same account as the other prefixes, so an unknown prefix
                    ' still gets a stock figure.
                    DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(tmpproracunski_korisnik_id, data.Rows(0).Item(1))

                    DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)

                    DG.Rows(cRed).Cells(23).Value = 0
                    DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                    ' The foreign-currency cells use the retail price with DDV (item 6), e.g. 236
                    ' / 61.5 = 3.8374.
                    If txt_kurs.Value > 0 Then
                        DG.Rows(cRed).Cells(25).Value = data.Rows(0).Item(6) / txt_kurs.Value
                        DG.Rows(cRed).Cells(26).Value = data.Rows(0).Item(6) / txt_kurs.Value
                    Else
                        DG.Rows(cRed).Cells(25).Value = 0
                        DG.Rows(cRed).Cells(26).Value = 0
                    End If

                    ' Cell 27 gets the retail price with DDV and cell 28 the price without, the
                    ' same pairing as cells 6 and 5.
                    DG.Rows(cRed).Cells(27).Value = data.Rows(0).Item(6)
                    DG.Rows(cRed).Cells(28).Value = data.Rows(0).Item(5)
                End If

                ' Cell 31 is stock divided by package quantity, e.g. 25 / 12 = 2.0833 before
                ' NUmDec2 with 2. A zero, DBNull or non-numeric package quantity gives 0 instead
                ' of dividing.
                If IsNumeric(DG.Rows(cRed).Cells(24).Value) = True Then
                    ' The numeric test above has already sent DBNull or text to the last Else.
                    ' This test catches zero so the division below never divides by 0.
                    If (DG.Rows(cRed).Cells(24).Value = 0) Then
                        DG.Rows(cRed).Cells(31).Value = 0
                    Else
                        ' Cell 20 holds the stock just written by whichever prefix branch ran, so
                        ' stock and package quantity refer to the same article, e.g. 30 / 12 =
                        ' 2.5.
                        DG.Rows(cRed).Cells(31).Value = NUmDec2(NotNull(DG.Rows(cRed).Cells(20).Value, 0) / NotNull(DG.Rows(cRed).Cells(24).Value, 0), 2)

                    End If
                Else
                    ' Reached when cell 24 is not numeric. This includes a NULL Art_Paket_Sasia,
                    ' because IsNumeric returns False for DBNull.
                    DG.Rows(cRed).Cells(31).Value = 0
                End If


                ' Cell 34 takes Art_Cmim_Shites_Gar (item 16).
                DG.Rows(cRed).Cells(34).Value = data.Rows(0).Item(16)


            Else

                ' This branch ignores the account prefix and the stored price columns. The price
                ' is the average purchase price for the article, the header account and the year
                ' of cmb_DataOD.
                Dim specijalna_cena As Double
                ' This is the average price with the tax percentage from the joined tax table
                ' added.
                Dim specijalna_cena_skd As Double

                ' cRed is taken before any write, so all later cell writes go to the same row
                ' index.
                Dim cRed As Integer = DG.CurrentRow.Index
                ' This branch always uses the header account txt_PR1_konto, for both the price and
                ' the stock, regardless of Par_MultiOE.
                specijalna_cena = Prosecna_Nabavna_Cena(data.Rows(0).Item(1), txt_PR1_konto.Text, datumiOD.Year)
                ' Adds the tax percentage to the average price, e.g. 100 * (18 / 100 + 1) = 118.
                specijalna_cena_skd = specijalna_cena * (data.Rows(0).Item(11) / 100 + 1)
                DG.Rows(cRed).Cells(1).Value = data.Rows(0).Item(1)
                DG.Rows(cRed).Cells(2).Value = data.Rows(0).Item(2)
                DG.Rows(cRed).Cells(3).Value = data.Rows(0).Item(4)
                DG.Rows(cRed).Cells(4).Value = 1
                DG.Rows(cRed).Cells(5).Value = specijalna_cena
                ' Cells 5 and 6 take the average price without and with tax. No account prefix,
                ' chk_clen32 or Prg_Odluka_NabCeni is consulted.
                DG.Rows(cRed).Cells(6).Value = specijalna_cena_skd

                DG.Rows(cRed).Cells(7).Value = txt_Kupuvac_Rabat.Value
                DG.Rows(cRed).Cells(8).Value = 0
                DG.Rows(cRed).Cells(9).Value = specijalna_cena
                DG.Rows(cRed).Cells(10).Value = specijalna_cena_skd
                DG.Rows(cRed).Cells(11).Value = specijalna_cena
                DG.Rows(cRed).Cells(12).Value = specijalna_cena_skd
                ' For example, an average price of 50 with 18 percent tax gives 59 - 50 = 9.
                DG.Rows(cRed).Cells(13).Value = specijalna_cena_skd - specijalna_cena
                ' Cells 14 and 19 are written only when Art_Sherbim is 1; otherwise they keep
                ' whatever value the row already had.
                If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(14).Value = True
                ' Cell 15 follows the same DDVMK rule as in the price-set branches: the tax
                ' percentage when True, otherwise 0.
                If DDVMK = True Then
                    DG.Rows(cRed).Cells(15).Value = data.Rows(0).Item(11)
                Else
                    DG.Rows(cRed).Cells(15).Value = 0
                End If

                ' Cell 16 keeps Art_ID here as well, so both branches store the same key.
                DG.Rows(cRed).Cells(16).Value = data.Rows(0).Item(0)
                ' Cells 17 and 18 take the average price instead of the supplier prices used in
                ' the other branch.
                DG.Rows(cRed).Cells(17).Value = specijalna_cena
                DG.Rows(cRed).Cells(18).Value = specijalna_cena_skd
                ' Cell 19 receives True here, not the raw Art_Sherbim value written in the
                ' price-set branch.
                If data.Rows(0).Item(10) = 1 Then DG.Rows(cRed).Cells(19).Value = True
                DG.Rows(cRed).Cells(20).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, data.Rows(0).Item(1))
                DG.Rows(cRed).Cells(21).Value = data.Rows(0).Item(9)
                DG.Rows(cRed).Cells(23).Value = 0
                DG.Rows(cRed).Cells(24).Value = data.Rows(0).Item(14)


                ' As above, the rate must be positive; with a rate of 0 both foreign-currency
                ' cells are 0.
                If txt_kurs.Value > 0 Then
                    ' The foreign-currency cells use the average price with tax, e.g. 59 / 61.5 =
                    ' 0.9593.
                    DG.Rows(cRed).Cells(25).Value = specijalna_cena_skd / txt_kurs.Value
                    DG.Rows(cRed).Cells(26).Value = specijalna_cena_skd / txt_kurs.Value
                Else
                    DG.Rows(cRed).Cells(25).Value = 0
                    DG.Rows(cRed).Cells(26).Value = 0
                End If
                ' Cell 27 takes the price with tax and cell 28 the price without, the same order
                ' as in the price-set branches.
                DG.Rows(cRed).Cells(27).Value = specijalna_cena_skd
                DG.Rows(cRed).Cells(28).Value = specijalna_cena

                ' Same package rule as the other branch: a zero, DBNull or non-numeric package
                ' quantity gives 0 in cell 31.
                If IsNumeric(DG.Rows(cRed).Cells(24).Value) = True Then
                    If (DG.Rows(cRed).Cells(24).Value = 0) Then
                        DG.Rows(cRed).Cells(31).Value = 0
                    Else
                        ' Cell 20 here is stock for the header account, so the ratio uses that
                        ' account's stock, e.g. 30 / 12 = 2.5.
                        DG.Rows(cRed).Cells(31).Value = NUmDec2(NotNull(DG.Rows(cRed).Cells(20).Value, 0) / NotNull(DG.Rows(cRed).Cells(24).Value, 0), 2)

                    End If
                Else
                    DG.Rows(cRed).Cells(31).Value = 0
                End If


                ' Cell 34 takes Art_Cmim_Shites_Gar (item 16), the same as in the price-set
                ' branch, so both branches fill it.
                DG.Rows(cRed).Cells(34).Value = data.Rows(0).Item(16)


            End If

        End If
    End Sub



End Class
