' Fills the header of a dispatch document form and handles edits in its item grid DG.
' Lexo_Fillim_Insert_grupisp takes the shared Par_* values and settings, builds the document
' number, hides some columns, and only then calls _Krijo_Zaliha_Art for the chosen point of sale
' and date. After a cell is edited, DG_CellEndEdit branches on the column to run article lookups,
' stock warnings and the Matematika_* recalculations, then recomputes totals with
' mat_Shumat_Gjithsej. Option Compare Text makes every string comparison in this file
' case-insensitive.
Option Compare Text
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set at the start of Lexo_Fillim_Insert_grupisp: False when Firma_EdbMK is 0, otherwise True.
    ''' </summary>
    Dim DDVMK As Boolean

    Public Sub Lexo_Fillim_Insert_grupisp()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If
        ' Suffix added to the invoice number; it stays empty for any other document type.
        Dim Emri_Doc As String = ""
        Select Case Par_TipDok
            Case "663660"    'INtregu
                Emri_Doc = " I"
            Case "000111"    'Prefaktura
                Emri_Doc = " PF"
        End Select
        Dim dt3 As Date = Now.Date
        txt_Kup_Konto.Text = Par_Kupuvac
        txt_PR1_konto.Text = Par_ProdaznoMesto
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
        txt_Usluga_Konto.Text = Par_TipDok
        cmb_DataOD.Value = Now.Date
        cmb_Valuta.Value = My.Settings.Prg_Dev_Valuta
        txt_kurs.Value = My.Settings.Prg_Dev_Kurs
        ' The number depends on type, point of sale, date and Par_MultiOE, so txt_PR1_konto and
        ' cmb_DataOD must be filled before this call.
        txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_DataOD.Value, Par_MultiOE)
        ' The number, the two-digit month and the year are joined. For example, number 15 in month
        ' 3 for type "663660" gives "1503/" followed by the year and " I". The month comes from
        ' dt3, which is today's date.
        txt_Faktura_BR.Text = txt_Br_Dok.Value & dt3.Month.ToString.PadLeft(2, "0") & "/" & Now.Year & Emri_Doc
        ' Columns 5, 9 and 11 are hidden only when Firma_EdbMK is 0. Otherwise they keep their
        ' designer visibility.
        If My.Settings.Firma_EdbMK = 0 Then
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
        End If
        ' Runs last, so it sees the final point of sale and date set above.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)
    End Sub
    ''' <summary>
    ''' Returns the name only when exactly one row matches. Zero or several rows give "". On an
    ''' exception it shows the error and returns Nothing, because the function result is never
    ''' assigned on that path.
    ''' </summary>
    Public Function Nama_Emrin_Konto(konto As String) As String
        Dim SQLString1 As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim SQLDtSet As DataTable
        SQLDtSet = New DataTable
        Try
            Dim SQLDataAd As MySql.Data.MySqlClient.MySqlDataAdapter
            Using SQLconn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            SQLconn.Open()
            Dim SQLcmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(SQLString1, SQLconn)
            ' A null konto is sent as an empty string.
            SQLcmd.Parameters.AddWithValue("@konto", If(konto, ""))
            SQLDtSet.Clear()
            SQLDataAd = New MySql.Data.MySqlClient.MySqlDataAdapter(SQLcmd)
            SQLDataAd.Fill(SQLDtSet)
            SQLconn.Close()
            End Using
            If SQLDtSet.Rows.Count = 1 Then
                Nama_Emrin_Konto = SQLDtSet.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto = ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Renumbers column 0 from 1 on every row entry, so numbering stays consecutive after rows are
    ''' added or removed.
    ''' </summary>
    Private Sub DG_RowEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim i = 0
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub
    Private Sub DG_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        ' Row index captured once and used by every branch below.
        Dim i As Integer = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex
            Case 0 'Redni broj
            Case 1 'Sifra
                AABrowse = ""
                Dim ArtSifra As String
                ArtSifra = DG.Item(1, DG.CurrentRow.Index).Value
                ' Numeric codes longer than six digits are padded to 13 and looked up with "B".
                ' Shorter ones are padded to 6 and looked up with "S". For example, "123" becomes
                ' "000123" and "12345678" becomes "0000012345678".
                If IsNumeric(ArtSifra) Then
                    If ArtSifra.Length > 6 Then
                        ArtSifra = ArtSifra.PadLeft(13, "0")
                        ArtID_Kerko(ArtSifra, "B")
                    Else
                        ArtSifra = ArtSifra.PadLeft(6, "0")
                        ArtID_Kerko(ArtSifra, "S")
                    End If
                    Matematika_DDVMK_4(i)
                Else
                    ' Non-numeric text is handled by Art_Emri_Nuk_Egziston. AABrowse, cleared
                    ' above, is then passed to the "S" lookup.
                    Art_Emri_Nuk_Egziston(ArtSifra)
                    ArtID_Kerko(AABrowse, "S")
                    Matematika_DDVMK_4(i)
                    ' This stock warning runs only on the non-numeric path and fires when current
                    ' stock is below zero. The message language follows _gjuha, and Macedonian is
                    ' the fallback.
                    If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value) < 0 Then
                        If _gjuha() = "mk" Then
                            MsgBox("Нема залиха за артиклот: " & DG.Item(1, i).Value & "    Ве молиме направете внес за артиклот ", MsgBoxStyle.Critical, "Внимание !!!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, i).Value & "    Ju lutemi bëni hyrje për artikullin ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Ürün ile ilgili stok yok : " & DG.Item(1, i).Value & "   Lütfen ürünü girin- şu an ki stok ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        Else
                            MsgBox("Нема залиха за артиклот: " & DG.Item(1, i).Value & "    Ве молиме направете внес за артиклот ", MsgBoxStyle.Critical, "Внимание !!!!")
                        End If

                    End If
                End If
            Case 2 'Emertim
                AABrowse = ""
                Dim ArtEmri As String = DG.Item(2, DG.CurrentRow.Index).Value
                If IsNumeric(ArtEmri) Then
                Else
                    Art_Emri_Nuk_Egziston(ArtEmri)
                    ArtID_Kerko(AABrowse, "S")
                End If
            Case 3 'Njes Ere
            Case 4 'Kol
                If IsNumeric(DG.Item(4, i).Value) Then
                    ' A zero quantity deletes the row and updates totals. The early exit stops the
                    ' code below from touching the removed index.
                    If DG.Item(4, i).Value = 0 Then
                        DG.Rows.RemoveAt(i)
                        mat_Shumat_Gjithsej()
                        Exit Sub
                    Else
                        ' When the quantity exceeds stock, it only warns. The quantity is kept,
                        ' and stock is queried again to show it in the message.
                        If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value) < DG.Item(4, i).Value Then
                            If _gjuha() = "mk" Then
                                MsgBox("Нема залиха за артиклот: " & DG.Item(1, i).Value & "    Ве молиме направете внес за артиклот. Моменталната залиха е : " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "Внимание !!!!")
                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, i).Value & "    Ju lutemi bëni hyrje për artikullin. Rezerva momentale është: " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "KUJDES !!!!")
                            ElseIf _gjuha() = "tr" Then
                                MsgBox("Ürün ile ilgili stok yok : " & DG.Item(1, i).Value & "    Lütfen ürünü girin- şu an ki stok: " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "KUJDES !!!!")
                            Else
                                MsgBox("Нема залиха за артиклот: " & DG.Item(1, i).Value & "    Ве молиме направете внес за артиклот. Моменталната залиха е : " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, i).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "Внимание !!!!")
                            End If
                        End If
                        If IsNumeric(DG.Item(4, i).Value) Then
                            ' Column 23 is derived as quantity divided by column 24. For example,
                            ' 12 / 6 = 2. A column 24 of zero or less gives 0, which avoids a
                            ' division by zero.
                            If DG.Item(24, i).Value > 0 Then
                                Dim KSM As Double = DG.Item(4, i).Value
                                DG.Item(23, i).Value = KSM / DG.Item(24, i).Value
                            Else
                                DG.Item(23, i).Value = 0
                            End If
                        Else
                            DG.Item(23, i).Value = 0
                        End If
                    End If
                End If
                ' Runs for any quantity that was not removed, including non-numeric values.
                Matematika_DDVMK_4(i)
            Case 5 'Mag Cena
                Matematika_DDVMK_5(i)
            Case 6 'Mag Vred
                Matematika_DDVMK_6(i)
            Case 7 'Dec Cena
                Matematika_DDVMK_7(i)
            Case 8 'ddv stapka
            Case 9 'Dec Vred 1
                Matematika_DDVMK_9(i)
            Case 10 'dec Ddv 
                Matematika_DDVMK_10(i)
            Case 11 'Mag DDV
                Matematika_DDVMK_11(i)
            Case 12
                Matematika_DDVMK_12(i)
            Case 23 'Felu e pakos
                ' Reverse of the quantity branch: quantity = column 23 × column 24, so 2 × 6 = 12.
                ' Non-numeric input zeroes both cells and skips the recalculation.
                If IsNumeric(DG.Item(23, i).Value) Then
                    Dim Pako As Double = DG.Item(23, i).Value
                    Dim Sasia As Double = Pako * DG.Item(24, i).Value
                    DG.Item(4, i).Value = Sasia
                    DG.Item(23, i).Value = Pako
                    Matematika_DDVMK_4(i)
                Else
                    DG.Item(4, i).Value = 0
                    DG.Item(23, i).Value = 0
                End If
            Case 25 'MKS
                Matematika_25(i)
            Case 32 'Kodi i OE
                ' An empty cell is passed as "".
                kthe_OE_Emrin(i, NotNull(DG.Item(32, i).Value, ""))
        End Select
        ' Totals are recomputed after every edit, including the columns that take no action above.
        mat_Shumat_Gjithsej()
    End Sub
    Sub kthe_OE_Emrin(row As Integer, oe As String)
        ' Prefix match through LIKE. For example, "10" matches "10", "101" and "1020", and an
        ' empty code matches every unit.
        Dim SQLString1 As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM njesia_pune Where NjesiaPune_Konto like CONCAT(@oe, '%')"
        Dim SQLDtSet As DataTable
        SQLDtSet = New DataTable
        Try
            Dim SQLDataAd As MySql.Data.MySqlClient.MySqlDataAdapter
            Using SQLconn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            SQLconn.Open()
            Dim SQLcmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(SQLString1, SQLconn)
            SQLcmd.Parameters.AddWithValue("@oe", If(oe, ""))
            SQLDtSet.Clear()
            SQLDataAd = New MySql.Data.MySqlClient.MySqlDataAdapter(SQLcmd)
            SQLDataAd.Fill(SQLDtSet)
            SQLconn.Close()
            End Using
            ' No match clears code and name. One match writes the full code and name. Several
            ' matches open MatEX_Select_Prod_Mesto modally.
            If SQLDtSet.Rows.Count = 0 Then
                DG.Item(32, row).Value = ""
                DG.Item(33, row).Value = ""
            ElseIf SQLDtSet.Rows.Count = 1 Then
                DG.Item(32, row).Value = SQLDtSet.Rows(0).Item(0)
                DG.Item(33, row).Value = SQLDtSet.Rows(0).Item(1)
            Else
                ' Cleared before the dialog opens, so the cells end up empty if the dialog leaves
                ' them unset.
                MatEX_Org_Ed = ""
                MatEX_Org_Ed_Emri = ""
                Dim MatEX_Prod_OE As New MatEX_Select_Prod_Mesto
                MatEX_Prod_OE.ShowDialog()
                ' Writes to the current row rather than the row parameter.
                DG.Item(32, DG.CurrentRow.Index).Value = MatEX_Org_Ed
                DG.Item(33, DG.CurrentRow.Index).Value = MatEX_Org_Ed_Emri
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
