' Saves a negated reversal header row for an outgoing invoice into mat_findok_out, checks whether
' a document number is already taken for a sales point within one year, and lets the user edit the
' article behind the current grid row. The insert takes its values from the form's controls and
' from form-level values (V_Usl*, VV_*, Par_*) and multiplies the amounts by -1, so the new row
' offsets the original. The existence check picks its table from the program settings. The grid
' handler saves the current row's article number, quantity and price, opens the article form, then
' writes the quantity and price back and recalculates. Option Compare Text makes string
' comparisons in this file ignore case, so a setting of "knig" still matches "KNIG".
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Inserts one reversal header row. NrDok is the document number, FIDB goes into the FID
    ''' column, Stavkii is the item count and clen32 is stored unchanged. A failure shows a message
    ''' and is not rethrown, so the caller gets no signal that the insert failed.
    ''' </summary>
    Sub incizo_Fin_Dok_Faktura_Out_Storno(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)
        ' Par_VetUsluga chooses between the two parameter sets below. With 0, full negated totals
        ' are written. With any other value, VkupIznos, ProdVred5 and ProdVred18 are written as 0,
        ' while VAT and service amounts are still negated.
        Dim VetUsluga As Byte = Par_VetUsluga
        Dim ProdMest As String = ""
        ' In VB, comparing a string with Nothing using = is also true for an empty string, so a
        ' blank or missing sales point is stored as "".
        If txt_PR1_konto.Text = Nothing Then
            ProdMest = ""
        Else
            ProdMest = txt_PR1_konto.Text
        End If
        ' The connection is created outside the Try so that the Catch can still close it.
        Dim CN As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim CMD As MySqlCommand = New MySqlCommand
            Dim Query As String
            ' Each @name in VALUES must match a name added in both branches below.
            ' @Mat_Findok_Out_Usluga18 uses that exact spelling in both places.
            Query = "INSERT INTO mat_findok_out ( Mat_FinFok_Out_TipDok,  Mat_FinDok_Out_BrDok, Mat_FinDok_Out_DataDok, Mat_FinDok_Out_Dena, Mat_FinDok_Out_DataDO,  Mat_FinDok_Out_Stavki, Mat_FinDok_Out_Plateno, Mat_FinDok_Out_ProdMesto, Mat_FinDok_Out_Kupuvac, Mat_FinDok_Out_Usluga,  Mat_FinDok_Out_UslugaIznos, Mat_FinDok_Out_Clen32, Mat_FinDok_Out_VkupIznos, Mat_FinDok_Out_DDV5, Mat_FinDok_Out_DDV18,  Mat_FinDok_Out_ProdVred5, Mat_FinDok_Out_ProdVred18, Mat_FinDok_Out_FID, Mat_FinDok_Out_BrFakt, Mat_FinDok_Out_UslugaDDV,  Mat_FinDok_Out_VetUsluga, Mat_FinDok_Out_Usluga5, Mat_FinDok_Out_Usluga18, Mat_FinDok_Out_Usluga5konto, Mat_Findok_Out_Usluga18konto, Mat_FinDok_Out_Usluga5ddv, Mat_FinDok_Out_Usluga18ddv, Mat_FinDok_Out_ProdVred5konto, Mat_FinDok_Out_ProdVred18konto, Mat_FinDok_Out_MultiOE, Mat_FinDok_Out_ProdVred0konto, Mat_FinDok_Out_ProdVred0, Mat_FinDok_Out_ProdMesto_Sub   )  VALUES (  @Mat_FinFok_Out_TipDok,  @Mat_FinDok_Out_BrDok, @Mat_FinDok_Out_DataDok, @Mat_FinDok_Out_Dena, @Mat_FinDok_Out_DataDO,  @Mat_FinDok_Out_Stavki, @Mat_FinDok_Out_Plateno, @Mat_FinDok_Out_ProdMesto, @Mat_FinDok_Out_Kupuvac, @Mat_FinDok_Out_Usluga,  @Mat_FinDok_Out_UslugaIznos, @Mat_FinDok_Out_Clen32, @Mat_FinDok_Out_VkupIznos, @Mat_FinDok_Out_DDV5, @Mat_FinDok_Out_DDV18,  @Mat_FinDok_Out_ProdVred5, @Mat_FinDok_Out_ProdVred18, @Mat_FinDok_Out_FID, @Mat_FinDok_Out_BrFakt, @Mat_FinDok_Out_UslugaDDV,  @Mat_FinDok_Out_VetUsluga, @Mat_FinDok_Out_Usluga5, @Mat_Findok_Out_Usluga18, @Mat_FinDok_Out_Usluga5konto, @Mat_Findok_Out_Usluga18konto, @Mat_FinDok_Out_Usluga5ddv, @Mat_FinDok_Out_Usluga18ddv, @Mat_FinDok_Out_ProdVred5konto, @Mat_FinDok_Out_ProdVred18konto, @Mat_FinDok_Out_MultiOE, @Mat_FinDok_Out_ProdVred0konto, @Mat_FinDok_Out_ProdVred0 , @Mat_FinDok_Out_ProdMesto_Sub  ) "
            CN.Open()


            If VetUsluga = 0 Then

                With CMD
                    .CommandText = Query
                    .Connection = CN
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", Par_TipDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Formatting as yyyy-MM-dd gives MySQL a date string that does not depend on
                    ' the culture's separators. For example, day 5 of month 3 ends in "-03-05".
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_DataOD.Value, "yyyy-MM-dd")) ' kjo pjeson ta ruj ne databaze ne formatin MySql e jo me pik
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_Rok_dena.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DatumDO.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    ' A reversal row is always stored as unpaid (0).
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMest)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", txt_Kup_Konto.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' Service totals are the sum of both VAT rates, negated. For example, 100
                    ' without VAT at 18% plus 50 at 5% is stored as -150.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", (V_Usl18BEzDDV + V_Usl5BezDDV) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    ' Negating every amount makes the original invoice and its reversal add up to
                    ' zero. For example, a total of 1180 is stored as -1180.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", VV_Vkupno.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", VV_DDV5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", VV_DDV18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", VV_Pro5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", VV_Pro18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_Faktura_BR.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", (V_Usl18DDV + V_Usl5DDV) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VetUsluga)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", V_Usl5BezDDV * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", V_Usl18BEzDDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Par_Par_KontU_5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Par_Par_KontU_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", V_Usl5DDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", V_Usl18DDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", Par_Kont7_5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", Par_Kont7_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitic)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", Par_MultiOE)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", Par_Kont7_0)
                    ' Of the sales values, only the zero-rate one goes through rumb before it is
                    ' negated.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", rumb(VV_Pro0.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Par_PrMest_Sub)
                    .ExecuteNonQuery()
                End With
                ' The connection is closed inside each branch. On an exception the Catch closes it
                ' instead.
                CN.Close()
            Else
                With CMD
                    .CommandText = Query
                    .Connection = CN
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", Par_TipDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_DataOD.Value, "yyyy-MM-dd")) ' kjo pjeson ta ruj ne databaze ne formatin MySql e jo me pik
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_Rok_dena.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DatumDO.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMest)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", txt_Kup_Konto.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", (V_Usl18BEzDDV + V_Usl5BezDDV) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    ' In this branch the total and the 5% and 18% taxable values are written as 0,
                    ' while the VAT and service fields are negated as in the branch above.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", VV_DDV5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", VV_DDV18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_Faktura_BR.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", (V_Usl18DDV + V_Usl5DDV) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VetUsluga)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", V_Usl5BezDDV * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", V_Usl18BEzDDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Par_Par_KontU_5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Par_Par_KontU_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", V_Usl5DDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", V_Usl18DDV * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", Par_Kont7_5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", Par_Kont7_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitic)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", Par_MultiOE)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", Par_Kont7_0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", rumb(VV_Pro0.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Par_PrMest_Sub)
                    .ExecuteNonQuery()
                End With
                CN.Close()
            End If


        Catch ex As Exception

            ' The exception is only displayed. Execution returns to the caller as after a normal
            ' insert.
            CN.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when _BrDok is already used for sales point _Prmesto in the calendar year of
    ''' _Datum. The rest of the date is ignored.
    ''' </summary>
    Function _kthe_A_Egziston_Brdok_sipas_OE(ByVal _BrDok As Integer, ByVal _Prmesto As String, ByVal _Datum As Date) As Boolean
        Try
            Dim _Query As String
            ' The "KNIG" branch and the Prg_Fin_Nalozi = 1 branch build the same query against the
            ' header table. Any other setting checks the item table mat_stavki_out instead.
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                _Query = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok FROM mat_findok_out WHERE " & _
                                                                            "mat_findok_out.Mat_FinDok_Out_BrDok = " & _BrDok & _
                                                                            " AND mat_findok_out.Mat_FinDok_Out_ProdMesto = @ProdMesto" & _
                                                                            " AND YEAR (mat_findok_out.Mat_FinDok_Out_DataDok) = @Godina GROUP BY mat_findok_out.Mat_FinDok_Out_BrDok "
            ElseIf My.Settings.Prg_Fin_Nalozi = 1 Then
                _Query = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok FROM mat_findok_out WHERE " & _
                                                                            "mat_findok_out.Mat_FinDok_Out_BrDok = " & _BrDok & _
                                                                            " AND mat_findok_out.Mat_FinDok_Out_ProdMesto = @ProdMesto" & _
                                                                            " AND YEAR (mat_findok_out.Mat_FinDok_Out_DataDok) = @Godina GROUP BY mat_findok_out.Mat_FinDok_Out_BrDok "
            Else
                ' GROUP BY collapses the many item rows of one document into a single row, so a
                ' match yields one row.
                _Query = "SELECT mat_stavki_out.Mat_Stavki_Out_BrDok FROM mat_stavki_out WHERE " & _
                                                                            "mat_stavki_out.Mat_Stavki_Out_BrDok = " & _BrDok & _
                                                                            " AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @ProdMesto" & _
                                                                            " AND YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) = @Godina GROUP BY mat_stavki_out.Mat_Stavki_Out_BrDok"
            End If
            Dim _Tbl As New DataTable
            Dim _Conn As New MySqlConnection(My.Settings.DBConnStr)
            Try
                _Conn.Open()
                Dim _Cmd As MySqlCommand = New MySqlCommand
                _Tbl.Clear()
                Dim _Adapter As New MySqlDataAdapter(_Query, _Conn)
                _Adapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", _Prmesto)
                ' Only the year is passed. For example, number 15 saved in month 1 blocks number
                ' 15 in month 12 of the same year, but not in the next year.
                _Adapter.SelectCommand.Parameters.AddWithValue("@Godina", _Datum.Year)
                _Adapter.Fill(_Tbl)
                _Conn.Close()
            Catch ex As Exception
                ' After a database error a message is shown and the error goes on to the caller.
                _Conn.Close()
                MsgBox(ex.ToString)
                ' The error is rethrown after the message so that a failed lookup is not taken as
                ' a free number.
                Throw
            End Try

            ' An empty result means the number is free.
            If _Tbl.Rows.Count = 0 OrElse IsDBNull(_Tbl.Rows(0).Item(0)) Then
                Return False

            Else
                Return True

            End If

        Catch ex As Exception
            ' The outer Catch rethrows, so every error reaches the caller. A message box appears
            ' only for errors raised during the database step.
            Throw

        End Try
    End Function


    ''' <summary>
    ''' Opens the article edit form for the current grid row's article, then restores that row's
    ''' quantity and price and recomputes the row and the totals.
    ''' </summary>
    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click
        If DG.RowCount > 0 Then
            ' Runs only when column 4 holds a number. That value is saved into ВКОЛ and written
            ' back at the end.
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then

                Dim ConnLoc As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
                Dim AdapterLoc As MySqlDataAdapter
                Dim TableLoc As New DataTable
                ConnLoc.Open()
                TableLoc.Clear()
                Dim QueryLoc As String
                Dim ВКОЛ As Double
                Dim ProdCena As Double
                Dim ArtNr As String
                QueryLoc = "SELECT Art_ID FROM art WHERE Art_NrIntern = @Art_NrIntern;"
                Dim CommandLoc As MySqlCommand = New MySqlCommand
                AdapterLoc = New MySqlDataAdapter(QueryLoc, ConnLoc)
                ' The article is looked up by the value in column 1, matched against Art_NrIntern.
                AdapterLoc.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", Convert.ToString(DG.Item(1, DG.CurrentRow.Index).Value))
                Try
                AdapterLoc.Fill(TableLoc)
                Catch ex As Exception
                ConnLoc.Close()
                MsgBox(ex.ToString)
                ' If the lookup fails, the handler exits before any grid cell is changed.
                Exit Sub
                End Try
                ConnLoc.Close()
                ВКОЛ = 1
                ProdCena = 0
                ' Columns 1, 4 and 6 are read before the form and ArtID_Kerko run, so the saved
                ' values can be written back into the row afterwards.
                ArtNr = DG.Item(1, DG.CurrentRow.Index).Value
                ВКОЛ = DG.Item(4, DG.CurrentRow.Index).Value
                ProdCena = DG.Item(6, DG.CurrentRow.Index).Value
                ' The form opens only when exactly one article matches. With zero or several
                ' matches, the row is still refreshed below.
                If TableLoc.Rows.Count = 1 Then
                    Dim ArtForma As New Mat_Kat_Art_NewPar
                    With ArtForma
                        ' "Update" mode together with Art_ID tells the form which existing article
                        ' to edit.
                        .Lloj_Forme = "Update"
                        .Art_ID = TableLoc.Rows(0).Item(0)
                        .ShowDialog()
                    End With
                End If
                ' ArtID_Kerko runs with "S" whether or not the form was shown.
                ArtID_Kerko(ArtNr, "S")
                ' The saved quantity and price are written back after ArtID_Kerko.
                DG.Item(4, DG.CurrentRow.Index).Value = ВКОЛ
                DG.Item(6, DG.CurrentRow.Index).Value = ProdCena
                ' The row is recalculated first, and the grand totals afterwards, so the totals
                ' include the row's new values.
                Matematika_DDVMK_4(DG.CurrentRow.Index)
                mat_Shumat_Gjithsej()
            End If
        End If
    End Sub
End Class
