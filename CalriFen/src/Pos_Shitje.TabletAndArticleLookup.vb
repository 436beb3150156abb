' Fills the sale grid DG from a shared in-memory article table, looking articles up by
' weighed-goods barcode, by Art_ID, by internal number or by name. It also totals the grid and
' mirrors it to a database table that a client tablet display reads. The lookups read DT_Art rows
' by column position, and those positions match the column order of the Mbush_DT_art query. Each
' lookup writes fixed grid columns and sets _Artikli_U_Gjet to 1 when it fills the row and 0 when
' it rejects the entry. mbush_Gjithsejt recomputes the total from column 5; when the tablet
' setting is 1 it first rewrites the display table by truncating it and inserting one row per grid
' line.
Option Compare Text

Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports GemBox.Email
Imports System
Imports DunaComputers.Fiscal.Razvigorec
Imports System.Management
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ' *********************************************************************************************
    ' *****     VAR    *******
    ' *********************************************************************************************

    Public Sub _Mbush_art_Tablet_Display()
        ' The display table is emptied first so it holds only the current grid; a grid with no
        ' rows leaves the table as it was.
        If DG.Rows.Count > 0 Then
            Call _Delete_art_Tablet()

            For x As Integer = 0 To DG.Rows.Count - 1 Step 1
                ' Only rows whose column 1 is numeric are sent, which skips blank rows and rows
                ' cleared to "" after a failed lookup.
                If IsNumeric(DG.Item(1, x).Value) = True Then
                    ' Arguments in order are column 0 as the row number, 2 the name, 19 the model,
                    ' 3 the quantity, 4 the price and 5 the line total, plus the point of sale,
                    ' register number and user from the form. Each call opens and closes its own
                    ' connection.
                    Call _Incizo_art_Tablet(t_ProdMesto.Text, t_nrarkes.Value, DG.Item(0, x).Value, DG.Item(2, x).Value, DG.Item(19, x).Value, DG.Item(3, x).Value, DG.Item(4, x).Value, DG.Item(5, x).Value, t_arketari.Text)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Inserts one grid line with named parameters, so the values are bound rather than built into
    ''' the SQL text. A failure is shown in a message box and not rethrown, so the loop in
    ''' _Mbush_art_Tablet_Display goes on with the next row.
    ''' </summary>
    Public Sub _Incizo_art_Tablet(ByVal _ProdMesto As String, _arka As Integer, rbr As Integer, _emriArt As String, _modelart As String, _Kolicina As Double, _cmimi As Double, _shuma As Double, _user_ID As String)
        Dim _cn As MySqlConnection = Nothing
        Dim str As String
        Dim _cmd As MySqlCommand

        Try
            _cn = New MySqlConnection(My.Settings.DBConnStr)
            _cmd = New MySqlCommand

            str = "INSERT INTO mat_tablet_display " _
                  + "( Tablet_Prmesto, Tablet_Arka, Tablet_Rbr, Tablet_EmriArt, Tablet_Model, Tablet_Kolicina, Tablet_Shuma, Tablet_UserID, Tablet_Cmimi  ) " _
                  + " VALUES ( " _
                  + " @Tablet_Prmesto, @Tablet_Arka, @Tablet_Rbr, @Tablet_EmriArt, @Tablet_Model, @Tablet_Kolicina, @Tablet_Shuma, @Tablet_UserID, @Tablet_Cmimi " _
                  + " ) ;"
            _cn.Open()
            With _cmd
                .CommandText = str
                .Connection = _cn
                .Parameters.AddWithValue("@Tablet_Prmesto", _ProdMesto)
                .Parameters.AddWithValue("@Tablet_Arka", _arka)
                .Parameters.AddWithValue("@Tablet_Rbr", rbr)
                .Parameters.AddWithValue("@Tablet_EmriArt", _emriArt)
                .Parameters.AddWithValue("@Tablet_Model", _modelart)
                .Parameters.AddWithValue("@Tablet_Kolicina", _Kolicina)
                ' Parameters bind by name, so @Tablet_Cmimi can be added before @Tablet_Shuma even
                ' though the column list puts it last.
                .Parameters.AddWithValue("@Tablet_Cmimi", _cmimi)
                .Parameters.AddWithValue("@Tablet_Shuma", _shuma)
                .Parameters.AddWithValue("@Tablet_UserID", _user_ID)
                .ExecuteNonQuery()
            End With

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Closing in Finally releases the connection whether or not the insert failed; _cn
            ' starts as Nothing, so a failure in the constructor skips the close.
            If _cn IsNot Nothing Then _cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' TRUNCATE removes every row of mat_tablet_display. Errors go to a message box, and
    ''' _Mbush_art_Tablet_Display goes on to insert regardless.
    ''' </summary>
    Public Sub _Delete_art_Tablet()
        Dim _cn As MySqlConnection
        Dim str As String
        Dim _cmd As MySqlCommand

        Try
            _cn = New MySqlConnection(My.Settings.DBConnStr)
            _cmd = New MySqlCommand

            str = "TRUNCATE mat_tablet_display; "
            _cn.Open()
            With _cmd
                .CommandText = str
                .Connection = _cn
                .ExecuteNonQuery()
            End With
            _cn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ' *********************************************************************************************
    ' *****     DT_Art    *******
    ' *********************************************************************************************
    Public Function Mbush_DT_art() As DataTable
        ' On any error a message box is shown and Nothing is returned, so a caller has to handle a
        ' Nothing table.
        Dim tb As DataTable

        Try
            Dim cn As MySqlConnection = New MySqlConnection
            Dim sql As String
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            cn.ConnectionString = My.Settings.DBConnStr
            cn.Open()
            ' Callers read rows by position: 0 Art_ID, 1 Art_NrIntern, 2 name, 3 unit, 4 retail
            ' price, 5 retail price with VAT, 6 and 7 supplier price without and with VAT, 8
            ' Art_MK, 9 Art_Sherbim, 10 tax percent, 11 model, 12 group name, 13 a constant 0, and
            ' 14 Art_Cmim_Shites_Gar. The comma joins act as inner joins, so an article with no
            ' matching tax type or group is left out.
            sql = " SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Model, artgrup.ArtGrup_Emri, 0 , Art_Cmim_Shites_Gar   FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  AND artgrup.ArtGrup_ID = art.Art_Grup_ID  ;"
            da = New MySqlDataAdapter(sql, cn)
            dt.Clear()
            da.Fill(dt)
            cn.Close()
            tb = dt
        Catch ex As Exception
            MsgBox(ex.ToString)
            tb = Nothing
        End Try

        Return tb
    End Function

    ' *********************************************************************************************
    ' *** FUNKSIONI QE KERKON NESE JEMI DUKE MBUSHUR NE BARKOD.VEthen DUHET TE KAPEM 2 SHKRONJA ***
    ' *********************************************************************************************
    Private Sub ArtID_Kerko_Barkod(ByVal artikulli_id As String)

        ' KERKIMI NE DBF   1OE  *M*
        kerko_barcode_1OE_DT_ART(artikulli_id)

    End Sub

    ''' <summary>
    ''' Fills the current grid row from DT_Art. Input with one of six weighed-goods prefixes and at
    ''' least 12 characters is parsed as a barcode; any other input is matched as an Art_ID.
    ''' </summary>
    Public Sub kerko_barcode_1OE_DT_ART(ByVal artikulli_id As String)
        Dim _1OE As String
        Dim appx As String = ""
        Dim appx1, appx4 As String

        ' Input shorter than two characters gives a shorter prefix, which matches no barcode prefix.
        _1OE = artikulli_id.Substring(0, Math.Min(2, artikulli_id.Length))
        appx1 = ""
        appx4 = ""

        ' Weighed-goods barcodes are read by position. Characters 2-6 are the internal number,
        ' padded to 6 digits. Characters 7-8 are the whole part of the quantity and 9-11 its three
        ' decimals. For "2712345012500" this gives number "012345" and quantity 1.250. The code
        ' needs at least 12 characters; a shorter one is looked up as an Art_ID.
        If (_1OE = "02" Or _1OE = "27" Or _1OE = "01" Or _1OE = "20" Or _1OE = "25" Or _1OE = "26") AndAlso artikulli_id.Length >= 12 Then
            ' Loje qe zakonisht vendoset para barkodit
            appx = artikulli_id.Substring(2, 5)
            appx = appx.PadLeft(6, "0")
            ' Gramazha
            appx1 = artikulli_id.Substring(7, 2)  '--> Pjesa para "." ne gramazh
            'Decimalet e Sasise
            appx4 = artikulli_id.Substring(9, 3)  '--> Vlera per te vendosur ne pjesen pas "." ne Gramazh

            ' FirstOrDefault takes the first row when several articles share an internal number,
            ' and Nothing when none matches.
            Dim dr As DataRow = DT_Art.Select("Art_NrIntern='" & appx & "'").FirstOrDefault()
            If dr IsNot Nothing Then

                DG.Item(1, DG.CurrentRow.Index).Value = dr.Item(0)
                DG.Item(2, DG.CurrentRow.Index).Value = dr.Item(2)
                ' The quantity text is two whole digits, a dot and three decimals: "01" and "250"
                ' give "01.250", which Val reads as 1.25.
                DG.Item(3, DG.CurrentRow.Index).Value = Val(appx1 & "." & appx4)
                DG.Item(4, DG.CurrentRow.Index).Value = dr.Item(5)
                ' The line total is quantity times the price with VAT from position 5; 1.25 at a
                ' price of 80 gives 100.
                DG.Item(5, DG.CurrentRow.Index).Value = Val(appx1 & "." & appx4) * dr.Item(5)

                ' Column 6 gets the tax percent only when Firma_EdbMK is nonzero, otherwise 0.
                If CDbl(My.Settings.Firma_EdbMK) = 0 Then
                    DG.Item(6, DG.CurrentRow.Index).Value = 0
                Else
                    DG.Item(6, DG.CurrentRow.Index).Value = dr.Item(10)
                End If

                ' The remaining columns copy 7 supplier price with VAT, 8 Art_Sherbim, 9 Art_MK,
                ' 10 unit, 11 retail price, 12 internal number and 13 price with VAT. In this
                ' branch, 14 to 16 start at 0.
                DG.Item(7, DG.CurrentRow.Index).Value = dr.Item(7)
                DG.Item(8, DG.CurrentRow.Index).Value = dr.Item(9)
                DG.Item(9, DG.CurrentRow.Index).Value = dr.Item(8)
                DG.Item(10, DG.CurrentRow.Index).Value = dr.Item(3)
                DG.Item(11, DG.CurrentRow.Index).Value = dr.Item(4)
                DG.Item(12, DG.CurrentRow.Index).Value = dr.Item(1)
                DG.Item(13, DG.CurrentRow.Index).Value = dr.Item(5)
                DG.Item(14, DG.CurrentRow.Index).Value = 0
                DG.Item(15, DG.CurrentRow.Index).Value = 0
                DG.Item(16, DG.CurrentRow.Index).Value = 0
                ' Model and group name are shown only when their settings are 1, each passed
                ' through NotNull with an empty default; otherwise the cell gets "".
                If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                    DG.Item(19, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(11), "")
                Else
                    DG.Item(19, DG.CurrentRow.Index).Value = ""
                End If
                If CDbl(My.Settings.Prg_Kasa_GrupaArt) = 1 Then
                    DG.Item(20, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(12), "")
                Else
                    DG.Item(20, DG.CurrentRow.Index).Value = ""
                End If
                DG.Item(21, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(14), 0)
                '
                ' After row point .... 
                _Artikli_U_Gjet = 1
            Else
                ' With no article for that internal number, the row is cleared and painted
                ' crimson, and focus goes to its column 1 so the entry can be typed again.
                DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                DG.Item(1, DG.CurrentRow.Index).Value = ""
                DG.Item(2, DG.CurrentRow.Index).Value = ""
                DG.Item(3, DG.CurrentRow.Index).Value = 0
                DG.Item(4, DG.CurrentRow.Index).Value = 0
                DG.Item(5, DG.CurrentRow.Index).Value = 0
                DG.Item(19, DG.CurrentRow.Index).Value = ""
                DG.Item(12, DG.CurrentRow.Index).Value = ""
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                _Artikli_U_Gjet = 0
            End If
        Else
            ' Any other input is matched exactly against Art_ID as text.
            Dim dr As DataRow = DT_Art.Select("Art_ID='" & artikulli_id & "'").FirstOrDefault()
            If dr IsNot Nothing Then

                ' A price with VAT of 0 or less rejects the article: column 1 is cleared and the
                ' row turns crimson. The Up key sent to the active window is handled later by the
                ' message loop, so the following lines still act on the original row.
                If dr.Item(5) <= 0 Then
                    DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                    My.Computer.Keyboard.SendKeys("{UP}")
                    DG.Item(1, DG.CurrentRow.Index).Value = ""
                    DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                    _Artikli_U_Gjet = 0
                Else
                    DG.Item(1, DG.CurrentRow.Index).Value = dr.Item(0)
                    DG.Item(2, DG.CurrentRow.Index).Value = dr.Item(2)
                    ' A lookup by ID starts the quantity at 1, so the line total in column 5
                    ' equals the unit price.
                    DG.Item(3, DG.CurrentRow.Index).Value = 1
                    DG.Item(4, DG.CurrentRow.Index).Value = dr.Item(5)
                    DG.Item(5, DG.CurrentRow.Index).Value = dr.Item(5)
                    '
                    If CDbl(My.Settings.Firma_EdbMK) = 0 Then
                        DG.Item(6, DG.CurrentRow.Index).Value = 0
                    Else
                        DG.Item(6, DG.CurrentRow.Index).Value = dr.Item(10)
                    End If
                    '
                    DG.Item(7, DG.CurrentRow.Index).Value = dr.Item(7)
                    DG.Item(8, DG.CurrentRow.Index).Value = dr.Item(9)
                    DG.Item(9, DG.CurrentRow.Index).Value = dr.Item(8)
                    DG.Item(10, DG.CurrentRow.Index).Value = dr.Item(3)
                    DG.Item(11, DG.CurrentRow.Index).Value = dr.Item(4)
                    DG.Item(12, DG.CurrentRow.Index).Value = dr.Item(1)
                    DG.Item(13, DG.CurrentRow.Index).Value = dr.Item(5)
                    DG.Item(14, DG.CurrentRow.Index).Value = 0
                    DG.Item(15, DG.CurrentRow.Index).Value = 0
                    ' In this branch, column 16 takes position 14, Art_Cmim_Shites_Gar, the same
                    ' value that column 21 gets.
                    DG.Item(16, DG.CurrentRow.Index).Value = dr.Item(14)
                    If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                        DG.Item(19, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(11), "")
                    Else
                        DG.Item(19, DG.CurrentRow.Index).Value = ""
                    End If
                    If CDbl(My.Settings.Prg_Kasa_GrupaArt) = 1 Then
                        DG.Item(20, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(12), "")
                    Else
                        DG.Item(20, DG.CurrentRow.Index).Value = ""
                    End If
                    DG.Item(21, DG.CurrentRow.Index).Value = dr.Item(14)
                    ' After row point .... 
                    _Artikli_U_Gjet = 1
                    ' A successful lookup also resets the row to white, undoing the crimson left
                    ' by an earlier failed entry on the same row.
                    DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.White
                End If
            Else
                DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                DG.Item(1, DG.CurrentRow.Index).Value = ""
                DG.Item(2, DG.CurrentRow.Index).Value = ""
                DG.Item(3, DG.CurrentRow.Index).Value = 0
                DG.Item(4, DG.CurrentRow.Index).Value = 0
                DG.Item(5, DG.CurrentRow.Index).Value = 0
                DG.Item(19, DG.CurrentRow.Index).Value = ""
                DG.Item(12, DG.CurrentRow.Index).Value = ""
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                _Artikli_U_Gjet = 0
            End If 'kerkimio normal.. ben kontroll per barkod DBF
        End If
    End Sub
    ' *************************************************
    ' *********************************************************************************************
    ' *********************************************************************************************
    ' *********************************************************************************************
    ' *** FUNKSIONI QE KERKON NESE JEMI DUKE MBUSHUR NE KOD TE POS_TE FIRMES VENDUESE            ***
    ' *********************************************************************************************
    Private Sub ArtID_Kerko_NrIntern(ByVal artikulli_id As String, ByVal row As Integer)
        ' Looks the typed value up as an internal number and fills the row passed in. The barcode
        ' and ID paths fill the current row instead.
        Dim dr As DataRow = DT_Art.Select("Art_NrIntern='" & artikulli_id & "'").FirstOrDefault()

        If dr Is Nothing Then
            ' Making this row's column 1 the current cell first makes DG.CurrentRow this row, so
            ' the clearing below lands on it.
            DG.CurrentCell = DG.Item(1, row)
            DG.Item(1, DG.CurrentRow.Index).Value = ""
            DG.Item(2, DG.CurrentRow.Index).Value = ""
            DG.Item(3, DG.CurrentRow.Index).Value = 0
            DG.Item(4, DG.CurrentRow.Index).Value = 0
            DG.Item(5, DG.CurrentRow.Index).Value = 0
            DG.Item(19, DG.CurrentRow.Index).Value = ""
            DG.Item(12, DG.CurrentRow.Index).Value = ""
            DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
            _Artikli_U_Gjet = 0
        Else
            ' For a zero or negative price, a message is shown in the language from _gjuha(),
            ' Macedonian for "mk" and for any unlisted language. Focus then moves to the grid's
            ' new-row line, and the target row is left as it was.
            If dr.Item(5) <= 0 Then
                If _gjuha() = "mk" Then
                    MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0 .", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 ose më i vogël se 0. ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Ayrıntıları kontrol et, Fiyatın 0'dan veya 0'dan . ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 или помало од 0 . ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                _Artikli_U_Gjet = 0
            Else
                DG.Item(1, row).Value = dr.Item(0)
                DG.Item(2, row).Value = dr.Item(2)
                ' The quantity starts at 1, and column 5 gets the unit price with VAT.
                DG.Item(3, row).Value = 1
                DG.Item(4, row).Value = dr.Item(5)
                DG.Item(5, row).Value = dr.Item(5)
                '
                If CDbl(My.Settings.Firma_EdbMK) = 0 Then
                    DG.Item(6, row).Value = 0
                Else
                    DG.Item(6, row).Value = dr.Item(10)
                End If
                '
                DG.Item(7, row).Value = dr.Item(7)
                DG.Item(8, row).Value = dr.Item(9)
                DG.Item(9, row).Value = dr.Item(8)
                DG.Item(10, row).Value = dr.Item(3)
                DG.Item(11, row).Value = dr.Item(4)
                DG.Item(12, row).Value = dr.Item(1)
                DG.Item(13, row).Value = dr.Item(5)
                DG.Item(14, row).Value = 0
                DG.Item(15, row).Value = 0
                ' Column 16 takes position 13, which the article query fills with the constant 0.
                DG.Item(16, row).Value = dr.Item(13)

                ' The price cell in column 4 is editable only when Prg_Prom_Cena is "DA", compared
                ' without regard to case here.
                If My.Settings.Prg_Prom_Cena = "DA" Then
                    DG.Rows(row).Cells(4).ReadOnly = False
                Else
                    DG.Rows(row).Cells(4).ReadOnly = True
                End If

                If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                    DG.Item(19, row).Value = Funkcionet_Perbashketa.NotNull(dr.Item(11), "")
                Else
                    DG.Item(19, row).Value = ""
                End If
                If CDbl(My.Settings.Prg_Kasa_GrupaArt) = 1 Then
                    DG.Item(20, row).Value = Funkcionet_Perbashketa.NotNull(dr.Item(12), "")
                Else
                    DG.Item(20, row).Value = ""
                End If
                DG.Item(21, row).Value = dr.Item(14)
                ' The white background clears any crimson left from a failed lookup on this row.
                DG.Rows(row).DefaultCellStyle.BackColor = Color.White
                '
                ' After row point .... 
                _Artikli_U_Gjet = 1
            End If
        End If
    End Sub
    ' *********************************************************************************************
    ' *********************************************************************************************
    ' *** KERKIM ME NAME ***
    Public Sub Art_Kerko_Emer(ByVal artikulli_emri As String)
        ' Searches articles by name in SQL, and the number of matches decides the path. Exactly
        ' one match fills column 1 directly; none or several open the browse form.
        Dim cn As MySqlConnection = New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        cn.ConnectionString = My.Settings.DBConnStr
        ' The name sits between two copies of the model, so "%abc%" matches text in the model, the
        ' name or across their join. MySQL's CONCAT gives NULL when any part is NULL, so an
        ' article with a null model never matches.
        Dim sql As String = "SELECT * FROM ( SELECT CONCAT(art.Art_Model,Art_Emri,art.Art_Model) as Emri, art.Art_NrIntern FROM art ) as T1 WHERE T1.Emri LIKE @par;" '--> Kerkimi me percaktuesin "@par"
        ' Open sits outside the Try, so a failed open goes straight to the caller. Once the
        ' connection is open, Finally closes it even if Fill throws, and that exception is not
        ' caught here.
        cn.Open()
        Try
        dt.Clear()
        da = New MySqlDataAdapter(sql, cn)
        ' The search text is bound as a parameter with % on both sides, so it is a substring match
        ' and any quotes in it are taken as plain text.
        da.SelectCommand.Parameters.AddWithValue("@par", "%" & artikulli_emri & "%")
        da.Fill(dt)

        Finally
        cn.Close()
        End Try

        If dt.Rows.Count = 0 Then
            ' With no match, the browse form gets the full DT_Art and the typed text. After the
            ' form closes, column 1 receives whatever AABrowse then holds.
            Dim frmBrowse As New Mat_VlezniFakturi_Art_Browse
            frmBrowse.Par_DT = DT_Art
            frmBrowse.T_Art = artikulli_emri
            frmBrowse.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse  '--> Artikulli_ID, e cila u zgjodh edhe kalon ne rreshtin perkates te Gridit
        Else
            If dt.Rows.Count = 1 Then
                ' Column 1 receives Art_NrIntern, the second selected column. AABrowse is set to
                ' the same value, so it holds the chosen article on this path as it does after the
                ' dialog paths.
                DG.Item(1, DG.CurrentRow.Index).Value = dt.Rows(0).Item(1)
                AABrowse = dt.Rows(0).Item(1)
            Else
                Dim frmBrowse As New Mat_VlezniFakturi_Art_Browse
                frmBrowse.T_Art = artikulli_emri
                frmBrowse.Par_DT = DT_Art
                frmBrowse.ShowDialog()
                DG.Item(1, DG.CurrentRow.Index).Value = AABrowse  '--> Artikulli_ID, e cila u zgjodh edhe kalon ne rreshtin perkates te Gridit
            End If
        End If
    End Sub
    ' *********************************************************************************************
    ' *********************************************************************************************
    Public Sub mbush_Gjithsejt()
        ' The tablet display is rebuilt every time the total is recomputed, but only when
        ' Prg_Client_Tablet_Display is 1.
        If CDbl(My.Settings.Prg_Client_Tablet_Display) = 1 Then
            _Mbush_art_Tablet_Display()
        End If
        ' With no rows, the total box keeps its previous value rather than being set to 0.
        If DG.Rows.Count > 0 Then
            Dim i As Integer
            Dim sumPerFatur As Double = 0
            ' Column 5 of every row is added up. The total box is rewritten on each pass through
            ' NUmDec2 with the Firma_RumbDec setting, so after the loop it shows the whole sum.
            For i = 0 To DG.Rows.Count - 1 Step 1
                sumPerFatur = sumPerFatur + DG.Item(5, i).Value
                t_gjithsejt.Value = NUmDec2(sumPerFatur, My.Settings.Firma_RumbDec)
            Next
        End If
    End Sub
    '
    Private Sub btn_F9_Click(sender As System.Object, e As System.EventArgs) Handles btn_F9.Click
        ' Butoni ne floppy  
        _Buttoni_F9()
    End Sub

End Class
