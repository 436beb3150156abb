' Looks up one article in the MySQL art table, joined with llojtatimesh, and writes its data into
' the current row of the DG grid. When nothing matches, it warns the user and discards the row
' instead. ArtID_Kerko first picks the lookup column (Art_NrIntern or Art_ID) and fills a
' DataTable. It then branches on the setting Prg_Opt_Ispratnica_Cena: prices either come straight
' from the article record, chosen by the first three characters of the row's account, or are
' derived from Prosecna_Nabavna_Cena. Both paths read shared form state: DG's current row,
' txt_PR1_konto, txt_Kupuvac_Rabat, txt_kurs, chk_clen32 and DDVMK. Option Compare Text makes
' every string comparison here case-insensitive, so "s" selects the same query as "S" and "MK"
' matches "mk".
Option Compare Text

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits Form

    ''' <summary>
    ''' Fills the current DG row from the article whose code is artikulli_id; _SB = "S" searches by
    ''' Art_NrIntern, and any other value searches by Art_ID. DG must have a current row when this
    ''' is called, because every write and the removal on a miss target DG.CurrentRow. If several
    ''' articles match, only the first returned row is used.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String, ByVal _SB As String)

        Dim adapterArt As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ConnectionArt As New MySql.Data.MySqlClient.MySqlConnection
        Dim table_Art As New DataTable
        ' Each call builds its own connection from My.Settings.DBConnStr and closes it before the
        ' grid is touched, so no connection stays open while a message box is shown.
        ConnectionArt.ConnectionString = My.Settings.DBConnStr

        ' Both queries return the same 17 columns in the same order, and every grid write below
        ' reads them by position: 0 Art_ID, 1 Art_NrIntern, 2 name with model, 3 Art_Tatim_ID, 4
        ' Art_Njesia, 5/6 Art_Cmimi_Pakic and _DDV, 7/8 Art_Cmimi_Furnizues and _DDV, 9 Art_MK, 10
        ' Art_Sherbim, 11 Tatim_Perqin, 12/13 Art_Cmimi_Shumic and _DDV, 14 Art_Paket_Sasia, 15
        ' Art_Cmimi_Plan_Furn, 16 Art_Cmim_Shites_Gar. Adding or reordering a column shifts every
        ' index used below.
        Dim qArtikull As String

        If _SB = "S" Then
            ' IFNULL around Art_Model keeps the name when the model is empty, since MySQL CONCAT
            ' returns NULL if any argument is NULL. Because the tax table is joined in the WHERE
            ' clause, an article whose Art_Tatim_ID has no llojtatimesh row returns nothing and is
            ' reported as not found.
            qArtikull = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia," & _
                                                    " art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                                                    " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, art.Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar" &
                        " FROM " & vbTab & "art, " & vbTab & "llojtatimesh  " &
                        " WHERE " & vbTab & "art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Else
            ' Same select and column order, but matched on Art_ID instead of Art_NrIntern.
            qArtikull = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia," & _
                                                    " art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                                                    " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, art.Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar" &
                        " FROM " & vbTab & "art, " & vbTab & "llojtatimesh  " &
                        " WHERE " & vbTab & "art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        End If

        ' Open sits outside the Try, so a failed open propagates without reaching Close. Once the
        ' connection is open, the Finally closes it even if Fill throws, and the exception then
        ' leaves the method before any grid write.
        ConnectionArt.Open()
        Try
        adapterArt = New MySql.Data.MySqlClient.MySqlDataAdapter(qArtikull, ConnectionArt)
        ' The typed code is sent as the value of @artikulli_id, not spliced into the SQL text, so
        ' its characters never alter the query.
        adapterArt.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adapterArt.Fill(table_Art)
        Finally
        ConnectionArt.Close()
        End Try
        '-------------------------------------------------------------------------------------
        Dim _Data As Date = cmb_DataOD.Value

        ' Zero rows means the code matched no article, or the article's tax id matched no
        ' llojtatimesh row. The user is warned in the language returned by _gjuha(), the row is
        ' dropped, and the cursor moves to column 1 of the new-row line so the next code can be
        ' typed.
        If table_Art.Rows.Count = 0 Then
            Dim _Message As String = ""
            Dim _Caption As String = ""
            ' Any language other than "sq" or "tr" falls through to the Macedonian text, the same
            ' one shown for "mk".
            If _gjuha() = "mk" Then '*******  2  *********
                _Message = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                _Caption = "ВНИМАНИЕ !!!!"
            ElseIf _gjuha() = "sq" Then '*******  1  *********
                _Message = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                _Caption = " KUJDES !!! "
            ElseIf _gjuha() = "tr" Then '*******  1  *********
                _Message = "Şifresi girilmiş ürün mevcut değil  – lütfen kontrol edin"
                _Caption = " DİKKAT !!! "
            Else
                _Message = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                _Caption = "ВНИМАНИЕ !!!!"
            End If
            MsgBox(_Message, MsgBoxStyle.Critical, _Caption)

            ' Removing the row discards whatever was typed into it, so an unknown code never
            ' leaves a half-filled line in the grid.
            DG.Rows.Remove(DG.CurrentRow)

            Dim _Kolona As Integer = 1
            ' NewRowIndex is read after the removal so it reflects the grid once the row is gone.
            Dim _Red As Integer = DG.NewRowIndex

            DG.CurrentCell = DG(_Kolona, _Red)


        Else

            ' A setting of 0 takes prices from the article record, chosen by account prefix. Any
            ' other value derives them from the average purchase price in the last branch of this
            ' method.
            If My.Settings.Prg_Opt_Ispratnica_Cena = 0 Then
                Dim _RowIndex As Integer
                Dim _Konto As String
                Dim _PR_Konto As String
                ' With Par_MultiOE = 1, each row carries its own account in column 32; otherwise
                ' the header account txt_PR1_konto applies to every row. Either value needs at
                ' least three characters, or Substring raises an ArgumentOutOfRangeException.
                If Par_MultiOE = 1 Then
                    _Konto = DG.Item(32, DG.CurrentRow.Index).Value.ToString.Substring(0, 3)
                    ' _Konto is only the three-character prefix used to pick a price branch; the
                    ' full account in _PR_Konto is what goes to the stock lookup for column 20.
                    _PR_Konto = DG.Item(32, DG.CurrentRow.Index).Value
                Else
                    _Konto = txt_PR1_konto.Text.Substring(0, 3)
                    _PR_Konto = txt_PR1_konto.Text
                End If

                _RowIndex = DG.CurrentRow.Index
                ' Each branch of this chain writes the same columns, 1 to 21 and 23 to 28, and
                ' differs only in which article prices feed them. The "663" branch uses
                ' Art_Cmimi_Pakic (5) and Art_Cmimi_Pakic_DDV (6) for every price pair, including
                ' the base for columns 25/26.
                If _Konto = "663" Then '--------------------------------------------
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    ' Every branch starts the row with 1 in column 4 and 0 in columns 8 and 23.
                    DG(4, _RowIndex).Value = 1
                    ' When chk_clen32 is checked, both members of each price pair get the same
                    ' value, so column 13 ends up 0. Unchecked, Pakic 100 and Pakic_DDV 118 put
                    ' 100/118 into columns 5/6, 9/10 and 11/12, and 18 into column 13.
                    If chk_clen32.Checked = True Then
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(5) - table_Art.Rows(0).Item(5)
                        DG(27, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(28, _RowIndex).Value = table_Art.Rows(0).Item(5)
                    Else
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(6)
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(6)
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(6)
                        ' Column 13 is the second price of the pair minus the first. Columns 27
                        ' and 28 hold the same pair in reverse order: the _DDV price first, then
                        ' the plain price.
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(6) - table_Art.Rows(0).Item(5)

                        DG(27, _RowIndex).Value = table_Art.Rows(0).Item(6)
                        DG(28, _RowIndex).Value = table_Art.Rows(0).Item(5)
                    End If
                    ' The current value of txt_Kupuvac_Rabat is copied into each newly filled row,
                    ' so changing that control later does not alter rows already filled.
                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0
                    ' Column 14 is reset to False first, so a row reused for another article does
                    ' not keep a True left by the previous one; it becomes True only when
                    ' Art_Sherbim is 1.
                    DG(14, _RowIndex).Value = False
                    ' Column 15 gets the article's Tatim_Perqin only while DDVMK is True;
                    ' otherwise 0 is stored whatever the article's rate.
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True
                    End If

                    ' Columns 16 to 21 receive Art_ID, the Art_Cmimi_Furnizues pair (7, 8), the
                    ' raw Art_Sherbim value, the stock figure and Art_MK.
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)
                    DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                    DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)
                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)
                    ' Stock is fetched with the full account chosen above and Art_NrIntern, not
                    ' Art_ID, so the same article can show different figures under different
                    ' accounts.
                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)

                    DG(23, _RowIndex).Value = 0
                    ' Art_Paket_Sasia in column 24 becomes the divisor for column 31 once the
                    ' branches finish.
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    ' Columns 25 and 26 are the chosen price divided by txt_kurs. A value of 0 or
                    ' below stores 0 instead of dividing: 123 with txt_kurs 61.5 gives 2, and
                    ' txt_kurs 0 gives 0.
                    If txt_kurs.Value > 0 Then
                        If chk_clen32.Checked = True Then
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(5) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(5) / txt_kurs.Value
                        Else
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(6) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(6) / txt_kurs.Value
                        End If
                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0

                    End If

                ElseIf _Konto = "660" Then '-----------------------------------------


                    ' The "660" branch mirrors "663" but uses the Art_Cmimi_Shumic pair (12, 13)
                    ' for every price column, including the base for 25/26 and columns 27/28.
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    DG(4, _RowIndex).Value = 1
                    If chk_clen32.Checked = True Then
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(12) 'Nabavna
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(12)   'Produazna
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(12) 'Nabavna
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(12)   'Produazna
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(12)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(12)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(12) - table_Art.Rows(0).Item(12)

                        DG(27, _RowIndex).Value = table_Art.Rows(0).Item(12)
                        DG(28, _RowIndex).Value = table_Art.Rows(0).Item(12)
                    Else
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(12) 'Nabavna
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(13)    'Produazna
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(12)  'Nabavna
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(13)   'Produazna
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(12)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(13)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(13) - table_Art.Rows(0).Item(12)
                        DG(27, _RowIndex).Value = table_Art.Rows(0).Item(13)
                        DG(28, _RowIndex).Value = table_Art.Rows(0).Item(12)
                    End If
                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0
                    DG(14, _RowIndex).Value = False
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True

                    End If
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)

                    DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                    DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)


                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)
                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)

                    DG(23, _RowIndex).Value = 0
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    If txt_kurs.Value > 0 Then
                        If chk_clen32.Checked = True Then
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(12) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(12) / txt_kurs.Value
                        Else
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value
                        End If
                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0
                    End If

                ElseIf _Konto = "630" Then '------------------------------------------

                    ' In the "630" branch, price pairs come from Art_Cmimi_Furnizues (7, 8). When
                    ' Prg_Odluka_NabCeni is 3, Art_Cmimi_Plan_Furn (15) fills both members of
                    ' every pair instead, so column 13 becomes 0.
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    DG(4, _RowIndex).Value = 1

                    ' Prg_Odluka_NabCeni = 3 takes priority over chk_clen32; for any other value
                    ' the checkbox decides, as in the branches above.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(7)
                        Else
                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(8)
                        End If

                    End If


                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(15) - table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(7) - table_Art.Rows(0).Item(7)
                        Else
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(8)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(8)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(8) - table_Art.Rows(0).Item(7)
                        End If
                    End If

                    ' Same reset-then-set rule for column 14, followed by the DDVMK rule for
                    ' column 15.
                    DG(14, _RowIndex).Value = False
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True
                    End If
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)


                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(17, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(18, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(18, _RowIndex).Value = table_Art.Rows(0).Item(7)
                        Else
                            DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)
                        End If
                    End If

                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)

                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)

                    DG(23, _RowIndex).Value = 0
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    ' Here the base for columns 25/26 follows the 7/8 pair only: checked uses 7
                    ' for both, unchecked uses 7 then 8. Prg_Odluka_NabCeni is not consulted for
                    ' these two columns.
                    If txt_kurs.Value > 0 Then
                        If chk_clen32.Checked = True Then
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(7) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(7) / txt_kurs.Value
                        Else
                            DG(25, _RowIndex).Value = table_Art.Rows(0).Item(7) / txt_kurs.Value
                            DG(26, _RowIndex).Value = table_Art.Rows(0).Item(8) / txt_kurs.Value
                        End If

                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0

                    End If

                    ' Unlike the price columns above, 27 and 28 always come from the
                    ' Art_Cmimi_Shumic pair (13, then 12), whatever Prg_Odluka_NabCeni or
                    ' chk_clen32 hold.
                    DG(27, _RowIndex).Value = table_Art.Rows(0).Item(13)
                    DG(28, _RowIndex).Value = table_Art.Rows(0).Item(12)

                ElseIf _Konto = "310" Then '------------------------------------------

                    ' The "310" branch fills columns 1 to 21 exactly as "630" does, including the
                    ' Prg_Odluka_NabCeni = 3 override.
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    DG(4, _RowIndex).Value = 1

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then

                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(7)
                        Else
                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(8)
                        End If
                    End If

                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0


                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(15) - table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(7) - table_Art.Rows(0).Item(7)
                        Else
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(8)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(8)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(8) - table_Art.Rows(0).Item(7)
                        End If

                    End If

                    DG(14, _RowIndex).Value = False
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True
                    End If
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(17, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(18, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(18, _RowIndex).Value = table_Art.Rows(0).Item(7)
                        Else
                            DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                            DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)
                        End If
                    End If


                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)

                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)

                    DG(23, _RowIndex).Value = 0
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    ' Columns 25/26 here always divide Art_Cmimi_Shumic_DDV (13), regardless of
                    ' chk_clen32 or Prg_Odluka_NabCeni; for example, 236 with txt_kurs 2 gives 118
                    ' in both.
                    If txt_kurs.Value > 0 Then

                        DG(25, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value
                        DG(26, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value

                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0
                    End If

                    DG(27, _RowIndex).Value = table_Art.Rows(0).Item(13)
                    DG(28, _RowIndex).Value = table_Art.Rows(0).Item(12)


                ElseIf _Konto = "633" Then '--------------------------------------------
                    ' The "633" branch uses the Art_Cmimi_Pakic pair (5, 6), or
                    ' Art_Cmimi_Plan_Furn (15) for every pair when Prg_Odluka_NabCeni is 3.
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    DG(4, _RowIndex).Value = 1

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(5, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(6, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(5)
                        Else
                            DG(5, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(6, _RowIndex).Value = table_Art.Rows(0).Item(6)
                        End If
                    End If

                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0

                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(9, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(10, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(11, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(12, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(13, _RowIndex).Value = table_Art.Rows(0).Item(15) - table_Art.Rows(0).Item(15)
                    Else
                        If chk_clen32.Checked = True Then
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(5) - table_Art.Rows(0).Item(5)
                        Else
                            DG(9, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(10, _RowIndex).Value = table_Art.Rows(0).Item(6)
                            DG(11, _RowIndex).Value = table_Art.Rows(0).Item(5)
                            DG(12, _RowIndex).Value = table_Art.Rows(0).Item(6)
                            DG(13, _RowIndex).Value = table_Art.Rows(0).Item(6) - table_Art.Rows(0).Item(5)
                        End If
                    End If

                    DG(14, _RowIndex).Value = False
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True
                    End If
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)
                    ' Columns 17/18 here ignore chk_clen32: for any setting other than 3 they
                    ' always get 7 and 8.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG(17, _RowIndex).Value = table_Art.Rows(0).Item(15)
                        DG(18, _RowIndex).Value = table_Art.Rows(0).Item(15)
                    Else
                        DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                        DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)
                    End If
                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)

                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)


                    DG(23, _RowIndex).Value = 0
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    ' As in "310", the divided price comes from column 13, whatever the other
                    ' settings hold.
                    If txt_kurs.Value > 0 Then
                        DG(25, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value
                        DG(26, _RowIndex).Value = table_Art.Rows(0).Item(13) / txt_kurs.Value
                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0
                    End If

                    DG(27, _RowIndex).Value = table_Art.Rows(0).Item(13)
                    DG(28, _RowIndex).Value = table_Art.Rows(0).Item(12)

                Else
                    ' Any other account prefix uses the Art_Cmimi_Pakic pair (5, 6), with no
                    ' dependence on chk_clen32 or Prg_Odluka_NabCeni.
                    DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                    DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                    DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                    DG(4, _RowIndex).Value = 1
                    DG(5, _RowIndex).Value = table_Art.Rows(0).Item(5)
                    DG(6, _RowIndex).Value = table_Art.Rows(0).Item(6)
                    DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                    DG(8, _RowIndex).Value = 0
                    DG(9, _RowIndex).Value = table_Art.Rows(0).Item(5)
                    DG(10, _RowIndex).Value = table_Art.Rows(0).Item(6)
                    DG(11, _RowIndex).Value = table_Art.Rows(0).Item(5)
                    DG(12, _RowIndex).Value = table_Art.Rows(0).Item(6)
                    DG(13, _RowIndex).Value = table_Art.Rows(0).Item(6) - table_Art.Rows(0).Item(5)
                    DG(14, _RowIndex).Value = False
                    If DDVMK = True Then
                        DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                    Else
                        DG(15, _RowIndex).Value = 0
                    End If

                    If table_Art.Rows(0).Item(10) = 1 Then
                        DG(14, _RowIndex).Value = True
                    End If
                    DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)
                    DG(17, _RowIndex).Value = table_Art.Rows(0).Item(7)
                    DG(18, _RowIndex).Value = table_Art.Rows(0).Item(8)
                    DG(19, _RowIndex).Value = table_Art.Rows(0).Item(10)

                    DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(_PR_Konto, table_Art.Rows(0).Item(1))
                    DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)


                    DG(23, _RowIndex).Value = 0
                    DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                    If txt_kurs.Value > 0 Then
                        DG(25, _RowIndex).Value = table_Art.Rows(0).Item(6) / txt_kurs.Value
                        DG(26, _RowIndex).Value = table_Art.Rows(0).Item(6) / txt_kurs.Value
                    Else
                        DG(25, _RowIndex).Value = 0
                        DG(26, _RowIndex).Value = 0

                    End If

                    DG(27, _RowIndex).Value = table_Art.Rows(0).Item(6)
                    DG(28, _RowIndex).Value = table_Art.Rows(0).Item(5)


                End If
                ' Column 31 is column 20 divided by column 24, handed to NUmDec2 with 2. A zero or
                ' non-numeric column 24, including an empty Art_Paket_Sasia, stores 0 instead of
                ' dividing. For example, 25 and 12 give 2.0833... before NUmDec2.
                If IsNumeric(DG.Item(24, _RowIndex).Value) = True Then
                    If DG(24, _RowIndex).Value = 0 Then
                        DG(31, _RowIndex).Value = 0
                    Else
                        DG(31, _RowIndex).Value = NUmDec2(NotNull((DG(20, _RowIndex).Value), 0) / NotNull((DG(24, _RowIndex).Value), 0), 2)
                    End If

                Else
                    DG(31, _RowIndex).Value = 0
                End If
                ' Column 34 receives Art_Cmim_Shites_Gar once the branch has filled the price
                ' columns.
                DG(34, _RowIndex).Value = table_Art.Rows(0).Item(16)

            Else
                ' On the average-price path, prices depend on no account prefix, chk_clen32 or
                ' Prg_Odluka_NabCeni. The header account txt_PR1_konto is used even when
                ' Par_MultiOE is 1.
                Dim _RowIndex As Integer
                _RowIndex = DG.CurrentRow.Index
                Dim _ProsecnaNabavna As Double
                ' Prosecna_Nabavna_Cena receives Art_NrIntern, the header account and the year of
                ' the date in cmb_DataOD; that year is the only use of _Data.
                _ProsecnaNabavna = Prosecna_Nabavna_Cena(table_Art.Rows(0).Item(1), txt_PR1_konto.Text, _Data.Year)

                Dim _ProdaznaCena As Double
                ' The selling price is the average raised by Tatim_Perqin percent, even when DDVMK
                ' is False. An average of 200 with 18 gives 200 × 1.18 = 236, which fills columns
                ' 6, 10, 12, 18 and 27. The 200 fills columns 5, 9, 11, 17 and 28, and column 13
                ' gets 36.
                _ProdaznaCena = (_ProsecnaNabavna * ((table_Art.Rows(0).Item(11) / 100) + 1))

                DG(1, _RowIndex).Value = table_Art.Rows(0).Item(1)
                DG(2, _RowIndex).Value = table_Art.Rows(0).Item(2)
                DG(3, _RowIndex).Value = table_Art.Rows(0).Item(4)
                DG(4, _RowIndex).Value = 1
                DG(5, _RowIndex).Value = _ProsecnaNabavna
                DG(6, _RowIndex).Value = _ProdaznaCena
                DG(7, _RowIndex).Value = txt_Kupuvac_Rabat.Value
                DG(8, _RowIndex).Value = 0
                DG(9, _RowIndex).Value = _ProsecnaNabavna
                DG(10, _RowIndex).Value = _ProdaznaCena
                DG(11, _RowIndex).Value = _ProsecnaNabavna
                DG(12, _RowIndex).Value = _ProdaznaCena
                DG(13, _RowIndex).Value = _ProdaznaCena - _ProsecnaNabavna
                ' On this path column 14 is only ever set to True and is not reset to False first,
                ' so a row reused for an article whose Art_Sherbim is not 1 keeps its previous
                ' value.
                If table_Art.Rows(0).Item(10) = 1 Then
                    DG(14, _RowIndex).Value = True
                End If

                If DDVMK = True Then
                    DG(15, _RowIndex).Value = table_Art.Rows(0).Item(11)
                Else
                    DG(15, _RowIndex).Value = 0
                End If
                DG(16, _RowIndex).Value = table_Art.Rows(0).Item(0)
                DG(17, _RowIndex).Value = _ProsecnaNabavna
                DG(18, _RowIndex).Value = _ProdaznaCena
                ' Column 19 also gets True here rather than the raw Art_Sherbim value written by
                ' the branches above, and is left untouched otherwise.
                If table_Art.Rows(0).Item(10) = 1 Then
                    DG(19, _RowIndex).Value = True
                End If
                ' Stock is looked up with txt_PR1_konto.Text directly, not with the per-row
                ' account from column 32.
                DG(20, _RowIndex).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, table_Art.Rows(0).Item(1))
                DG(21, _RowIndex).Value = table_Art.Rows(0).Item(9)

                DG(23, _RowIndex).Value = 0
                DG(24, _RowIndex).Value = table_Art.Rows(0).Item(14)
                ' Same txt_kurs guard as in the branches, applied to the computed selling price.
                If txt_kurs.Value > 0 Then
                    DG(25, _RowIndex).Value = _ProdaznaCena / txt_kurs.Value
                    DG(26, _RowIndex).Value = _ProdaznaCena / txt_kurs.Value
                Else
                    DG(25, _RowIndex).Value = 0
                    DG(26, _RowIndex).Value = 0
                End If

                DG(27, _RowIndex).Value = _ProdaznaCena
                DG(28, _RowIndex).Value = _ProsecnaNabavna

                ' Same column 31 calculation as the other path; a change to it has to be made in
                ' both places to keep the two paths consistent.
                If IsNumeric(DG.Item(24, _RowIndex).Value) = True Then
                    If DG(24, _RowIndex).Value = 0 Then
                        DG(31, _RowIndex).Value = 0
                    Else
                        DG(31, _RowIndex).Value = NUmDec2(NotNull((DG(20, _RowIndex).Value), 0) / NotNull((DG(24, _RowIndex).Value), 0), 2)
                    End If
                Else
                    DG(31, _RowIndex).Value = 0
                End If
                ' Column 34 is set from Art_Cmim_Shites_Gar here as well, so both paths leave it
                ' filled.
                DG(34, _RowIndex).Value = table_Art.Rows(0).Item(16)

            End If


        End If
    End Sub

End Class
