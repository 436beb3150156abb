' Handles the article lines of the point-of-sale grid DG. It checks and recomputes a line's
' quantity, price and total, fills a new line from the database when an article code or scale
' barcode is entered, and mirrors the grid into the mat_tablet_display table. Lookups write into
' fixed grid columns of the current row and set _Artikli_U_Gjet. The recomputation and the
' lookup's rejection paths move the current cell to column 1 of the new row, so the next code can
' be typed. The display mirror deletes this register's rows before inserting one row per article
' line. Option Compare Text makes the string comparisons here, such as language codes and barcode
' prefixes, case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Data
Imports BarcodeLib
Imports System.Drawing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.io
Imports System.Drawing.Printing
Imports Telerik.ReportViewer.WinForms
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the line at index row from its quantity (column 3) and price (column 4), writes
    ''' the total to column 5 and zeroes columns 14 and 15. A quantity above 10,000 is refused with
    ''' a localized warning and reset to 1. A non-numeric quantity only shows a warning and leaves
    ''' the row as it is.
    ''' </summary>
    Sub _matematika_3(ByVal row As Integer)

        If IsNumeric(DG.Item(3, row).Value) Then
            Try
                Dim c_kolicina As Double
                Dim c_cmimi As Double
                Dim c_shuma As Double
                Dim c_row As Int32

                'Kontrolluar per Minim 1 per cdo rresht 
                If DG.Item(3, row).Value > 10000 Then
                    If _gjuha() = "mk" Then
                        MsgBox("Проверете ги внесените податоци, Нее дозволено количина поголема од 10,000 ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Sasia më e madhe se 10,000 ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Проверете ги внесените податоци, Нее дозволено количина поголема од 10,000 ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If

                    c_kolicina = 1
                    c_cmimi = NUmDec2(DG.Item(4, row).Value, 2)
                    c_shuma = c_kolicina * c_cmimi

                    DG.Item(3, row).Value = c_kolicina
                    DG.Item(4, row).Value = c_cmimi
                    DG.Item(5, row).Value = NUmDec2(c_shuma, 2)

                    DG.Item(14, row).Value = 0
                    DG.Item(15, row).Value = 0

                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                    Exit Try
                End If

                ' A line with no article ID in column 1 is not recomputed, and focus simply goes
                ' back to the entry row.
                If IsDBNull(DG.Item(1, row).Value) Or DG.Item(1, row).Value = Nothing Then
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                    Exit Try
                Else
                    c_row = row
                    ' Quantity goes through NUmDec2 with 4 and price with 2, and both values are
                    ' written back so the cells match what the total was computed from. For
                    ' example, 3 × 12.5 gives 37.5 in column 5.
                    c_kolicina = NUmDec2(DG.Item(3, c_row).Value, 4)

                    c_cmimi = NUmDec2(DG.Item(4, c_row).Value, 2)

                    c_shuma = c_kolicina * c_cmimi

                    DG.Item(3, c_row).Value = c_kolicina
                    DG.Item(4, c_row).Value = c_cmimi
                    DG.Item(5, c_row).Value = c_shuma

                    DG.Item(14, c_row).Value = 0
                    DG.Item(15, c_row).Value = 0

                    ' Returning to column 1 of the new row lets the cashier scan the next article
                    ' right after editing a quantity.
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                End If
            Catch ex As Exception
                ' A failure while reading or writing cells is shown as the full exception text,
                ' and the row keeps whatever was already written before the failure.
                MsgBox(ex.ToString)
            End Try

        Else
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
            Else
                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the customer display from the whole grid: this register's lines in the table are
    ''' removed first and then every article line is written again in grid order.
    ''' </summary>
    Public Sub _Mbush_art_Tablet_Display()


        If DG.Rows.Count > 0 Then
            _Delete_art_Tablet()

            For i As Integer = 0 To DG.Rows.Count - 1 Step 1
                ' Only rows whose column 1 holds a numeric article ID are written, which skips the
                ' empty entry row. Each line sends its number (column 0), name (2), model (19),
                ' quantity (3), price (4) and total (5), together with this form's sale point,
                ' register and cashier.
                If IsNumeric(DG.Item(1, i).Value) Then
                    _Incizo_art_Tablet(t_ProdMesto.Text, t_nrarkes.Value, DG.Item(0, i).Value, DG.Item(2, i).Value, DG.Item(19, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, t_arketari.Text)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Inserts one display line through a parameterized command. Parameters bind by name, so their
    ''' order need not match the column list. A failure is only shown in a message box, so the
    ''' caller's loop goes on with the next line.
    ''' </summary>
    Sub _Incizo_art_Tablet(ByVal _ProdMesto As String,
                          ByVal _arka As Integer, ByVal rbr As Integer, ByVal _emriArt As String, ByVal _modelart As String, ByVal _Kolicina As Double, ByVal _cmimi As Double, ByVal _shuma As Double, ByVal _user_ID As String)

        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim _sql As String
            _sql = "INSERT INTO mat_tablet_display ( Tablet_Prmesto, Tablet_Arka, Tablet_Rbr, Tablet_EmriArt, Tablet_Model, Tablet_Kolicina, Tablet_Shuma, Tablet_UserID, Tablet_Cmimi  ) " & _
                                            " VALUES (  @Tablet_Prmesto, @Tablet_Arka, @Tablet_Rbr, @Tablet_EmriArt, @Tablet_Model, @Tablet_Kolicina, @Tablet_Shuma, @Tablet_UserID, @Tablet_Cmimi  ) ;"

            sqlConnection1.Open()

            With cmd
                .CommandText = _sql
                .Connection = sqlConnection1

                .Parameters.AddWithValue("@Tablet_Prmesto", _ProdMesto)
                .Parameters.AddWithValue("@Tablet_Arka", _arka)
                .Parameters.AddWithValue("@Tablet_Rbr", rbr)
                .Parameters.AddWithValue("@Tablet_EmriArt", _emriArt)
                .Parameters.AddWithValue("@Tablet_Model", _modelart)
                .Parameters.AddWithValue("@Tablet_Kolicina", _Kolicina)
                .Parameters.AddWithValue("@Tablet_Cmimi", _cmimi)
                .Parameters.AddWithValue("@Tablet_Shuma", _shuma)
                .Parameters.AddWithValue("@Tablet_UserID", _user_ID)

                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the display lines for this form's sale point and register, the same two values the
    ''' inserts write, so lines of other registers stay in the table. It must run before the lines
    ''' are written again, or old lines would remain beside the new ones.
    ''' </summary>
    Public Sub _Delete_art_Tablet()

        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand


            Dim _sql As String

            ' Only the lines of this form's sale point and register are removed from
            ' mat_tablet_display.
            _sql = "DELETE FROM mat_tablet_display WHERE Tablet_Prmesto = @Tablet_Prmesto AND Tablet_Arka = @Tablet_Arka; "

            sqlConnection1.Open()

            With cmd
                .CommandText = _sql
                .Connection = sqlConnection1

                .Parameters.AddWithValue("@Tablet_Prmesto", t_ProdMesto.Text)
                .Parameters.AddWithValue("@Tablet_Arka", CInt(t_nrarkes.Value))

                .ExecuteNonQuery()
            End With


            sqlConnection1.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Chooses the lookup by the Prg_Cena_Org_ED setting: 0 uses kerko_barcode_1OE below, and any
    ''' other value calls kerko_barcode_MultiOE.
    ''' </summary>
    Private Sub ArtID_Kerko_Barkod(ByVal artikulli_id As String)
        If My.Settings.Prg_Cena_Org_ED = 0 Then
            kerko_barcode_1OE(artikulli_id)
        Else
            kerko_barcode_MultiOE(artikulli_id)
        End If
    End Sub

    ''One Organizational Unit
    Public Sub kerko_barcode_1OE(ByVal artikulli_id As String)
        ' Fills the current grid row from an entered code. A code of 12 or more characters with
        ' one of the listed prefixes is read as a weight barcode; any other code is read as an
        ' Art_ID. On success the row gets ID, name, quantity, price, total, tax, purchase price,
        ' flags, unit, stock, model, group and column 21, and _Artikli_U_Gjet becomes 1.
        Dim artikulli_Lloji As String
        Dim artikulli_shifra As String
        Dim artikulli_nj1 As String
        Dim artikulli_nj2 As String

        ' The connection is opened and closed by hand around each query and is reused for the
        ' stock query, so each Open is matched by a Close before the next query.
        Dim ConnQuery1 As New MySqlConnection
        Dim MysqlCommand1 As MySqlDataAdapter
        Dim dt As New DataTable
        Dim _sql As String

        ConnQuery1.ConnectionString = My.Settings.DBConnStr

        ' The first two characters select the barcode kind; the weighted branch below reads up to
        ' index 11 and is taken only when artikulli_id holds at least 12 characters.
        artikulli_Lloji = If(artikulli_id.Length >= 2, artikulli_id.Substring(0, 2), artikulli_id)

        artikulli_shifra = ""
        artikulli_nj1 = ""
        artikulli_nj2 = ""

        ' These prefixes on an id of at least 12 characters mark a barcode that carries the internal
        ' code and the weight; any other input is taken as an Art_ID and looked up directly.
        If artikulli_id.Length >= 12 AndAlso (artikulli_Lloji = "02" Or artikulli_Lloji = "27" Or artikulli_Lloji = "01" Or artikulli_Lloji = "20" Or artikulli_Lloji = "25" Or artikulli_Lloji = "22" Or artikulli_Lloji = "25" Or artikulli_Lloji = "26") Then
            ConnQuery1.Open()
            ' This query has no code filter: it loads every active article (Art_Vaga = 1) with its
            ' tax rate and group, and the match on the internal code is done in memory below. The
            ' row indexes used later follow this column order, where index 14 is
            ' Art_Cmim_Shites_Gar.
            _sql = " SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Njesia, Art_Model, artgrup.ArtGrup_Emri, Art_Cmim_Shites_Gar " &
                    " FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID " &
                    " AND artgrup.ArtGrup_ID = art.Art_Grup_ID " &
                    " AND Art_Vaga = 1 ;"
            MysqlCommand1 = New MySqlDataAdapter(_sql, ConnQuery1)

            dt.Clear()
            MysqlCommand1.Fill(dt)
            ConnQuery1.Close()

            ' Example: 270123401250 gives prefix 27 and internal code 01234, padded to 001234. The
            ' weight parts are 01 and 250, which are read below as quantity 1.25.
            artikulli_shifra = artikulli_id.Substring(2, 5)
            artikulli_shifra = artikulli_shifra.PadLeft(6, "0")

            artikulli_nj1 = artikulli_id.Substring(7, 2)
            artikulli_nj2 = artikulli_id.Substring(9, 3)

            Dim Row_Art() As DataRow
            ' The filter compares Art_NrIntern with the six-character padded code as text, so it
            ' matches only codes stored in that form.
            Row_Art = dt.Select("Art_NrIntern='" & artikulli_shifra & "'")

            Dim rw As DataRow
            ' When several articles share the code, the first row is used. When none does, the
            ' warning branch runs.
            rw = Row_Art.FirstOrDefault
            If rw IsNot Nothing Then

                DG.Item(1, DG.CurrentRow.Index).Value = rw(0)
                DG.Item(2, DG.CurrentRow.Index).Value = rw(2)
                ' The weight is built from its two parts as a decimal string. The total multiplies
                ' it by the VAT-inclusive retail price, for example 1.25 × 80 = 100.
                DG.Item(3, DG.CurrentRow.Index).Value = Val(artikulli_nj1 & "." & artikulli_nj2)
                DG.Item(4, DG.CurrentRow.Index).Value = rw(5)
                DG.Item(5, DG.CurrentRow.Index).Value = Val(artikulli_nj1 & "." & artikulli_nj2) * rw(5)

                'Nese Firma e kontrollit Edb 55% tab 10 eshte 1, pra gjithmone Default do t'i vendose 1$
                If My.Settings.Firma_EdbMK = 0 Then
                    DG.Item(6, DG.CurrentRow.Index).Value = 0
                Else
                    DG.Item(6, DG.CurrentRow.Index).Value = rw(10) 'Tatimi_PerqinID
                End If

                DG.Item(7, DG.CurrentRow.Index).Value = rw(7) 'Cmimi_BleShum
                DG.Item(8, DG.CurrentRow.Index).Value = rw(9) 'Sherbim: 1 ose 0
                DG.Item(9, DG.CurrentRow.Index).Value = rw(8) 'Art_MK: 1 ose 0
                DG.Item(10, DG.CurrentRow.Index).Value = rw(11) 'Njesia ID
                DG.Item(13, DG.CurrentRow.Index).Value = rw(5) 'Token
                DG.Item(12, DG.CurrentRow.Index).Value = rw(1) 'Ru_KodAF
                DG.Item(14, DG.CurrentRow.Index).Value = 0
                DG.Item(15, DG.CurrentRow.Index).Value = 0

                ' When Prg_Zaliha_Kasa is 1, this article's stock at this sale point is read into
                ' column 16, keyed by its internal code. If there is no stock row, or the setting
                ' is off, column 16 is 0.
                If My.Settings.Prg_Zaliha_Kasa = 1 Then
                    Dim dt1 As New DataTable
                    Dim Kolicina As Double
                    ConnQuery1.Open()
                    _sql = "SELECT IFNULL(Zaliha_Kol,0) FROM art_zaliha WHERE Zaliha_PrMesto = @Zaliha_PrMesto AND Zaliha_Sifra = @Zaliha_Sifra;"
                    MysqlCommand1 = New MySqlDataAdapter(_sql, ConnQuery1)
                    MysqlCommand1.SelectCommand.Parameters.AddWithValue("@Zaliha_PrMesto", t_ProdMesto.Text)
                    MysqlCommand1.SelectCommand.Parameters.AddWithValue("@Zaliha_Sifra", rw(1).ToString)

                    dt1.Clear()
                    MysqlCommand1.Fill(dt1)
                    ConnQuery1.Close()

                    If dt1.Rows.Count > 0 Then
                        Kolicina = NotNull(dt1.Rows(0).Item(0), 0)
                    Else
                        Kolicina = 0
                    End If
                    DG.Item(16, DG.CurrentRow.Index).Value = Kolicina
                Else
                    DG.Item(16, DG.CurrentRow.Index).Value = 0
                End If

                ' Vrb_DG_Vendos receives the user id and row index after the price columns are set
                ' and before model and group are filled.
                Vrb_DG_Vendos(My.Settings.App_user_id, DG.CurrentRow.Index)

                ' Model and group name are filled only when their settings are 1; otherwise the
                ' cells get an empty string.
                If My.Settings.Prg_Kasa_Art_Model = 1 Then
                    DG.Item(19, DG.CurrentRow.Index).Value = NotNull(rw(12), "")
                Else
                    DG.Item(19, DG.CurrentRow.Index).Value = ""
                End If

                If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                    DG.Item(20, DG.CurrentRow.Index).Value = NotNull(rw(13), "")
                Else
                    DG.Item(20, DG.CurrentRow.Index).Value = ""
                End If

                ' Column 21 comes from Art_Cmim_Shites_Gar, with 0 as the fallback passed to
                ' NotNull.
                DG.Item(21, DG.CurrentRow.Index).Value = NotNull(rw(14), 0)
                'Ne se po thu qe e gjen produktin nuk ka nevoje te shkoj me nalt se Produkti eshte i vlefshem ku shikojme Art_Vaga = 1

                _Artikli_U_Gjet = 1

            Else
                ' The warning shows the padded internal code rather than the full barcode, because
                ' that is the value that was searched.
                If _gjuha() = "mk" Then
                    MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & artikulli_shifra &
                           ". " & vbCrLf & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Nuk egziston ky lloj shifre ose Barkodi: " & artikulli_shifra &
                           ". " & vbCrLf & " Ju lutemi vendosni shifër ose barkod që egziston në katalog.", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Bu Şifra veya Barkodda Öğe yok : " & artikulli_shifra &
                           ". " & vbCrLf & " Lütfen mevcut bir Şifra veya Barkodu girin.", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Непостои Артикал со оваа Шифра или Баркод : " & artikulli_shifra &
                           ". " & vbCrLf & " Ве молиме внесете постоечка Шифра или Баркод.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If

                ' The unmatched row is removed and focus returns to the entry row. The flag value
                ' 0 tells callers that no article was added.
                DG.Rows.Remove(DG.CurrentRow)
                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                _Artikli_U_Gjet = 0
                Exit Sub
            End If

        Else
            ' Direct lookup by Art_ID. Here index 14 is the stock at this sale point from the
            ' subquery (0 when there is no stock row), and index 15 is Art_Cmim_Shites_Gar, unlike
            ' the weighted query's column order.
            ConnQuery1.Open()
            _sql = " SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Njesia, Art_Model, artgrup.ArtGrup_Emri, IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @Zaliha_PrMesto), 0) , Art_Cmim_Shites_Gar  " &
                     " FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID " &
                     " AND artgrup.ArtGrup_ID = art.Art_Grup_ID " &
                     " AND art.Art_ID = @Art_ID ;"
            MysqlCommand1 = New MySqlDataAdapter(_sql, ConnQuery1)
            MysqlCommand1.SelectCommand.Parameters.AddWithValue("@Zaliha_PrMesto", t_ProdMesto.Text)
            MysqlCommand1.SelectCommand.Parameters.AddWithValue("@Art_ID", artikulli_id)

            dt.Clear()
            MysqlCommand1.Fill(dt)

            ConnQuery1.Close()

            ' Only a single match is accepted. Otherwise the row stays, painted crimson, and focus
            ' moves to the entry row.
            If dt.Rows.Count = 1 Then
                ' A VAT-inclusive price of 0 or less is refused: the row is removed and
                ' _Artikli_U_Gjet is set to 0.
                If dt.Rows(0).Item(5) <= 0 Then
                    If _gjuha() = "mk" Then
                        MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 .", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 ose më i vogël se 0.", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Ayrıntıları kontrol et, Fiyatın 0'dan veya 0'dan .", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If

                    DG.Rows.Remove(DG.CurrentRow)
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                    _Artikli_U_Gjet = 0
                    Exit Sub
                Else
                    DG.Item(1, DG.CurrentRow.Index).Value = dt.Rows(0).Item(0)
                    DG.Item(2, DG.CurrentRow.Index).Value = dt.Rows(0).Item(2)
                    ' One piece is entered, so the total equals the unit price.
                    DG.Item(3, DG.CurrentRow.Index).Value = 1
                    DG.Item(4, DG.CurrentRow.Index).Value = dt.Rows(0).Item(5)
                    DG.Item(5, DG.CurrentRow.Index).Value = dt.Rows(0).Item(5)

                    'Nese Firma e kontrollit Edb 55% tab 10 eshte 1, pra gjithmone Default do t'i vendose 1$
                    If My.Settings.Firma_EdbMK = 0 Then
                        DG.Item(6, DG.CurrentRow.Index).Value = 0 '_perqindja
                    Else
                        DG.Item(6, DG.CurrentRow.Index).Value = dt.Rows(0).Item(10) 'Tatimi_PerqinID
                    End If

                    DG.Item(7, DG.CurrentRow.Index).Value = dt.Rows(0).Item(7) 'Cmimi_BleShum
                    DG.Item(8, DG.CurrentRow.Index).Value = dt.Rows(0).Item(9) 'Sherbim: 1 ose 0
                    DG.Item(9, DG.CurrentRow.Index).Value = dt.Rows(0).Item(8) 'Art_MK: 1 ose 0
                    DG.Item(10, DG.CurrentRow.Index).Value = dt.Rows(0).Item(11) 'Njesia ID
                    DG.Item(13, DG.CurrentRow.Index).Value = dt.Rows(0).Item(5) 'Token
                    DG.Item(12, DG.CurrentRow.Index).Value = dt.Rows(0).Item(1) 'Ru_KodAF
                    DG.Item(14, DG.CurrentRow.Index).Value = 0
                    DG.Item(15, DG.CurrentRow.Index).Value = 0

                    ' In this branch the stock comes from the query whatever Prg_Zaliha_Kasa is
                    ' set to, unlike the weighted branch.
                    DG.Item(16, DG.CurrentRow.Index).Value = dt.Rows(0).Item(14)

                    Vrb_DG_Vendos(My.Settings.App_user_id, DG.CurrentRow.Index)

                    If My.Settings.Prg_Kasa_Art_Model = 1 Then
                        DG.Item(19, DG.CurrentRow.Index).Value = NotNull(dt.Rows(0).Item(12), "")
                    Else
                        DG.Item(19, DG.CurrentRow.Index).Value = ""
                    End If

                    If My.Settings.Prg_Kasa_GrupaArt = 1 Then
                        DG.Item(20, DG.CurrentRow.Index).Value = NotNull(dt.Rows(0).Item(13), "")
                    Else
                        DG.Item(20, DG.CurrentRow.Index).Value = ""
                    End If

                    DG.Item(21, DG.CurrentRow.Index).Value = dt.Rows(0).Item(15)

                    _Artikli_U_Gjet = 1
                End If
            Else
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson

                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                Exit Sub
            End If
        End If

    End Sub

End Class
