' Handles the article catalogue form's toolbar commands, grid edits and filter combos, and sends
' the listed articles to a fiscal device over a serial port. Toolbar clicks go to insert dialogs,
' the edit, delete and print helpers, or the fiscal transfer. After an insert, and when a filter
' changes, the list is refilled by a mbush_Fillim variant chosen from My.Settings.Prg_llojProgrami
' ("KON"/"KONX", "BUTIK" or any other value). The fiscal transfer reads rows straight from grid
' DG, so the grid must already hold the full list. Each database helper opens its own connection
' from My.Settings.DBConnStr and shows any exception in a message box instead of rethrowing it.
' Option Compare Text makes every string = and Select Case test here ignore case, so a setting of
' "butik" still matches "BUTIK".
Option Compare Text

Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting

Partial Public Class Mat_Kat_art
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drops art_kat_printi and recreates it empty, so every call discards the rows written before.
    ''' Both statements travel in one command text and run in order. art_kat_print_rbr
    ''' auto-increments as the key; text columns default to empty strings and numeric ones to 0.
    ''' </summary>
    Public Sub Krijo_Tabela_art_kat_Print()
        Dim Str_Krijo_Tbl_NUM As String 'string per krijim te tabeles
        Str_Krijo_Tbl_NUM = "DROP TABLE IF EXISTS `art_kat_printi`;" & _
                                "CREATE TABLE `art_kat_printi`(`art_kat_print_rbr` int(11) NOT NULL AUTO_INCREMENT," & _
                                "`art_kat_print_art_id` varchar(30) DEFAULT ''," & _
                                "`art_kat_print_art_nrintern` varchar(100) DEFAULT ''," & _
                                "`art_kat_print_art_emri` varchar(200) DEFAULT ''," & _
                                "`art_kat_print_art_model` varchar(200) DEFAULT ''," & _
                                "`art_kat_print_art_ddv` double DEFAULT '0'," & _
                                "`art_kat_print_art_grupa` varchar(100) DEFAULT ''," & _
                                "`art_kat_print_art_edmera` varchar(100) DEFAULT ''," & _
                                "`art_kat_print_art_Procena` double DEFAULT '0'," & _
                                "`art_kat_print_art_ProcenaDDV` double DEFAULT '0'," & _
                                "`art_kat_print_art_Nabcena` double DEFAULT '0'," & _
                                "`art_kat_print_art_NabCenaDDV` double DEFAULT '0'," & _
                                "`art_kat_print_art_PlanCena` double DEFAULT '0'," & _
                                "`art_kat_print_art_MK` int(11) DEFAULT '0'," & _
                                "`art_kat_print_art_Usluga` int(11) DEFAULT '0'," & _
                                "PRIMARY KEY (`art_kat_print_rbr`)" & _
                    ") ENGINE=InnoDB DEFAULT CHARSET=utf8;"

        Dim cmd_Krijo_NUM_Tbl As New MySql.Data.MySqlClient.MySqlCommand
        Dim NUM_Conn As MySql.Data.MySqlClient.MySqlConnection
        Try
            NUM_Conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            NUM_Conn.Open()

            With cmd_Krijo_NUM_Tbl
                .CommandText = Str_Krijo_Tbl_NUM
                .Connection = NUM_Conn
                .ExecuteNonQuery()
            End With

            NUM_Conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Runs after both success and failure; on success the connection was already closed,
            ' and disposing it again is harmless.
            If NUM_Conn IsNot Nothing Then NUM_Conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the tool's Key text, ignoring case because of Option Compare Text; a key not
    ''' listed does nothing.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles UltraToolbarsManager1.ToolClick
        Select Case e.Tool.Key
            Case "Нов Упис"
                ' BUTIK mode opens the boutique insert dialog and every other mode opens the
                ' general one; both are given Lloj_Forme "Insert" and shown modally, so the code
                ' below waits until the dialog closes.
                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                    Dim fm As New Jalvelix.Mat_Kat_Art_NewPar_Butik
                    fm.Lloj_Forme = "Insert"
                    fm.ShowDialog()
                Else
                    Dim fm As New Jalvelix.Mat_Kat_Art_NewPar
                    fm.Lloj_Forme = "Insert"
                    fm.ShowDialog()
                End If

                ' Refills the list once the dialog returns so a new article shows at once:
                ' KON/KONX reload with only the group filter, BUTIK reloads everything, and other
                ' modes apply the group, price and producer combos.
                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    mbush_Fillim_Kon_Komplet(cmb_Grupa.Value)
                ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                    mbush_Fillim_Butik_Komplet()
                Else
                    mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
                End If

            Case "Измени"
                _Izmeni()
            Case "Бриши"
                _Brisi()
            Case "Штампај"
                _print()
            Case "Излези"
                Me.Close()
            Case "Bar Code"
                Dim fm As New Jalvelix.Mat_Kat_Art_Barcode
                fm.ShowDialog()
            ' The transfer goes through sendtoFiscal, which first checks that no group filter is
            ' set.
            Case "-> Fiscal"
                sendtoFiscal()
            Case "Вага"
                Dim fm As New Jalvelix.Mat_Kat_Vaga
                fm.ShowDialog()
        End Select
    End Sub

    ''' <summary>
    ''' Acts as a guard, because Dateks_ks_Art_To_Fiscal sends whatever rows DG currently shows. The
    ''' transfer runs only when no article group is chosen; otherwise a warning is shown in the
    ''' language that _gjuha() returns.
    ''' </summary>
    Public Sub sendtoFiscal()
        ' Value is an Object here, so the test is late bound, and in that comparison a Nothing
        ' group compares equal to "". An empty combo therefore passes the first test.
        If cmb_Grupa.Value = "" Or (cmb_Grupa.Value = Nothing And cmb_cena.Value = 0) Then

            ' Only Fiskalna_tip 7 has a transfer routine here; any other setting returns with
            ' neither a transfer nor a warning.
            If My.Settings.Fiskalna_tip = 7 Then
                Dateks_ks_Art_To_Fiscal()
            End If
            Return

        End If

        ' Any language code other than "mk", "sq" or "tr" falls back to the Macedonian text.
        If _gjuha() = "mk" Then
            MsgBox("Нетреба да има одбрано Група на артикал или билокоја опција, треба сите артикли да бидат на листа. " & vbCrLf & vbCrLf & _
                   "Треба да биде избрана опцијата за Цени на Мало. " & vbCrLf & vbCrLf, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
        ElseIf _gjuha() = "sq" Then
            MsgBox("Nuk është e nevojshme të zgjidhni një grup të artikujve ose ndonjë opsion, duhet të gjitha artikujt të jenë në listë." & vbCrLf & vbCrLf & _
                   "Duhet të zgjidhet opsioni për Çmime me Pakic." & vbCrLf & vbCrLf, MsgBoxStyle.Critical, "KUJDES !!!")
        ElseIf _gjuha() = "tr" Then
            MsgBox("Öğe Grubu veya herhangi bir seçenek seçilmemeli, tüm öğeler listelenmelidir.." & vbCrLf & vbCrLf & _
                   "Perakende Fiyatlar seçeneği seçilmelidir." & vbCrLf & vbCrLf, MsgBoxStyle.Critical, "DIKKAT !!!")
        Else
            MsgBox("Нетреба да има одбрано Група на артикал или билокоја опција, треба сите артикли да бидат на листа. " & vbCrLf & vbCrLf & _
                   "Треба да биде избрана опцијата за Цени на Мало. " & vbCrLf & vbCrLf, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
        End If
        Return

    End Sub

    ''' <summary>
    ''' Sends each numeric-coded DG row to the fiscal device in three passes over the grid. The
    ''' first pass writes the full article with its tax text, price and name, the second writes the
    ''' price again by code, and the third writes the name by code. Column 1 supplies the code,
    ''' column 2 the name, column 4 the value given to Fiskall_DATEKS_FP700_KS_KtheTVSH, and column
    ''' 8 the price. Rows whose column 1 is not numeric, such as blank rows, are skipped in all
    ''' three passes.
    ''' </summary>
    Public Sub Dateks_ks_Art_To_Fiscal()
        Dim artVeprime As Accent.Ecr.Ecr = Nothing
        Dim frmvp As frm_progress = Nothing
        Try
            Dim Novi_Manualno As String = ""
            Dim Nr_Prasim As String = ""
            Dim IMagazin As Double = 0.0
            Dim Vlerat_NDI As Double = 10000.0
            Dim Emri_Prasim As String = ""

            ' The port name is "COM" followed by the configured number, so a setting of 3 opens
            ' "COM3" at the configured speed. The three opening commands are sent before any
            ' article.
            artVeprime = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
            artVeprime.OpenPort()
            artVeprime.WriteCommand(&H6BS, "DA")
            artVeprime.WriteCommand(&H21S, "Проверка Комуникација (CU)")
            artVeprime.WriteCommand(&H23S, "SENDING ART")

            frmvp = New frm_progress
            frmvp.Show()
            ' The progress maximum is the total row count, skipped rows included, and each pass
            ' starts the bar again from the low end.
            frmvp.progress(0, DG.Rows.Count)

            For i As Integer = 0 To DG.Rows.Count - 1

                If IsNumeric(DG.Item(1, i).Value) Then

                    ' Computed per row so that its text can prefix the padded code in the "p"
                    ' command below.
                    Novi_Manualno = Fiskall_DATEKS_FP700_KS_KtheTVSH(DG.Item(4, i).Value) 'Dita Konvertimi na Targat

                    Nr_Prasim = DG.Item(1, i).Value
                    ' PadLeft only widens the code: 123 becomes "000000123", while a code of ten
                    ' or more digits is sent unchanged.
                    Nr_Prasim = Nr_Prasim.PadLeft(9, "0")
                    Emri_Prasim = DG.Item(2, i).Value
                    ' Price is taken from column 8 and sent with two decimals, a dot separator and
                    ' no group separators, so 1234.5 becomes "1234.50" under any culture.
                    IMagazin = DG.Item(8, i).Value

                    ' A 40-character name keeps its first 31 characters; names of 31 or fewer pass
                    ' unchanged.
                    If Emri_Prasim.Length > 31 Then
                        Emri_Prasim = Emri_Prasim.Substring(0, 31)
                    End If

                    'Add Articulli
                    'pad Na Mbushet me 0 deri ne 9 karaktere
                    artVeprime.WriteCommand(&H6BS, "p" & Novi_Manualno & Nr_Prasim & ",1," & IMagazin.ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & ",10000," & Emri_Prasim & vbTab & Emri_Prasim & vbTab & Emri_Prasim)
                    frmvp.progress(i, DG.Rows.Count)
                End If

            Next

            ' Second pass: repeats the row filter, padding and truncation so that the same codes
            ' are addressed as in the first pass.
            For i As Integer = 0 To DG.Rows.Count - 1

                If IsNumeric(DG.Item(1, i).Value) Then

                    Nr_Prasim = DG.Item(1, i).Value
                    Nr_Prasim = Nr_Prasim.PadLeft(9, "0")
                    Emri_Prasim = DG.Item(2, i).Value
                    IMagazin = DG.Item(8, i).Value

                    If Emri_Prasim.Length > 31 Then
                        Emri_Prasim = Emri_Prasim.Substring(0, 31)
                    End If

                    'Edito Qmimin sipas Articulit
                    'pad Na Mbushet me 0 deri ne 9 karaktere
                    artVeprime.WriteCommand(&H6BS, "C" & Nr_Prasim & "," & IMagazin.ToString("F2", System.Globalization.CultureInfo.InvariantCulture))
                    frmvp.progress(i, DG.Rows.Count)
                End If

            Next

            ' Third pass: same row selection as above, this time sending only code and name.
            For i As Integer = 0 To DG.Rows.Count - 1

                If IsNumeric(DG.Item(1, i).Value) Then

                    Nr_Prasim = DG.Item(1, i).Value
                    Nr_Prasim = Nr_Prasim.PadLeft(9, "0")
                    Emri_Prasim = DG.Item(2, i).Value
                    IMagazin = DG.Item(8, i).Value

                    If Emri_Prasim.Length > 31 Then
                        Emri_Prasim = Emri_Prasim.Substring(0, 31)
                    End If

                    'Edito Emrin ne Fiskal sipas Articulit
                    'pad Na Mbushet me 0 deri ne 9 karaktere
                    artVeprime.WriteCommand(&H6BS, "Z" & Nr_Prasim & "," & Emri_Prasim)
                    frmvp.progress(i, DG.Rows.Count)
                End If

            Next

            ' The progress window closes before the closing commands, while the port is still
            ' open.
            frmvp.Close()

            artVeprime.WriteCommand(&H21S, "Проверка Комуникација (CU)")
            artVeprime.WriteCommand(&H23S, "SENDING FINISH")

            artVeprime.ClosePort()
        Catch ex As Exception
            ' On any error, the progress window and the port are closed as far as possible. A
            ' failure while closing the port is swallowed so that the message box shows the
            ' original exception. Articles written before the error have already been sent.
            If frmvp IsNot Nothing AndAlso Not frmvp.IsDisposed Then frmvp.Close()
            Try
                If artVeprime IsNot Nothing Then artVeprime.ClosePort()
            Catch
            End Try
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub DG_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG.DoubleClick
        _Izmeni()
    End Sub

    ''' <summary>
    ''' Returns True when the code appears at least once in mat_stavki_in.Mat_ST_IN_Sifra and False
    ''' when it does not. A Nothing code is sent as "". If the query throws, the message box appears
    ''' and the function returns False, because its result was never assigned.
    ''' </summary>
    Public Function kontrollo_art_perdoret(ByVal art_IDja As String) As Boolean

        Dim sql_komand_art_perdoret As String = "SELECT mat_stavki_in.Mat_ST_IN_Sifra FROM  mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_Sifra = @art_IDja"

        Dim dt_art_perdoret As New DataTable

        Try
            Using Connection_art_perdoret As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Connection_art_perdoret.Open()

            dt_art_perdoret.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(sql_komand_art_perdoret, Connection_art_perdoret)
            da2.SelectCommand.Parameters.AddWithValue("@art_IDja", If(art_IDja, ""))
            da2.Fill(dt_art_perdoret)

            Connection_art_perdoret.Close()
            End Using

            ' Only whether any row exists matters; an article used in many input lines still gives
            ' True.
            If dt_art_perdoret.Rows.Count = 0 Then
                kontrollo_art_perdoret = False
            Else
                kontrollo_art_perdoret = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Returns True when the code occurs in mat_stavki_out.Mat_Stavki_Out_Sifra or in
    ''' mat_normativ.normativ_nrintern. The union's column takes the first SELECT's name, so the
    ''' outer filter on a.Mat_Stavki_Out_Sifra tests values from both tables, and the outer GROUP BY
    ''' leaves at most one row. An error gives a message box and False.
    ''' </summary>
    Public Function kontrollo_art_perdoret_Out(ByVal art_IDja As String) As Boolean

        Dim sql_komand_art_perdoret_OUT As String = "SELECT Mat_Stavki_Out_Sifra FROM ( SELECT Mat_Stavki_Out_Sifra FROM mat_stavki_out GROUP BY Mat_Stavki_Out_Sifra " & _
                                                    "UNION ALL SELECT mat_normativ.normativ_nrintern FROM  mat_normativ GROUP BY normativ_nrintern ) as a " & _
                                                    "where a.Mat_Stavki_Out_Sifra = @art_IDja GROUP BY a.Mat_Stavki_Out_Sifra;"

        Dim dt_art_OUT_perdoret As New DataTable

        Try
            Using Connection_art_OUT_perdoret As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Connection_art_OUT_perdoret.Open()

            dt_art_OUT_perdoret.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(sql_komand_art_perdoret_OUT, Connection_art_OUT_perdoret)
            da2.SelectCommand.Parameters.AddWithValue("@art_IDja", If(art_IDja, ""))
            da2.Fill(dt_art_OUT_perdoret)

            Connection_art_OUT_perdoret.Close()
            End Using

            If dt_art_OUT_perdoret.Rows.Count = 0 Then
                kontrollo_art_perdoret_Out = False
            Else
                kontrollo_art_perdoret_Out = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Deletes every art row whose Art_NrIntern equals the code, sending a Nothing code as "". No
    ''' match deletes nothing and raises no message. Errors are shown and not rethrown, so the
    ''' caller cannot tell a failed delete from a successful one.
    ''' </summary>
    Public Sub delete_art_ID(ByVal art_Idja As String)
        Try
            Using Mat_Kat_Art_DeleteConn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            Dim str_Mat_Kat_Art_Delete As String


            str_Mat_Kat_Art_Delete = "DELETE FROM art WHERE Art_NrIntern=@art_Idja"

            Dim cmd_Mat_Kat_Art_Delete As New MySql.Data.MySqlClient.MySqlCommand


            'komanda per ekzekutim per fshirje
            Mat_Kat_Art_DeleteConn.Open()

            With cmd_Mat_Kat_Art_Delete
                .CommandText = str_Mat_Kat_Art_Delete
                .Connection = Mat_Kat_Art_DeleteConn
                .Parameters.AddWithValue("@art_Idja", If(art_Idja, ""))
                .ExecuteNonQuery()
            End With

            Mat_Kat_Art_DeleteConn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Only edits in column 0 act; other columns fall through. An exception here is shown in a
    ''' message box.
    ''' </summary>
    Private Sub DG2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG2.CellEndEdit

        Dim cur_col_i As Integer
        Dim ID_Real As String
        Try
            cur_col_i = DG2.CurrentCell.ColumnIndex
            Select Case cur_col_i
                Case 0
                    ' A cell for which NotNull returns "", or that holds a single space, counts as
                    ' blank and reloads the full KON list for the current group instead of a
                    ' single article.
                    If NotNull(DG2.Item(0, DG2.CurrentRow.Index).Value, "") = "" Or DG2.Item(0, DG2.CurrentRow.Index).Value = " " Then
                        mbush_Fillim_Kon_Komplet(cmb_Grupa.Value)
                    Else
                        ID_Real = DG2.Item(0, DG2.CurrentRow.Index).Value
                        ' Left-pads the typed code to five characters before the lookup, so "42"
                        ' becomes "00042"; entries of five or more characters pass unchanged.
                        ID_Real = ID_Real.PadLeft(5, "0")
                        mbush_Fillim_Kon(ID_Real)
                    End If
                Case Else
            End Select

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub DG2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG2.DoubleClick
        _Izmeni()
    End Sub

    Private Sub DG3_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG3.CellEndEdit

        Dim cur_col_i As Integer
        Dim ID_Real As String
        Try
            cur_col_i = DG3.CurrentCell.ColumnIndex
            Select Case cur_col_i
                Case 0
                    ' Same blank rule as DG2, but a blank cell reloads the full BUTIK list, which
                    ' takes no group filter.
                    If NotNull(DG3.Item(0, DG3.CurrentRow.Index).Value, "") = "" Or DG3.Item(0, DG3.CurrentRow.Index).Value = " " Then
                        mbush_Fillim_Butik_Komplet()
                    Else
                        ID_Real = DG3.Item(0, DG3.CurrentRow.Index).Value
                        ' Padded to five characters as in DG2, so "7" is looked up as "00007".
                        ID_Real = ID_Real.PadLeft(5, "0")
                        mbush_Fillim_Butik(ID_Real)
                    End If
                Case Else
            End Select

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub DG3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG3.DoubleClick
        _Izmeni()
    End Sub

    ''' <summary>
    ''' Loads every artgrup row into table "TABELA" of a fresh DataSet and binds it to cmb_Grupa,
    ''' with ArtGrup_ID as the value and ArtGrup_Emri as the displayed text. Calling it again
    ''' rebuilds the DataSet and attaches a new IComboFilter on ArtGrup_Emri.
    ''' </summary>
    Public Sub mbush_cmb_grupa()
        Dim sql_komand_grupa As String = "SELECT artgrup.ArtGrup_ID,  artgrup.ArtGrup_Emri FROM artgrup"
        Dim shDataSet_FURNITOR As New DataSet
        Try
            Using Connection_RUN_NUM As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Connection_RUN_NUM.Open()
            Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand
            shDataSet_FURNITOR.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(sql_komand_grupa, Connection_RUN_NUM)
            da2.Fill(shDataSet_FURNITOR, "TABELA")

            Connection_RUN_NUM.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try
        ' Binding is skipped when the query failed, so the combo is then left unbound.
        cmb_Grupa.DataSource = shDataSet_FURNITOR
        cmb_Grupa.DataMember = ""

        cmb_Grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Grupa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Grupa.ValueMember = "ArtGrup_ID"
        cmb_Grupa.DisplayMember = "ArtGrup_Emri"
        cmb_Grupa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column 0 is the ID, so hiding it leaves only names in the 450-wide drop-down under a
        ' blank header; up to 20 rows show before scrolling.
        cmb_Grupa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Grupa.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_Grupa.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        cmb_Grupa.MaxDropDownItems = 20
        Dim cms_gr As New IComboFilter(cmb_Grupa, "ArtGrup_Emri")

    End Sub

    ''' <summary>
    ''' Does the same for producers from kat_proiz, binding Proiz_ID as the value and Proiz_Emri as
    ''' the text. A failed query returns before binding, so the combo is then left unbound.
    ''' </summary>
    Public Sub mbush_cmb_proizvoditel()
        Dim sql_komand_grupa As String = "SELECT kat_proiz.Proiz_ID, kat_proiz.Proiz_Emri FROM kat_proiz"
        Dim shDataSet_FURNITOR As New DataSet
        Try
            Using Connection_RUN_NUM As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Connection_RUN_NUM.Open()
            Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand
            shDataSet_FURNITOR.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(sql_komand_grupa, Connection_RUN_NUM)
            da2.Fill(shDataSet_FURNITOR, "TABELA")

            Connection_RUN_NUM.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try
        cmb_Proiz.DataSource = shDataSet_FURNITOR
        cmb_Proiz.DataMember = ""

        cmb_Proiz.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Proiz.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Proiz.ValueMember = "Proiz_ID"
        cmb_Proiz.DisplayMember = "Proiz_Emri"
        cmb_Proiz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Proiz.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Proiz.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_Proiz.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        cmb_Proiz.MaxDropDownItems = 20
        Dim cms_gr As New IComboFilter(cmb_Proiz, "Proiz_Emri")

    End Sub

    ''' <summary>
    ''' The editor button clears the group. Only modes other than KON, KONX and BUTIK refill the
    ''' list at once; in those three modes the empty branches leave the grid unchanged.
    ''' </summary>
    Private Sub cmb_Grupa_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Grupa.EditorButtonClick
        cmb_Grupa.Value = Nothing
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

        Else
            If My.Settings.Prg_llojProgrami = "BUTIK" Then

            Else
                mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the combo reapplies all three filters under the same mode rule, so a typed group
    ''' takes effect when focus moves away.
    ''' </summary>
    Private Sub cmb_Grupa_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Grupa.Leave
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

        Else
            If My.Settings.Prg_llojProgrami = "BUTIK" Then
            Else
                mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggling the service checkbox calls mbush_Fillim in every mode, with the current group,
    ''' price and producer values.
    ''' </summary>
    Private Sub chk_Usluga_CheckedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Usluga.CheckedValueChanged
        mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
    End Sub

    ''' <summary>
    ''' Toggling the product checkbox refills the list in the same way, whatever the mode setting.
    ''' </summary>
    Private Sub chk_proizvod_CheckedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_proizvod.CheckedValueChanged
        mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
    End Sub
End Class
