Option Compare Text
Imports System
Imports System.Data
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports MySql.Data.MySqlClient
Imports CalriFen.Funkcionet_Perbashketa
Imports Infragistics.Win.UltraWinEditors
Imports Microsoft.VisualBasic
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.UI
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes the lookup key as text and a mode flag: _SB of "S" searches by Art_NrIntern, and
    ''' anything else searches by Art_ID. It always writes into DG.CurrentRow, so the caller must
    ''' have a current row selected. Only the first returned row is used, so a key matching several
    ''' articles fills the grid from whichever row the database returns first.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String, ByVal _SB As String)
        ' A new connection is created on each call and closed in the Finally below, so no
        ' connection outlives the lookup.
        Dim Konekcioni As New MySqlConnection
        Dim adapter As MySqlDataAdapter
        Dim SelectQuery As String
        Dim dt As New DataTable
        Konekcioni.ConnectionString = My.Settings.DBConnStr
        ' Under Option Compare Text this comparison is case-insensitive, so "s" also selects the
        ' Art_NrIntern search.
        If _SB = "S" Then
            ' Both query variants return the same 18 columns in the same order, and every
            ' dt.Rows(0)(n) index below depends on that order: 0 Art_ID, 1 Art_NrIntern, 2 name
            ' with model, 4 Art_Njesia, 5/6 Art_Cmimi_Pakic and its _DDV, 7/8 Art_Cmimi_Furnizues
            ' and its _DDV, 9 Art_MK, 10 Art_Sherbim, 11 Tatim_Perqin, 12/13 Art_Cmimi_Shumic and
            ' its _DDV, 14 Art_Paket_Sasia, 15 Art_Cmimi_Plan_Furn, 16 Art_Cmim_Shites_Gar, 17
            ' Art_TipCena. Inserting a column anywhere but the end shifts all of them.
            SelectQuery = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
                "art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, " & _
                "art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " & _
                "art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar, Art_TipCena FROM " & vbTab & "art, " & vbTab & "llojtatimesh   " & _
                "WHERE " & vbTab & "art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Else
            ' Identical to the query above except that the WHERE matches Art_ID. In both queries
            ' the join on Art_Tatim_ID = Tatim_ID drops an article whose tax id has no
            ' llojtatimesh row, so such an article is handled exactly like one that does not
            ' exist.
            SelectQuery = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
            "art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, " & _
            "art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " & _
            "art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar, Art_TipCena FROM " & vbTab & "art, " & vbTab & "llojtatimesh   " & _
            "WHERE " & vbTab & "art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        End If
        ' The Finally closes the connection whether or not Open or Fill throws. The exception
        ' itself is not caught, so it reaches the caller before any grid cell is touched.
        Try
        Konekcioni.Open()

        ' The parameter must be added to the adapter's SelectCommand before Fill runs, because the
        ' SQL text refers to @artikulli_id.
        adapter = New MySqlDataAdapter(SelectQuery, Konekcioni)
        ' The key is passed as a parameter rather than spliced into the SQL text, and it is bound
        ' as the string the caller supplied in either search mode.
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        ' After Fill, dt holds zero or more matching rows. Everything below reads only dt and the
        ' grid, so the connection can be closed before any of it runs.
        adapter.Fill(dt)
        Finally
        Konekcioni.Close()
        End Try
        ' DDVMK selects between two parallel fillings. When it is set, plain prices go to the net
        ' columns and _DDV prices to the gross columns, with their difference as tax in column 13.
        ' When it is clear, the Else branch at the bottom puts the _DDV price into both and sets
        ' tax to 0.
        If DDVMK Then
            ' Not-found handling exists only on the DDVMK path. The other path silently leaves the
            ' row as it was when no article matches.
            If dt.Rows.Count = 0 Then
                Dim PMes As String = "" : Dim PTit As String = ""
                ' _gjuha() picks the message language: "mk", "sq" and "tr" each get their own
                ' text, and any other value falls back to Cyrillic text like the "mk" case.
                If _gjuha() = "mk" Then
                    PMes = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                    PTit = "ВНИМАНИЕ !!!"
                ElseIf _gjuha() = "sq" Then
                    PMes = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                    PTit = "KUJDES !!!"
                ElseIf _gjuha() = "tr" Then
                    PMes = "Şifre girilen ile hiçbir Öğe, kontrol ediniz"
                    PTit = "DIKKAT !!!"
                Else
                    PMes = "Непостои Артикал со внесена Шифра, ве молиме проверет"
                    PTit = "ВНИМАНИЕ !!!"
                End If
                ' The message box is modal, so the row is removed only after the user dismisses
                ' it.
                MsgBox(PMes, MsgBoxStyle.Critical, PTit)
                ' The row with the unknown code is removed rather than cleared. Focus then moves
                ' to column 1 of the grid's new-row placeholder so another code can be typed
                ' straight away.
                DG.Rows.Remove(DG.CurrentRow)
                DG.CurrentCell = DG(1, DG.NewRowIndex)
            Else
                ' kontoFU is a three-character account prefix that decides which article price
                ' columns feed the row. Example: a konto of "630120" gives "630", a Par_llojForme
                ' of "Mesecno" gives "740" regardless of the konto, and with Par_MultiOE set an
                ' empty column 33 gives "663".
                Dim kontoFU As String
                If Par_MultiOE = 0 Then
                    ' Because of Option Compare Text, "mesecno" or "MESECNO" also match here.
                    If Par_llojForme = "Mesecno" Or Par_VetUsluga = 1 Then
                        kontoFU = "740"
                    Else
                        ' Substring(0, 3) throws if the konto text is shorter than three
                        ' characters, so the text box must already hold a full account before an
                        ' article is looked up.
                        kontoFU = txt_PR1_konto.Text.Substring(0, 3)
                    End If
                Else
                    ' With Par_MultiOE set, each row carries its own account in column 33, so the
                    ' prefix is chosen per row rather than per document. An empty cell defaults to
                    ' "663".
                    If NotNull(DG(33, DG.CurrentRow.Index).Value, "") = "" Then
                        kontoFU = "663"
                    Else
                        ' The column 33 value is under the same three-character precondition as
                        ' the text box above.
                        kontoFU = DG(33, DG.CurrentRow.Index).Value.ToString.Substring(0, 3)
                    End If
                End If
                Dim RowIndx As Integer
                ' The 663 and 740 prefixes both take the Art_Cmimi_Pakic pair for the sale
                ' columns. The 740 prefix additionally zeroes the cost columns further down.
                If kontoFU = "663" Or kontoFU = "740" Then
                    RowIndx = DG.CurrentRow.Index
                    ' Column 1 gets Art_NrIntern even when the search was by Art_ID, so after this
                    ' call the row shows the internal code. Column 2 gets the name joined with the
                    ' model, where IFNULL turns a missing model into an empty string so that
                    ' CONCAT does not return NULL.
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    ' Quantity starts at 1, which is why the total columns 11 and 12 can be set
                    ' equal to the unit prices without any multiplication.
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(5)
                    DG(6, RowIndx).Value = dt.Rows(0)(6)
                    ' The discount percent comes from Fak_Kupuvac_Rabat, while the
                    ' discounted-price columns 9 to 12 are filled with the undiscounted article
                    ' prices. This method itself does not apply the percentage.
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV Total
                    ' Tax is the gross price of one unit minus its net price, e.g. 118 - 100 = 18.
                    ' These are late-bound Object operations, so a DBNull in either price makes
                    ' the subtraction throw at run time.
                    DG(13, RowIndx).Value = dt.Rows(0)(6) - dt.Rows(0)(5)  'Iznos DDV
                    ' With Par_VetUsluga set, column 14 and column 19 below are forced to 1
                    ' whatever Art_Sherbim holds. Otherwise both columns copy Art_Sherbim.
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    ' Column 15 holds Tatim_Perqin only when My.Settings.Firma_EdbMK is 1, and 0
                    ' otherwise. In the PROS case column 18 is computed from column 15, so a 0
                    ' here makes the cost with _DDV equal the cost without it.
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    If dt.Rows(0)(10) = 1 Then
                        DG(16, RowIndx).Value = True            'Se Sledi EB
                    Else
                        DG(16, RowIndx).Value = False           'Se Sledi EB
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID

                    ' For 740 the cost columns 17 and 18 are zeroed and Art_TipCena is not
                    ' consulted, so column 37 keeps whatever it held before. For 663 the cost
                    ' follows Art_TipCena.
                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        ' Art_TipCena chooses how the cost in columns 17 and 18 is obtained, and
                        ' its text is copied into column 37. The comparisons are case-insensitive
                        ' under Option Compare Text, and a NULL type becomes "" and falls through
                        ' to the final Else.
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            ' This picks the stock location passed for the average cost. It is the
                            ' row's column 33, with "740000" as NotNull's fallback, when
                            ' Par_MultiOE is 1; "740000" when Par_VetUsluga is 1; and the konto
                            ' text box otherwise.
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' Prosecna_Nabavna_Cena is queried with Art_NrIntern, the location
                            ' above and the year of cmb_DataOD, so the date picker must hold a
                            ' value that CDate can convert.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year)  'Nabavna Cena
                            ' Column 18 is the cost raised by the percentage in column 15.
                            ' Example: a cost of 100 with 18 in column 15 gives 100 * (18 / 100 +
                            ' 1) = 118. With Firma_EdbMK off, column 15 is 0 and column 18 equals
                            ' 100.
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            ' FIFO fills no cost here. Columns 17 and 18 keep their previous
                            ' values, and the quantity set to 1 above is reset to 0 for this row.
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            ' LIFO and the final Else both copy the Art_Cmimi_Furnizues pair into
                            ' the cost columns as it is.
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            ' PLAN puts Art_Cmimi_Plan_Furn into both cost columns, and no
                            ' percentage is applied to column 18.
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If

                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If

                    ' Column 23 always starts at 0. Column 24 gets Art_Paket_Sasia, which the
                    ' package coefficient at the end of the method divides by.
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' In this branch columns 25 and 26 take the Art_Cmimi_Pakic pair in crossed
                    ' order: column 25 gets the _DDV price and column 26 the plain one.
                    DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(5)   'Orig Cena Po EDM  - BEZ DTM

                    ' With Prg_Odluka_NabCeni equal to 3, both columns 31 and 32 take
                    ' Art_Cmimi_Plan_Furn; otherwise both are 0. Every branch of the DDVMK path
                    ' applies this same rule.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                    Else
                        DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                    End If
                ElseIf kontoFU = "660" Or kontoFU = "633" Then
                    ' The 660 and 633 prefixes differ from the branch above only in their price
                    ' source. The Art_Cmimi_Shumic pair feeds the sale, discounted, total and tax
                    ' columns, and also columns 25 and 26.
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(12)
                    DG(6, RowIndx).Value = dt.Rows(0)(13)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(12)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(13)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(12)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(13)    'Cena Po Popust DDV Total
                    ' Example: an Art_Cmimi_Shumic of 50 with an _DDV of 59 gives a tax amount of
                    ' 9 in column 13.
                    DG(13, RowIndx).Value = dt.Rows(0)(13) - dt.Rows(0)(12)  'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID

                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' This uses the same location rule as the 663 case. The Art_NrIntern
                            ' returned by the lookup is passed, not the typed key, so the call
                            ' behaves the same in either search mode.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year)      'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If

                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' Columns 25 and 26 here take the Art_Cmimi_Shumic pair, _DDV price first,
                    ' instead of the Art_Cmimi_Pakic pair used by the other branches.
                    DG(25, RowIndx).Value = dt.Rows(0)(13)   'Orig Kolicina     - SO DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(12)   'Orig Cena Po EDM  - SO DTM

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                    Else
                        DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                    End If
                ElseIf kontoFU = "630" Then
                    ' The 630 prefix produces the same cell values as the final Else branch, with
                    ' sale prices taken from the Art_Cmimi_Pakic pair.
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(5)
                    DG(6, RowIndx).Value = dt.Rows(0)(6)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV Total
                    DG(13, RowIndx).Value = dt.Rows(0)(6) - dt.Rows(0)(5)  'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    If dt.Rows(0)(10) = 1 Then
                        DG(16, RowIndx).Value = True            'Se Sledi EB
                    Else
                        DG(16, RowIndx).Value = False           'Se Sledi EB
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID

                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' This is the same average-cost lookup as in the other branches,
                            ' located by the row's column 33, by "740000" or by the konto text
                            ' box.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year) 'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If

                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' The crossed order is the same as elsewhere: column 25 takes
                    ' Art_Cmimi_Pakic_DDV and column 26 takes Art_Cmimi_Pakic.
                    DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(5)   'Orig Cena Po EDM  - BEZ DTM

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                    Else
                        DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                    End If
                ElseIf kontoFU = "310" Then
                    ' The 310 prefix fills the sale columns from Art_Cmimi_Plan_Furn or from the
                    ' Art_Cmimi_Furnizues pair rather than from Art_Cmimi_Pakic. Which one is used
                    ' depends on whether Prg_Odluka_NabCeni is 3.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        RowIndx = DG.CurrentRow.Index
                        DG(1, RowIndx).Value = dt.Rows(0)(1)
                        DG(2, RowIndx).Value = dt.Rows(0)(2)
                        DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                        DG(4, RowIndx).Value = 1
                        DG(5, RowIndx).Value = dt.Rows(0)(15)
                        ' The gross price is computed, not read: Art_Cmimi_Plan_Furn times
                        ' (Tatim_Perqin / 100 + 1). Example: 50 at 5 gives 50 * 1.05 = 52.5, and
                        ' the tax amount in column 13 becomes 52.5 - 50 = 2.5.
                        DG(6, RowIndx).Value = dt.Rows(0)(15) * ((dt.Rows(0)(11) / 100) + 1)
                        DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                        DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                        DG(9, RowIndx).Value = dt.Rows(0)(15)   'Cena Po Popust
                        DG(10, RowIndx).Value = dt.Rows(0)(15) * ((dt.Rows(0)(11) / 100) + 1)    'Cena Po Popust DDV
                        DG(11, RowIndx).Value = dt.Rows(0)(15)   'Cena Po Popust Total Pa
                        DG(12, RowIndx).Value = dt.Rows(0)(15) * ((dt.Rows(0)(11) / 100) + 1)    'Cena Po Popust DDV Total
                        DG(13, RowIndx).Value = dt.Rows(0)(15) * ((dt.Rows(0)(11) / 100) + 1) - dt.Rows(0)(15)  'Iznos DDV
                        If Par_VetUsluga = 1 Then
                            DG(14, RowIndx).Value = 1   'Se Sledi
                        Else
                            DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                        End If

                        If My.Settings.Firma_EdbMK = 1 Then
                            DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                        Else
                            DG(15, RowIndx).Value = 0                'EB KARTICKA 
                        End If

                        If dt.Rows(0)(10) = 1 Then
                            DG(16, RowIndx).Value = True            'Se Sledi EB
                        Else
                            DG(16, RowIndx).Value = False           'Se Sledi EB
                        End If

                        DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID

                        If kontoFU = "740" Then
                            'Ne vrakjame vo stavkite
                            DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                            DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                        Else
                            If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                                Dim MagLokProci As String = ""
                                If Par_MultiOE = 1 Then
                                    MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                                Else
                                    If Par_VetUsluga = 1 Then
                                        MagLokProci = "740000"
                                    Else
                                        MagLokProci = txt_PR1_konto.Value
                                    End If
                                End If
                                ' The Art_TipCena cost rules apply unchanged inside the 310
                                ' branch, so the cost columns can come from a different source
                                ' than the price columns filled above.
                                DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year)  'Nabavna Cena
                                DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                            ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                                DG(4, RowIndx).Value = 0
                            ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                                DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                            ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                                DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                            Else
                                DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                            End If
                        End If

                        If Par_VetUsluga = 1 Then
                            DG(19, RowIndx).Value = 1               'EB
                        Else
                            DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                        End If
                        DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                        DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                        DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                        DG(26, RowIndx).Value = dt.Rows(0)(5)   'Orig Cena Po EDM  - BEZ DTM

                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                            DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                        Else
                            DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                            DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                        End If

                    Else
                        ' When Prg_Odluka_NabCeni is not 3, the 310 row uses the
                        ' Art_Cmimi_Furnizues pair for price, discounted price, totals and tax.
                        ' For LIFO or an unknown Art_TipCena, the sale and cost columns therefore
                        ' end up equal.
                        RowIndx = DG.CurrentRow.Index
                        DG(1, RowIndx).Value = dt.Rows(0)(1)
                        DG(2, RowIndx).Value = dt.Rows(0)(2)
                        DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                        DG(4, RowIndx).Value = 1
                        DG(5, RowIndx).Value = dt.Rows(0)(7)
                        DG(6, RowIndx).Value = dt.Rows(0)(8)
                        DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                        DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                        DG(9, RowIndx).Value = dt.Rows(0)(7)   'Cena Po Popust
                        DG(10, RowIndx).Value = dt.Rows(0)(8)    'Cena Po Popust DDV
                        DG(11, RowIndx).Value = dt.Rows(0)(7)   'Cena Po Popust Total Pa
                        DG(12, RowIndx).Value = dt.Rows(0)(8)    'Cena Po Popust DDV Total
                        ' Example: an Art_Cmimi_Furnizues of 80 with an _DDV of 96 gives 16 in
                        ' column 13.
                        DG(13, RowIndx).Value = dt.Rows(0)(8) - dt.Rows(0)(7)  'Iznos DDV
                        If Par_VetUsluga = 1 Then
                            DG(14, RowIndx).Value = 1   'Se Sledi
                        Else
                            DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                        End If

                        If My.Settings.Firma_EdbMK = 1 Then
                            DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                        Else
                            DG(15, RowIndx).Value = 0                'EB KARTICKA 
                        End If

                        If dt.Rows(0)(10) = 1 Then
                            DG(16, RowIndx).Value = True            'Se Sledi EB
                        Else
                            DG(16, RowIndx).Value = False           'Se Sledi EB
                        End If

                        DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID

                        If kontoFU = "740" Then
                            'Ne vrakjame vo stavkite
                            DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                            DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                        Else
                            If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                                Dim MagLokProci As String = ""
                                If Par_MultiOE = 1 Then
                                    MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                                Else
                                    If Par_VetUsluga = 1 Then
                                        MagLokProci = "740000"
                                    Else
                                        MagLokProci = txt_PR1_konto.Value
                                    End If
                                End If
                                DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year)  'Nabavna Cena
                                DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                            ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                                DG(4, RowIndx).Value = 0
                            ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                                DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                            ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                                DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                            Else
                                DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                                DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                                DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                            End If
                        End If

                        If Par_VetUsluga = 1 Then
                            DG(19, RowIndx).Value = 1               'EB
                        Else
                            DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                        End If
                        DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                        DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                        ' Here column 25 receives the supplier price with VAT, and column 26
                        ' the one without VAT.
                        DG(25, RowIndx).Value = dt.Rows(0)(8)   'Orig Kolicina     - BEZ DTM
                        DG(26, RowIndx).Value = dt.Rows(0)(7)   'Orig Cena Po EDM  - BEZ DTM

                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                            DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                        Else
                            DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                            DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                        End If
                    End If
                Else
                    ' Any prefix not matched above lands here, so in this branch the cost columns
                    ' always follow Art_TipCena.
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(5)
                    DG(6, RowIndx).Value = dt.Rows(0)(6)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(5)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV Total
                    DG(13, RowIndx).Value = dt.Rows(0)(6) - dt.Rows(0)(5)  'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID
                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' The average cost again uses Art_NrIntern, the chosen location and
                            ' the year of cmb_DataOD.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year) 'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' The crossed order applies again: column 25 gets the _DDV sale price and
                    ' column 26 the plain one.
                    DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(5)   'Orig Cena Po EDM  - BEZ DTM
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(31, RowIndx).Value = dt.Rows(0)(15)   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = dt.Rows(0)(15)   'Angaziran Nab Donesen
                    Else
                        DG(31, RowIndx).Value = 0   'AngazNab Rasp Art
                        DG(32, RowIndx).Value = 0   'Angaziran Nab Donesen
                    End If
                End If

                ' Stock on hand is looked up after the branch, so every prefix gets it, using the
                ' konto text box and the internal code just written to column 1. With Par_MultiOE
                ' set, the text box is still used, not column 33.
                DG(20, RowIndx).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG(1, RowIndx).Value) 'Zaliha momentalno
                ' Column 21 copies Art_MK from the article.
                DG(21, RowIndx).Value = dt.Rows(0)(9)   'Arkiklen
                ' The package coefficient divides current stock (column 20) by Art_Paket_Sasia
                ' (column 24), so it must run after both are written above. A non-numeric or zero
                ' package size yields 0 instead of a division.
                If IsNumeric(DG(24, RowIndx).Value) Then
                    If DG(24, RowIndx).Value = 0 Then
                        DG(35, RowIndx).Value = 0              'Koeficient Pakuvanje KOP=DGZM :[Paket Sasija]
                    Else
                        ' Example: stock 25 with a package size of 12 gives 25 / 12 = 2.0833...,
                        ' which NUmDec2 receives with 2 as its second argument. A null stock
                        ' passes 0 through NotNull and gives a coefficient of 0.
                        DG(35, RowIndx).Value = NUmDec2(NotNull(DG(20, RowIndx).Value, 0) / NotNull(DG(24, RowIndx).Value, 0), 2)              'Koeficient Pakuvanje KOP=DGZM :[Paket Sasija]
                    End If
                Else
                    DG(35, RowIndx).Value = 0
                End If
                ' Column 36 takes Art_Cmim_Shites_Gar, the column read last from the query,
                ' whatever the prefix.
                DG(36, RowIndx).Value = dt.Rows(0)(16)   'EB KARTICKA 
            End If
        Else
            ' On the path without DDVMK an empty result does nothing at all: the row keeps
            ' whatever the user typed and no message appears.
            If dt.Rows.Count <> 0 Then
                ' kontoFU is derived exactly as on the DDVMK path. It is 740 for Mesecno or
                ' Par_VetUsluga, otherwise the konto text box prefix, or with Par_MultiOE the
                ' column 33 prefix, with 663 for an empty cell.
                Dim kontoFU As String
                If Par_MultiOE = 0 Then
                    If Par_llojForme = "Mesecno" Or Par_VetUsluga = 1 Then
                        kontoFU = "740"
                    Else
                        kontoFU = txt_PR1_konto.Text.Substring(0, 3)
                    End If
                Else
                    If NotNull(DG(33, DG.CurrentRow.Index).Value, "") = "" Then
                        kontoFU = "663"
                    Else
                        kontoFU = DG(33, DG.CurrentRow.Index).Value.ToString.Substring(0, 3)
                    End If
                End If
                Dim RowIndx As Integer
                ' Here the 663 and 740 prefixes put Art_Cmimi_Pakic_DDV into every price column,
                ' net and gross alike, and the tax amount is a fixed 0. The plain Art_Cmimi_Pakic
                ' is never read on this path.
                If kontoFU = "663" Or kontoFU = "740" Then
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(6)
                    DG(6, RowIndx).Value = dt.Rows(0)(6)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(6)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(6)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV Total
                    ' Tax is 0 because net and gross hold the same figure here; e.g. 118 in both
                    ' columns 5 and 6 gives no tax amount.
                    DG(13, RowIndx).Value = 0  'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID
                    ' As on the DDVMK path, 740 zeroes the cost columns and skips Art_TipCena,
                    ' while 663 follows it.
                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' The average-cost lookup and the column 18 percentage work as on the
                            ' DDVMK path. Columns 17 and 18 can therefore still differ even though
                            ' the sale columns do not.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year)  'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PROS
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            ' FIFO again leaves the cost columns untouched and resets the quantity
                            ' in column 4 to 0.
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' Columns 25 and 26 both get the same Art_Cmimi_Pakic_DDV value. This path
                    ' writes neither column 31 nor column 32, so they keep their earlier contents
                    ' whatever Prg_Odluka_NabCeni says.
                    DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(6)   'Orig Cena Po EDM  - BEZ DTM
                ElseIf kontoFU = "660" Then
                    ' Only 660 is special-cased here, not 633. A 633 prefix falls through to the
                    ' final Else and is priced from Art_Cmimi_Pakic_DDV instead of
                    ' Art_Cmimi_Shumic.
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    ' Only the plain Art_Cmimi_Shumic is used, for net and gross alike; its _DDV
                    ' column is not read on this path.
                    DG(5, RowIndx).Value = dt.Rows(0)(12)
                    DG(6, RowIndx).Value = dt.Rows(0)(12)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(12)  'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(12)   'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(12)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(12)    'Cena Po Popust DDV Total
                    ' Tax is fixed at 0, to match the equal net and gross prices.
                    DG(13, RowIndx).Value = 0   'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID
                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            ' The cost is selected by Art_TipCena under the same rules as in every
                            ' other branch.
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year) 'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PROS
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' Columns 25 and 26 both take Art_Cmimi_Shumic.
                    DG(25, RowIndx).Value = dt.Rows(0)(12)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(12)   'Orig Cena Po EDM  - BEZ DTM

                Else
                    ' On this path every prefix other than 663, 740 and 660 is filled from
                    ' Art_Cmimi_Pakic_DDV, and that includes 310, 630 and 633. The
                    ' Art_Cmimi_Plan_Furn pricing of 310 therefore exists only when DDVMK is set.
                    RowIndx = DG.CurrentRow.Index
                    DG(1, RowIndx).Value = dt.Rows(0)(1)
                    DG(2, RowIndx).Value = dt.Rows(0)(2)
                    DG(3, RowIndx).Value = dt.Rows(0)(4) 'Njesia
                    DG(4, RowIndx).Value = 1
                    DG(5, RowIndx).Value = dt.Rows(0)(6)
                    DG(6, RowIndx).Value = dt.Rows(0)(6)
                    DG(7, RowIndx).Value = Fak_Kupuvac_Rabat 'rabat % 
                    DG(8, RowIndx).Value = 0   'Rabat vo Valuta
                    DG(9, RowIndx).Value = dt.Rows(0)(6)   'Cena Po Popust
                    DG(10, RowIndx).Value = dt.Rows(0)(6)    'Cena Po Popust DDV
                    DG(11, RowIndx).Value = dt.Rows(0)(6)   'Cena Po Popust Total Pa
                    DG(12, RowIndx).Value = dt.Rows(0)(6)   'Cena Po Popust DDV Total
                    ' Tax is 0 here, as in the other branches without DDVMK.
                    DG(13, RowIndx).Value = 0   'Iznos DDV
                    If Par_VetUsluga = 1 Then
                        DG(14, RowIndx).Value = 1   'Se Sledi
                    Else
                        DG(14, RowIndx).Value = dt.Rows(0)(10)   'Se Sledi
                    End If

                    If My.Settings.Firma_EdbMK = 1 Then
                        DG(15, RowIndx).Value = dt.Rows(0)(11)   'EB KARTICKA 
                    Else
                        DG(15, RowIndx).Value = 0                'EB KARTICKA 
                    End If

                    DG(16, RowIndx).Value = dt.Rows(0)(0)           'Art_ID
                    If kontoFU = "740" Then
                        'Ne vrakjame vo stavkite
                        DG(17, RowIndx).Value = 0               'Prosecna Nabavna Cena
                        DG(18, RowIndx).Value = 0               'Nabavna Cena so DDV
                    Else
                        If NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim MagLokProci As String = ""
                            If Par_MultiOE = 1 Then
                                MagLokProci = NotNull(DG(33, RowIndx).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    MagLokProci = "740000"
                                Else
                                    MagLokProci = txt_PR1_konto.Value
                                End If
                            End If
                            DG(17, RowIndx).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), MagLokProci, CDate(cmb_DataOD.Value).Year) 'Nabavna Cena
                            DG(18, RowIndx).Value = DG(17, RowIndx).Value * ((DG(15, RowIndx).Value / 100) + 1)
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PROS
                        ElseIf NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "")
                            DG(4, RowIndx).Value = 0
                        ElseIf NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'LIFO
                        ElseIf NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG(17, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(15)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'PLAN
                        Else
                            DG(17, RowIndx).Value = dt.Rows(0)(7)   'Nabavna Cena
                            DG(18, RowIndx).Value = dt.Rows(0)(8)   'Nabavna Cena so DDV
                            DG(37, RowIndx).Value = NotNull(dt.Rows(0)(17), "") 'Proseko
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG(19, RowIndx).Value = 1               'EB
                    Else
                        DG(19, RowIndx).Value = dt.Rows(0)(10)   'EB
                    End If
                    DG(23, RowIndx).Value = 0   'Se Sledi Koeficient
                    DG(24, RowIndx).Value = dt.Rows(0)(14)   'Se Sledi Paket Sasija
                    ' Both columns get the same value, as in the 663/740 branch of this path.
                    DG(25, RowIndx).Value = dt.Rows(0)(6)   'Orig Kolicina     - BEZ DTM
                    DG(26, RowIndx).Value = dt.Rows(0)(6)   'Orig Cena Po EDM  - BEZ DTM
                End If
                ' From here on this path mirrors the DDVMK ending: stock from the konto text box,
                ' Art_MK into column 21, the package coefficient, and Art_Cmim_Shites_Gar into
                ' column 36.
                DG(20, RowIndx).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG(1, RowIndx).Value) 'Zaliha momentalno
                DG(21, RowIndx).Value = dt.Rows(0)(9)   'Arkiklen
                ' The coefficient divides column 20 by column 24 after both are filled, and a zero
                ' or non-numeric package size gives 0. Example: stock 30 with a package size of 10
                ' gives 3 before NUmDec2.
                If IsNumeric(DG(24, RowIndx).Value) Then
                    If DG(24, RowIndx).Value = 0 Then
                        DG(35, RowIndx).Value = 0              'Koeficient Pakuvanje KOP=DGZM :[Paket Sasija]
                    Else
                        DG(35, RowIndx).Value = NUmDec2(NotNull(DG(20, RowIndx).Value, 0) / NotNull(DG(24, RowIndx).Value, 0), 2)              'Koeficient Pakuvanje KOP=DGZM :[Paket Sasija]
                    End If
                Else
                    DG(35, RowIndx).Value = 0
                End If
                ' On both paths column 36 is the last cell written.
                DG(36, RowIndx).Value = dt.Rows(0)(16)   'EB KARTICKA 
            End If
        End If
    End Sub

End Class
