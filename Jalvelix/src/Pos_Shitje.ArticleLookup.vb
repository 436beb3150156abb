' Turns a scanned or typed article code into a filled row of the sales grid DG.
' kerko_barcode_MultiOE checks whether the code is a weighed-item barcode or a plain article ID.
' It queries the catalog, joined with tax type, article group, stock and the price for the
' location in t_ProdMesto, and copies the chosen columns into the current row. It then calls
' Vrb_DG_Vendos to stamp the seller, and sets _Artikli_U_Gjet to 1 when a row is filled and to 0
' when it removes the row. ArtID_Kerko_NrIntern picks a single-location or multi-location lookup
' from a setting. Option Compare Text makes the VB string comparisons here, such as the prefix and
' language checks, case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cashier name box; Vrb_DG_Vendos copies its text into grid column 18 when the user ID is not
    ''' found in prg_user.
    ''' </summary>
    Friend WithEvents t_arketari As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Fills the current grid row from the catalog for a scanned code. Codes of at least 12
    ''' characters starting "02" or "27" are read as weighed-item barcodes (the weighed branch reads
    ''' up to Substring(9, 3)), and all other codes are matched directly against Art_ID.
    ''' </summary>
    Public Sub kerko_barcode_MultiOE(ByVal artikulli_id As String)

        Dim conn As New MySqlConnection, daMkk As MySqlDataAdapter, dtMkk As New DataTable, cmdMkk As String
        conn.ConnectionString = My.Settings.DBConnStr

        ' A one-character code becomes its own prefix, so Substring never runs past the end here.
        Dim ID_Pref As String = If(artikulli_id.Length >= 2, artikulli_id.Substring(0, 2), artikulli_id) ' SHIFRA E LLOJI NE BARCODE MESI 0 - 1
        Dim ID_Item As String = ""
        Dim ID_Quantity As String = ""
        Dim ID_Quantity2 As String = ""

        ' The length test guarantees that Substring(9, 3) below stays in range. A "02" or "27"
        ' code shorter than 12 characters falls through to the direct Art_ID lookup. Characters
        ' after index 11, such as a 13th check digit, are ignored.
        If artikulli_id.Length >= 12 AndAlso (ID_Pref = "02" Or ID_Pref = "27") Then  ' keto shifra i shfrytezuam per barkodet me peshe

            ' Open sits outside Try, so a failed Open throws before anything needs closing.
            ' Finally closes the connection even when Fill throws.
            conn.Open()
            Try
            ' Result columns by index: 0 Art_ID, 1 Art_NrIntern, 2 name, 5 retail price with VAT,
            ' 7 supplier price with VAT, 8 Art_MK, 9 Art_Sherbim, 10 tax percent, 11 unit, 12
            ' model, 13 group name, 14 stock at this location (0 if none), 15 price at this
            ' location (0 if none), 16 Art_Cmim_Shites_Gar. This query has no article filter, so
            ' the whole catalog is loaded and matched in memory below.
            cmdMkk = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Njesia, " +
                "art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, " +
                "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " +
                "art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Njesia, Art_Model, artgrup.ArtGrup_Emri, " +
                "IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @ProdMesto), 0), " +
                "    IFNULL((	SELECT artoe_CENA FROM art_oe WHERE art.Art_NrIntern = art_oe.artoe_SHIFRA AND  art_oe.artoe_OE = @ProdMesto	),		0	), Art_Cmim_Shites_Gar  " +
                "FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  " +
                "AND artgrup.ArtGrup_ID = art.Art_Grup_ID;"
            daMkk = New MySqlDataAdapter(cmdMkk, conn)
            daMkk.SelectCommand.Parameters.AddWithValue("@ProdMesto", t_ProdMesto.Text)
            dtMkk.Clear()
            daMkk.Fill(dtMkk)
            Finally
            conn.Close()
            End Try

            ' Example barcode "021234501250". The item is "12345", padded to "012345". The
            ' quantity text is "01" & "." & "250", which gives 1.25 in any culture.
            ID_Item = artikulli_id.Substring(2, 5) 'AIDC SHIFRA E ARTIKULLIT
            ' Art_NrIntern must equal this six-character text exactly. For example,
            ' "2700123003500" gives item "00123", padded to "000123", and quantity 0.35.
            ID_Item = ID_Item.PadLeft(6, "0") ' MBUSHUM ME ZERO NE MES ARTIKULLIN QE MUNGON NQS SHITEN sikur vargu 2 505 1  4.55
            ID_Quantity = artikulli_id.Substring(7, 2) ' Sasia manave 7 - 8   
            ID_Quantity2 = artikulli_id.Substring(9, 3) ' Sasia shumice  - pas pikes 9 - 10 - 11

            ' If several catalog rows share the internal number, the first one is used. No match
            ' leads to the removal branch below.
            Dim dr As DataRow = dtMkk.Select("Art_NrIntern='" & ID_Item & "'").FirstOrDefault
            If Not dr Is Nothing Then
                DG.Item(1, DG.CurrentRow.Index).Value = dr(0)
                DG.Item(2, DG.CurrentRow.Index).Value = dr(2)
                ' Non-digit characters in positions 7 to 11 make Double.Parse throw
                ' FormatException.
                DG.Item(3, DG.CurrentRow.Index).Value = Double.Parse(ID_Quantity & "." & ID_Quantity2, System.Globalization.CultureInfo.InvariantCulture)
                ' Column 15 is 0 when there is no art_oe row for this location or its price is 0.
                ' In that case the VAT retail price in column 5 is used. Example: location price 0
                ' and retail 80, with quantity 1.25, gives unit 80 and line total 100.
                If dr(15) = 0 Then ' Ne rast se Cmimin Single  0 ja mveni Cmimin Normal
                    DG.Item(4, DG.CurrentRow.Index).Value = dr(5)
                    DG.Item(5, DG.CurrentRow.Index).Value = Double.Parse(ID_Quantity & "." & ID_Quantity2, System.Globalization.CultureInfo.InvariantCulture) * dr(5)
                    DG.Item(13, DG.CurrentRow.Index).Value = dr(5) ' Cmimi ne me DDV 
                Else
                    DG.Item(4, DG.CurrentRow.Index).Value = dr(15)
                    DG.Item(5, DG.CurrentRow.Index).Value = Double.Parse(ID_Quantity & "." & ID_Quantity2, System.Globalization.CultureInfo.InvariantCulture) * dr(15)
                    DG.Item(13, DG.CurrentRow.Index).Value = dr(15) ' Cmimi ne me DDV 
                End If

                ' Without the fiscal setting, the tax percent in column 6 is forced to 0 whatever
                ' the article's tax type.
                If My.Settings.Firma_EdbMK = 0 Then ' Nuk ka sistem KASE ese firma nuk eshte ne sistem te tatimpagues
                    DG.Item(6, DG.CurrentRow.Index).Value = 0
                Else
                    DG.Item(6, DG.CurrentRow.Index).Value = dr(10)
                End If
                DG.Item(7, DG.CurrentRow.Index).Value = dr(7)
                DG.Item(8, DG.CurrentRow.Index).Value = dr(9)
                DG.Item(9, DG.CurrentRow.Index).Value = dr(8)
                DG.Item(10, DG.CurrentRow.Index).Value = dr(11)

                DG.Item(12, DG.CurrentRow.Index).Value = dr(1)

                DG.Item(14, DG.CurrentRow.Index).Value = 0
                DG.Item(15, DG.CurrentRow.Index).Value = 0
                ' In the weighed branch the stock column is filled only when Prg_Zaliha_Kasa is 1.
                ' The direct branch always fills it.
                If My.Settings.Prg_Zaliha_Kasa = 1 Then
                    DG.Item(16, DG.CurrentRow.Index).Value = dr(14)
                Else
                    DG.Item(16, DG.CurrentRow.Index).Value = 0
                End If

                ' Runs after the price and stock cells, so the row already holds the article data
                ' when the seller columns 17 and 18 are written.
                Vrb_DG_Vendos(My.Settings.App_user_id, DG.CurrentRow.Index)

                If My.Settings.Prg_Kasa_Art_Model = 1 Then
                    DG.Item(19, DG.CurrentRow.Index).Value = NotNull(dr(12), "")
                Else
                    DG.Item(19, DG.CurrentRow.Index).Value = ""
                End If

                If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                    DG.Item(20, DG.CurrentRow.Index).Value = NotNull(dr(13), "")
                Else
                    DG.Item(20, DG.CurrentRow.Index).Value = ""
                End If

                ' Column 21 receives Art_Cmim_Shites_Gar.
                DG.Item(21, DG.CurrentRow.Index).Value = dr(16)
                _Artikli_U_Gjet = 1
            Else
                ' Nqs skena artikull ne stok
                If _gjuha() = "mk" Then
                    MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & ID_Item & ". " & vbCrLf & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Nuk egziston ky lloj shifre ose Barkodi: " & ID_Item & ". " & vbCrLf & " Ju lutemi vendosni shifër ose barkod që egziston në katalog.", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Bu Şifra veya Barkodda Öğe yok : " & ID_Item & ". " & vbCrLf & " Lütfen mevcut bir Şifra veya Barkodu girin.", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & ID_Item & ". " & vbCrLf & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                ' Drops the unmatched row and moves focus to column 1 of the new row, so the next
                ' scan starts on an empty line.
                DG.Rows.Remove(DG.CurrentRow)
                DG.CurrentCell = Me.DG.Item(1, DG.NewRowIndex)
                _Artikli_U_Gjet = 0
            End If

        Else
            ' keto shifra i shfrytezuam shumica
            conn.Open()
            Try
            ' Same column layout as the weighed query, narrowed to one article by Art_ID.
            cmdMkk = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Njesia, " +
                "art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, " +
                "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " +
                "art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Njesia, Art_Model, artgrup.ArtGrup_Emri, " +
                "IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @ProdMesto), 0), " +
                "    IFNULL((	SELECT artoe_CENA FROM art_oe WHERE art.Art_NrIntern = art_oe.artoe_SHIFRA AND  art_oe.artoe_OE = @ProdMesto	),		0	), Art_Cmim_Shites_Gar  " +
                "FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  " +
                "AND artgrup.ArtGrup_ID = art.Art_Grup_ID " & _
                " AND art.Art_ID = @Art_ID ;"
            daMkk = New MySqlDataAdapter(cmdMkk, conn)
            daMkk.SelectCommand.Parameters.AddWithValue("@ProdMesto", t_ProdMesto.Text)
            daMkk.SelectCommand.Parameters.AddWithValue("@Art_ID", artikulli_id)
            dtMkk.Clear()
            daMkk.Fill(dtMkk)
            Finally
            conn.Close()
            End Try
            ' Zero rows, or more than one, skips filling. The row is painted crimson instead of
            ' removed, and _Artikli_U_Gjet keeps its previous value.
            If dtMkk.Rows.Count = 1 Then
                ' The zero-price check reads the VAT retail price in column 5, even when a nonzero
                ' location price in column 15 would be used below.
                If dtMkk.Rows(0)(5) <= 0 Then
                    If _gjuha() = "mk" Then
                        MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 ose më i vogël se 0.", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Ayrıntıları kontrol et, Fiyatın 0'dan veya 0'dan .", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                    DG.Rows.Remove(DG.CurrentRow)
                    DG.CurrentCell = Me.DG.Item(1, DG.NewRowIndex)
                    _Artikli_U_Gjet = 0
                Else
                    DG.Item(1, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(0)
                    DG.Item(2, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(2)
                    ' A direct code always sells quantity 1, so the line total in column 5 equals
                    ' the unit price.
                    DG.Item(3, DG.CurrentRow.Index).Value = 1
                    If dtMkk.Rows(0)(15) = 0 Then ' Ne rast se Cmimin Single  0 ja mveni Cmimin Normal
                        DG.Item(4, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(5)
                        DG.Item(5, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(5)
                        DG.Item(13, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(5)
                    Else
                        DG.Item(4, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(15)
                        DG.Item(5, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(15)
                        DG.Item(13, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(15)
                    End If

                    If My.Settings.Firma_EdbMK = 0 Then ' Nuk ka sistem KASE ese firma nuk eshte ne sistem te tatimpagues
                        DG.Item(6, DG.CurrentRow.Index).Value = 0
                    Else
                        DG.Item(6, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(10)
                    End If
                    DG.Item(7, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(7)
                    DG.Item(8, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(9)
                    DG.Item(9, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(8)
                    DG.Item(10, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(11)
                    DG.Item(12, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(1)

                    DG.Item(14, DG.CurrentRow.Index).Value = 0
                    DG.Item(15, DG.CurrentRow.Index).Value = 0
                    DG.Item(16, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(14)

                    Vrb_DG_Vendos(My.Settings.App_user_id, DG.CurrentRow.Index)

                    If My.Settings.Prg_Kasa_Art_Model = 1 Then
                        DG.Item(19, DG.CurrentRow.Index).Value = NotNull(dtMkk.Rows(0)(12), "")
                    Else
                        DG.Item(19, DG.CurrentRow.Index).Value = ""
                    End If

                    If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                        DG.Item(20, DG.CurrentRow.Index).Value = NotNull(dtMkk.Rows(0)(13), "")
                    Else
                        DG.Item(20, DG.CurrentRow.Index).Value = ""
                    End If

                    DG.Item(21, DG.CurrentRow.Index).Value = dtMkk.Rows(0)(16)
                    _Artikli_U_Gjet = 1
                End If
            Else
                ' The row stays in the grid and focus jumps to the new row.
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                DG.CurrentCell = Me.DG.Item(1, DG.NewRowIndex)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Writes the seller into columns 17 and 18 of the given row. If prg_user has the ID, column 18
    ''' gets first and last name joined by two spaces. Otherwise column 18 gets the cashier box text
    ''' and column 17 the configured app user ID. Both callers here pass App_user_id, so column 17
    ''' ends up the same either way.
    ''' </summary>
    Private Sub Vrb_DG_Vendos(ByVal Vrb_ID As String, ByVal DGRow As Integer)
        Dim conn As New MySqlConnection, daMkk As MySqlDataAdapter, dtMkk As New DataTable, cmdMkk As String
        conn.ConnectionString = My.Settings.DBConnStr
        conn.Open()
        cmdMkk = " SELECT prg_user.User_Emri, prg_user.User_Mbiemri " & _
            " FROM prg_user WHERE prg_user.User_ID = @User_ID"
        daMkk = New MySqlDataAdapter(cmdMkk, conn)
        daMkk.SelectCommand.Parameters.AddWithValue("@User_ID", Vrb_ID)
        dtMkk.Clear()
        daMkk.Fill(dtMkk)
        conn.Close()
        If dtMkk.Rows.Count = 0 Then
            DG.Item(17, DGRow).Value = My.Settings.App_user_id
            DG.Item(18, DGRow).Value = t_arketari.Text
        Else
            DG.Item(17, DGRow).Value = Vrb_ID
            DG.Item(18, DGRow).Value = dtMkk.Rows(0)(0) & "  " & dtMkk.Rows(0)(1)
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on Prg_Cena_Org_ED. Value 0 uses the single-location lookup with the row index;
    ''' any other value uses the multi-location lookup, and the row argument is then not passed on.
    ''' </summary>
    Private Sub ArtID_Kerko_NrIntern(ByVal artikulli_id As String, ByVal row As Integer)
        If My.Settings.Prg_Cena_Org_ED = 0 Then
            ArtID_Kerko_NrIntern_1OE(artikulli_id, row)
        Else
            ArtID_Kerko_NrIntern_MultiOE(artikulli_id)
        End If

    End Sub

End Class
