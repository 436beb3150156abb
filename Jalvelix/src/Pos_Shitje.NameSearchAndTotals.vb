' Point-of-sale sale form: fills receipt grid rows from article lookups, keeps a running total,
' and completes the sale on F9. The code lookups read the article catalog, the stock for the sales
' point in t_ProdMesto and, in one variant, an outlet-specific price; they write fixed column
' positions of DG and set _Artikli_U_Gjet to 1 or 0 so callers can tell whether the row was
' filled. The name search only resolves an internal code into column 1 of the current row,
' directly or through a browse dialog via Variables.AABrowse. mbush_Gjithsejt sums column 5 into
' t_gjithsejt, and the F9 path reads that total for the change calculation before calling
' Krijo_Nivelacija and then F9_Snimi. With Option Compare Text every string comparison here
' ignores case, so "MK" matches "mk" and "da" matches "DA".
Option Compare Text
Imports System.Data.Common
Imports System.IO.Ports.SerialPort

Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports BarcodeLib
Imports Infragistics.Win
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amount paid, taken from the change dialog in _Buttoni_F9; it is set to 0 when the change
    ''' dialog is skipped.
    ''' </summary>
    Friend WithEvents t_uplata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' Change due, computed as payment minus t_gjithsejt in _Buttoni_F9.
    ''' </summary>
    Friend WithEvents t_Kusur As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' The visibility of this button, cmb_Kupuvac and lbl_kupuvac decides the F9 path: with all
    ''' three hidden the sale is saved for txt_KlientID, otherwise for the buyer chosen in the
    ''' combo.
    ''' </summary>
    Friend WithEvents btn_Kupuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lbl_kupuvac As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Fills the current grid row from the article whose internal code equals artikulli_id,
    ''' preferring a price stored for this sales point in art_oe. In the result, index 13 is the
    ''' stock for t_ProdMesto and index 14 is the art_oe price; both fall back to 0 through IFNULL.
    ''' Index 15 is Art_Cmim_Shites_Gar.
    ''' </summary>
    Private Sub ArtID_Kerko_NrIntern_MultiOE(ByVal artikulli_id As String)

        Dim dbConn As New MySql.Data.MySqlClient.MySqlConnection
        Dim dbDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim strSql As String

        dbConn.ConnectionString = My.Settings.DBConnStr
        ' The connection is opened before the query is built and is closed in the Finally block,
        ' so a failed Fill still releases it.
        dbConn.Open()

        strSql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Njesia, " &
                        "art.Art_Cmimi_Pakic, " &
                        "art.Art_Cmimi_Pakic_DDV, " &
                        "art.Art_Cmimi_Furnizues, " &
                        "art.Art_Cmimi_Furnizues_DDV, " &
                        "art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Model , artgrup.ArtGrup_Emri, " &
                        "IFNULL((SELECT Zaliha_Kol from art_zaliha " &
                                    "Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra " &
                                    " AND Zaliha_PrMesto = @prodMesto), 0),  " &
                        " IFNULL((	SELECT artoe_CENA FROM art_oe WHERE art.Art_NrIntern = art_oe.artoe_SHIFRA AND  art_oe.artoe_OE = @prodMesto	),		0	), Art_Cmim_Shites_Gar  " &
                        "FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  AND artgrup.ArtGrup_ID = art.Art_Grup_ID   AND art.Art_NrIntern = @artikulli_id ;"
        dbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(strSql, dbConn)
        dbDataAdapter.SelectCommand.Parameters.AddWithValue("@prodMesto", t_ProdMesto.Text)
        dbDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        dbDataSet.Clear()
        Try
        dbDataAdapter.Fill(dbDataSet)
        Finally
        dbConn.Close()
        End Try

        ' On no match, what happens to the grid depends on Prg_Nivo. At 1 the typed code is put
        ' back in column 1. Above 2 the row is removed and focus moves to the new-row line. At 2
        ' the grid is left as it is.
        If dbDataSet.Rows.Count = 0 Then


            If _gjuha() = "mk" Then
                MsgBox("2Непостои Артикал со оваа Шифра или Баркод : " & artikulli_id & ". " & vbNewLine & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Nuk egziston ky lloj shifre ose Barkodi: " & artikulli_id & ". " & vbNewLine & " Ju lutemi vendosni shifër ose barkod që egziston në katalog.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bu Şifra veya Barkodda Öğe yok : " & artikulli_id & ". " & vbNewLine & " Lütfen mevcut bir Şifra veya Barkodu girin.", MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & artikulli_id & ". " & vbNewLine & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            Dim _View_Err As String = artikulli_id
            If My.Settings.Prg_Nivo = 1 Then DG.Item(1, DG.CurrentRow.Index).Value = artikulli_id
            If My.Settings.Prg_Nivo > 2 Then
                DG.Rows.Remove(DG.CurrentRow)
                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
            End If
            _Artikli_U_Gjet = 0

        ElseIf dbDataSet.Rows.Count <> 0 Then
            ' The zero-price check always reads index 5 (Art_Cmimi_Pakic_DDV), even when an art_oe
            ' price will be used below; a row is rejected when that catalog price is 0 or
            ' negative.
            If dbDataSet.Rows(0).Item(5) <= 0 Then
                If _gjuha() = "mk" Then
                    MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 ose më i vogël se 0. ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Ayrıntıları kontrol et, Fiyatın 0'dan veya 0'dan. ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                DG.Rows.Remove(DG.CurrentRow)
                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                _Artikli_U_Gjet = 0
            Else
                DG.Item(1, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(0)   ' Artikulli ID 
                DG.Item(2, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(2)   ' Artikulli Emri
                DG.Item(3, DG.CurrentRow.Index).Value = 1 'Artikulli Sasia
                ' An art_oe price of 0, whether stored as 0 or defaulted by IFNULL when no row
                ' exists, means the catalog prices are used.
                If dbDataSet.Rows(0).Item(14) = 0 Then
                    DG.Item(4, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(5)   ' Artikulli Cmimi Pakic   09.05.2017
                    DG.Item(5, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(5)   ' Artikulli Cmimi Pakic  
                    DG.Item(11, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(4)  ' Artikulli Cmimi Nabavna  16.07.2020
                    DG.Item(13, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(5)  '  CmimiShitesHistorik  16.07.2020
                Else
                    DG.Item(4, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(14)   ' Artikulli Cmimi Pakic nga tabela art_oe per OE2
                    DG.Item(5, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(14)   ' Artikulli Cmimi Pakic nga tabela art_oe per OE2
                    ' With Firma_EdbMK set, column 11 holds the outlet price without tax, for
                    ' example 118 / (18 / 100 + 1) = 100 at an 18% rate; otherwise it holds the
                    ' outlet price unchanged.
                    If My.Settings.Firma_EdbMK = 0 Then
                        DG.Item(11, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(14)  ' Artikulli Cmimi Nabavna  16.07.2020
                    Else
                        DG.Item(11, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(14) / ((dbDataSet.Rows(0).Item(10) / 100) + 1)
                    End If
                    DG.Item(13, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(14)  '  CmimiShitesHistorik  16.07.2020
                End If
                ' Column 6 holds the tax rate (index 10) only when Firma_EdbMK is non-zero;
                ' otherwise it is 0.
                If My.Settings.Firma_EdbMK = 0 Then
                    DG.Item(6, DG.CurrentRow.Index).Value = 0 ' Vlera ZBR
                Else
                    DG.Item(6, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(10) ' Vlera ZBR
                End If
                ' Column 7 receives Art_Cmimi_Furnizues_DDV, column 8 receives Art_Sherbim and
                ' column 9 receives Art_MK, as the result indexes show.
                DG.Item(7, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(7)   ' Artikulli Cmimi Furnizues per market VP07.06.2019
                DG.Item(8, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(9)   ' Artikulli Tatim ID
                DG.Item(9, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(8)   ' Serish MK

                DG.Item(10, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(3)  ' Art Njesia
                DG.Item(12, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(1)  ' Art Nr Intern
                DG.Item(14, DG.CurrentRow.Index).Value = 0  ' Shfaqet ZBR
                DG.Item(15, DG.CurrentRow.Index).Value = 0  ' Shfaqet rabati
                ' Index 13 in this query is the stock quantity for the sales point, so that is
                ' what column 16 receives.
                DG.Item(16, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(13)  'Shfaqet Art Grup_ID

                ' The price cell is editable for every article when Prg_Prom_Cena is "DA".
                ' Otherwise it is read-only except for the single fixed article ID tested below.
                If My.Settings.Prg_Prom_Cena = "DA" Then
                    DG.Rows(DG.CurrentRow.Index).Cells(4).ReadOnly = False
                Else
                    DG.Rows(DG.CurrentRow.Index).Cells(4).ReadOnly = True
                    If dbDataSet.Rows(0).Item(0) = "9000099000099" Then
                        DG.Rows(DG.CurrentRow.Index).Cells(4).ReadOnly = False
                    Else
                        DG.Rows(DG.CurrentRow.Index).Cells(4).ReadOnly = True
                    End If
                End If
                ' Vrb_DG_Vendos is called once columns 1–16 are filled and before columns 19–21
                ' are set.
                Vrb_DG_Vendos(My.Settings.App_user_id, DG.CurrentRow.Index)
                If My.Settings.Prg_Kasa_Art_Model = 1 Then
                    DG.Item(19, DG.CurrentRow.Index).Value = NotNull(dbDataSet.Rows(0).Item(11), "") ' Artikulli Model
                Else
                    DG.Item(19, DG.CurrentRow.Index).Value = "" ' Artikulli Model
                End If
                If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                    DG.Item(20, DG.CurrentRow.Index).Value = NotNull(dbDataSet.Rows(0).Item(12), "") ' Artikulli Grupi i artikullit
                Else
                    DG.Item(20, DG.CurrentRow.Index).Value = "" ' Artikulli Grupi i artikullit
                End If
                ' Column 21 receives Art_Cmim_Shites_Gar, which sits at index 15 in this query.
                DG.Item(21, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(15)
                _Artikli_U_Gjet = 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same catalog lookup as the multi-outlet variant, but it writes to the given row instead of
    ''' the current row and always uses catalog prices. Its query has no art_oe column, so index 13
    ''' is stock and index 14 is Art_Cmim_Shites_Gar.
    ''' </summary>
    Private Sub ArtID_Kerko_NrIntern_1OE(ByVal artikulli_id As String, ByVal row As Integer)

        Dim dbConn As New MySql.Data.MySqlClient.MySqlConnection
        Dim dbDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim strSql As String

        dbConn.ConnectionString = My.Settings.DBConnStr
        dbConn.Open()
        strSql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Njesia, " &
                        "art.Art_Cmimi_Pakic, " &
                        "art.Art_Cmimi_Pakic_DDV, " &
                        "art.Art_Cmimi_Furnizues, " &
                        "art.Art_Cmimi_Furnizues_DDV, " &
                        "art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Model , artgrup.ArtGrup_Emri, " &
                        "IFNULL((SELECT Zaliha_Kol from art_zaliha " &
                                    "Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra " &
                                    " AND Zaliha_PrMesto = @prodMesto), 0) , Art_Cmim_Shites_Gar  " &
                        "FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  AND artgrup.ArtGrup_ID = art.Art_Grup_ID   AND art.Art_NrIntern = @artikulli_id ;"
        dbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(strSql, dbConn)
        dbDataAdapter.SelectCommand.Parameters.AddWithValue("@prodMesto", t_ProdMesto.Text)
        dbDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        dbDataSet.Clear()
        Try
        dbDataAdapter.Fill(dbDataSet)
        Finally
        dbConn.Close()
        End Try

        If dbDataSet.Rows.Count = 0 Then

            If _gjuha() = "mk" Then
                MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & artikulli_id & ". " & vbNewLine & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Nuk egziston ky lloj shifre ose Barkodi: " & artikulli_id & ". " & vbNewLine & " Ju lutemi vendosni shifër ose barkod që egziston në katalog.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bu Şifra veya Barkodda Öğe yok : " & artikulli_id & ". " & vbNewLine & " Lütfen mevcut bir Şifra veya Barkodu girin.", MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & artikulli_id & ". " & vbNewLine & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            Dim _View_Err As String = artikulli_id

            If My.Settings.Prg_Nivo = 1 Then DG.Item(1, row).Value = artikulli_id

            ' Above level 2 the failed row is not removed here. The cursor is placed on the row,
            ' an Up keystroke is sent, and the code in the current row is blanked and that row is
            ' coloured crimson. A later successful lookup on a row resets it to white.
            If My.Settings.Prg_Nivo > 2 Then
                DG.CurrentCell = DG.Item(1, row)
                My.Computer.Keyboard.SendKeys("{UP}")
                DG.Item(1, DG.CurrentRow.Index).Value = ""
                DG.Rows.Item(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
            End If
            _Artikli_U_Gjet = 0

        ElseIf dbDataSet.Rows.Count <> 0 Then
            If dbDataSet.Rows(0).Item(5) <= 0 Then
                If _gjuha() = "mk" Then
                    MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0 .", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 ose më i vogël se 0. ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Ayrıntıları kontrol et, Fiyatın 0'dan veya 0'dan . ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0 . ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                ' Unlike the multi-outlet variant, a zero-price article only moves focus to the
                ' new-row line; the row itself is not removed.
                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                _Artikli_U_Gjet = 0
            Else
                DG.Item(1, row).Value = dbDataSet.Rows(0).Item(0)   ' Artikulli ID 
                DG.Item(2, row).Value = dbDataSet.Rows(0).Item(2)   ' Artikulli Emri
                DG.Item(3, row).Value = 1 'Artikulli Sasia
                DG.Item(4, row).Value = dbDataSet.Rows(0).Item(5)   ' Artikulli Cmimi Pakic   09.05.2017
                DG.Item(5, row).Value = dbDataSet.Rows(0).Item(5)   ' Artikulli Cmimi Pakic  
                If My.Settings.Firma_EdbMK = 0 Then
                    DG.Item(6, row).Value = 0 ' Vlera ZBR
                Else
                    DG.Item(6, row).Value = dbDataSet.Rows(0).Item(10) ' Vlera ZBR
                End If
                DG.Item(7, row).Value = dbDataSet.Rows(0).Item(7)   ' Artikulli Cmimi Furnizues per market VP07.06.2019
                DG.Item(8, row).Value = dbDataSet.Rows(0).Item(9)   ' Artikulli Tatim ID
                DG.Item(9, row).Value = dbDataSet.Rows(0).Item(8)   ' Serish MK
                DG.Item(10, row).Value = dbDataSet.Rows(0).Item(3)  ' Art Njesia
                ' Column 11 always gets Art_Cmimi_Pakic here, because this variant has no outlet
                ' price to convert.
                DG.Item(11, row).Value = dbDataSet.Rows(0).Item(4)  ' Artikulli Cmimi Nabavna  16.07.2020
                DG.Item(12, row).Value = dbDataSet.Rows(0).Item(1)  ' Art Nr Intern
                DG.Item(13, row).Value = dbDataSet.Rows(0).Item(5)  ' Art cmim shites Historik VP 06.05.2020 
                DG.Item(14, row).Value = 0  ' Shfaqet ZBR
                DG.Item(15, row).Value = 0  ' Shfaqet rabati
                DG.Item(16, row).Value = dbDataSet.Rows(0).Item(13)  'Shfaqet Art Grup_ID
                If My.Settings.Prg_Prom_Cena = "DA" Then
                    DG.Rows(row).Cells(4).ReadOnly = False
                Else
                    DG.Rows(row).Cells(4).ReadOnly = True
                    If dbDataSet.Rows(0).Item(0) = "9000099000099" Then
                        DG.Rows(row).Cells(4).ReadOnly = False
                    Else
                        DG.Rows(row).Cells(4).ReadOnly = True
                    End If
                End If
                Vrb_DG_Vendos(My.Settings.App_user_id, row)
                If My.Settings.Prg_Kasa_Art_Model = 1 Then
                    DG.Item(19, row).Value = NotNull(dbDataSet.Rows(0).Item(11), "") ' Artikulli Model
                Else
                    DG.Item(19, row).Value = "" ' Artikulli Model
                End If
                If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                    DG.Item(20, row).Value = NotNull(dbDataSet.Rows(0).Item(12), "") ' Artikulli Grupi i artikullit
                Else
                    DG.Item(20, row).Value = "" ' Artikulli Grupi i artikullit
                End If
                ' Index 14 here is Art_Cmim_Shites_Gar. The white background clears any crimson
                ' left by an earlier failed lookup on this row.
                DG.Item(21, row).Value = dbDataSet.Rows(0).Item(14)
                DG.Rows.Item(row).DefaultCellStyle.BackColor = Color.White
                _Artikli_U_Gjet = 1
            End If
        End If

    End Sub
    ''' <summary>
    ''' Resolves a typed name fragment into an internal code in column 1 of the current row. The SQL
    ''' matches the fragment anywhere in Art_Model + Art_Emri + Art_Model. For example "cola"
    ''' matches any article whose concatenated text contains it. Option Compare Text has no effect
    ''' inside SQL; case handling there follows the database collation.
    ''' </summary>
    Public Sub Art_Kerko_Emer(ByVal artikulli_emri As String)

        Dim dbConn As New MySql.Data.MySqlClient.MySqlConnection
        Dim dbDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim strSql As String

        dbConn.ConnectionString = My.Settings.DBConnStr
        strSql = "SELECT * FROM ( SELECT CONCAT(art.Art_Model,Art_Emri,art.Art_Model) as Emri, art.Art_NrIntern FROM art ) as T1 WHERE T1.Emri LIKE CONCAT('%', @artikulli_emri, '%');"
        dbConn.Open()
        dbDataSet.Clear()
        dbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(strSql, dbConn)
        dbDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)
        Try
        dbDataAdapter.Fill(dbDataSet)
        Finally
        dbConn.Close()
        End Try

        ' With no match or with several matches, the browse dialog opens modally with the sales
        ' point, the search text and DT_Art. Column 1 then takes whatever Variables.AABrowse holds
        ' after the dialog closes. The two branches differ only in the order the dialog properties
        ' are set.
        If dbDataSet.Rows.Count = 0 Then
            Dim _Browse_art As New Mat_VlezniFakturi_Art_Browse
            _Browse_art.Par_OE = t_ProdMesto.Text
            _Browse_art.T_Art = artikulli_emri
            _Browse_art.Par_DT = DT_Art
            _Browse_art.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
        ElseIf dbDataSet.Rows.Count = 1 Then
            DG.Item(1, DG.CurrentRow.Index).Value = dbDataSet.Rows(0).Item(1)
            Variables.AABrowse = dbDataSet.Rows(0).Item(1)
        Else
            Dim _Browse_art As New Mat_VlezniFakturi_Art_Browse
            _Browse_art.T_Art = artikulli_emri
            _Browse_art.Par_DT = DT_Art
            _Browse_art.Par_OE = t_ProdMesto.Text
            _Browse_art.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
        End If

    End Sub
    ''' <summary>
    ''' Recomputes the receipt total as the sum of column 5 over every grid row, passed through
    ''' NUmDec2 with the Firma_RumbDec setting. The tablet display is refreshed first when enabled.
    ''' When the grid has no rows, t_gjithsejt keeps its previous value.
    ''' </summary>
    Public Sub mbush_Gjithsejt()
        If My.Settings.Prg_Client_Tablet_Display = 1 Then _Mbush_art_Tablet_Display()
        If DG.Rows.Count > 0 Then
            Dim vGjithsejt As Double
            vGjithsejt = 0
            For i = 0 To DG.Rows.Count - 1
                vGjithsejt = vGjithsejt + DG.Item(5, i).Value
                ' The total box is updated on every pass, so after the loop it holds the value for
                ' the complete running sum, not per-item values.
                t_gjithsejt.Value = NUmDec2(vGjithsejt, My.Settings.Firma_RumbDec)
            Next
        End If
    End Sub
    Private Sub btn_F9_Click(sender As Object, e As EventArgs) Handles btn_F9.Click
        _Buttoni_F9()
    End Sub
    ''' <summary>
    ''' Completes the sale. Kontrollo must return True or nothing is saved. Only the program types
    ''' DICX, KONX and BUTIK proceed (case-insensitive); for any other type the method does nothing
    ''' after the check.
    ''' </summary>
    Public Sub _Buttoni_F9()
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If

        If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Then

            ' Cash-register path: it runs when no buyer controls are visible, and the sale is
            ' recorded for txt_KlientID.
            If lbl_kupuvac.Visible = False And cmb_Kupuvac.Visible = False And btn_Kupuvac.Visible = False Then
                ' ******************************* Arkat Paraqesin kusur
                If My.Settings.Prg_arka_kusur = 1 Then
                    ' The change dialog opens only when Prg_arka_kusur is 1 and the total is at
                    ' least Prg_arka_vlera. For example, a total of 850 with 1000 paid gives a
                    ' change of 150.
                    If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then
                        Dim _Kusur As New POS_Kusur_Par
                        _Kusur.Par_BrDOk = t_gjithsejt.Value
                        _Kusur.ShowDialog()
                        Dim vUplata As Double = _Kusur.t_uplata.Value
                        Dim vKusur As Double = 0
                        t_uplata.Value = vUplata
                        vKusur = vUplata - t_gjithsejt.Value
                        t_Kusur.Value = vKusur
                        _Kusur.Dispose()
                        ' Payment and change are already written to the form before this check, so
                        ' Cancel stops the save but leaves those values displayed. DialogResult is
                        ' read after Dispose.
                        If _Kusur.DialogResult = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
                    Else
                        t_uplata.Value = 0
                        t_Kusur.Value = 0
                    End If
                End If
                If My.Settings.Prg_Client_Tablet_Display = 1 Then _Delete_art_Tablet()
                ' Krijo_Nivelacija runs before F9_Snimi on both save paths. In the cash path the
                ' tablet items are deleted before saving.
                Krijo_Nivelacija()
                F9_Snimi(txt_KlientID.Text)

            ElseIf cmb_Kupuvac.Value = Nothing Then
                MsgBox("Zgjidh Bleresin / Одбери Купувач", MsgBoxStyle.Critical, "KUJDES !!!! ВНИМАНИЕ !!!!")
            Else
                Krijo_Nivelacija()
                F9_Snimi(cmb_Kupuvac.Value)
                ' After saving for a buyer, the buyer controls are cleared and hidden, so the next
                ' F9 takes the cash-register path unless they are shown again.
                lbl_kupuvac.Visible = False
                cmb_Kupuvac.Value = Nothing
                cmb_Kupuvac.Visible = False
                btn_Kupuvac.Visible = False
                If My.Settings.Prg_Client_Tablet_Display = 1 Then _Delete_art_Tablet()
            End If
        End If

    End Sub

End Class
