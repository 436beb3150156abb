' Builds receipt text line by line in listbox1 from the rows of grid DG, the total t_gjithsejt and
' user settings, and PrintDocument1_PrintPage then draws those lines in a monospaced font. A
' receipt is printed correctly only if the item and footer routines have filled listbox1 before
' printing. Checkout goes through f1_Faktura: the choice left in Variables.Nacin_Print picks the
' path, and grid values are handed to the document forms through Variables.Pos_Isp_Faktura_Values.
' Before fiscal printing, Krijo_Nivelacija records price-change entries for rows whose price
' differs from column 13. Option Compare Text makes every string "=" test here case-insensitive.
Option Compare Text

Imports System.Drawing.Printing

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes up to four listbox lines per filled row: the description from column 2, the optional
    ''' text from column 19, a numbers line built from quantity, price and amount (columns 3, 4 and
    ''' 5), and a blank separator.
    ''' </summary>
    Public Sub print_pos_file_item60()
        Dim Pershkrim As String
        Dim Line As String

        Dim Cmim_pa_tvsh As Double
        Dim Sasia As Double
        Dim Shuma_pa_tvsh As Double

        Dim count1 As String

        count1 = ""
        ' Each field is right-aligned: 9, 1, 6, 1 and 7 characters wide, so 24 in all. For
        ' quantity 2, price 150 and amount 300 the line is "     2.00    150     300". Longer
        ' values are not cut, so they push the later columns to the right.
        Line = "{0,9}{1,1}{2,6}{3,1}{4,7}"

        For t = 0 To DG.RowCount - 1

            ' A row whose code cell in column 1 is empty prints nothing.
            If DG.Item(1, t).Value = Nothing Then Continue For

            Pershkrim = CStr(DG.Item(2, t).Value)
            ' Text longer than 25 characters is cut to its first 25 characters, so it fits the
            ' narrow paper.
            If Pershkrim.Length >= 25 Then Pershkrim = Pershkrim.Substring(0, 25)
            count1 = NotNull(DG.Item(19, t).Value, "")
            Sasia = CDbl(DG.Item(3, t).Value)
            Cmim_pa_tvsh = CDbl(DG.Item(4, t).Value)
            Shuma_pa_tvsh = CDbl(DG.Item(5, t).Value)

            listbox1.Items.Add(Pershkrim)

            ' The extra line is added only when column 19 holds text. An empty value adds no line.
            If count1 = "" Or count1 = Nothing Then
            Else
                If count1.Length >= 25 Then count1 = count1.Substring(0, 25)
                listbox1.Items.Add(count1)
            End If

            ' Quantity keeps two decimals, while price and amount are rounded to whole numbers by
            ' the N0 format.
            listbox1.Items.Add(String.Format(Line, Sasia.ToString("N2"), " ", Cmim_pa_tvsh.ToString("N0"), " ", Shuma_pa_tvsh.ToString("N0")))
            ' The single space is not an empty string, so PrintPage prints it as a blank line
            ' instead of skipping it.
            listbox1.Items.Add(" ")
        Next

    End Sub

    ''' <summary>
    ''' Writes the wide footer: a rule line, then one line holding the trimmed llog_arka text, the
    ''' register number, the llog_shumagjith label and the total with two decimals. It then adds
    ''' both subtitle settings and llog_gjatsia dot lines, which PrintPage turns into blank feed.
    ''' </summary>
    Public Sub print_pos_file_foot()
        listbox1.Items.Add("__________________________________")

        Dim json As String
        Dim json_count As String = Nothing
        Dim json_rp_nr As String = Nothing
        Dim json_total As Double

        Dim Line As String
        Dim count As Byte


        json = My.Settings.llog_arka
        json_rp_nr = Me.t_nrarkes.Text

        json_count = My.Settings.llog_shumagjith

        json_total = t_gjithsejt.Value

        ' The fields are right-aligned in widths of 9, 3, 10, 1 and 10.
        Line = "{0,9}{1,3}{2,10}{3,1}{4,10}"

        ' Trimming and cutting to nine characters happen only when the raw text is at least nine
        ' long. A shorter value keeps its spaces. A ten-character value with a leading and a
        ' trailing space becomes eight characters and is then not cut further.
        If json.Length >= 9 Then
            json = json.Trim()
            json = json.Substring(0, Math.Min(json.Length, 9))
        End If
        listbox1.Items.Add(String.Format(Line, json, json_rp_nr, json_count, " ", json_total.ToString("N2")))
        listbox1.Items.Add("__________________________________")
        listbox1.Items.Add(My.Settings.llog_nentitulli1)
        listbox1.Items.Add(My.Settings.llog_nentitulli2)
        ' The loop variable is a Byte. A setting of zero adds no dots.
        For count = 1 To My.Settings.llog_gjatsia
            listbox1.Items.Add(".")
        Next

    End Sub

    ''' <summary>
    ''' Narrow footer of 25 characters. It shows only the label and the total between two dashed
    ''' rules, followed by the same subtitles and feed dots as the wide footer.
    ''' </summary>
    Public Sub print_pos_file_foot60()
        Dim Line As String
        Dim Ndihm As String
        Dim Ndihm1 As Double
        Dim count As Byte

        listbox1.Items.Add("-------------------------")
        Ndihm = My.Settings.llog_shumagjith
        Ndihm1 = CDbl(t_gjithsejt.Value)
        ' The label is left-aligned in 12 characters and the total right-aligned in 13. A total of
        ' 1234.5 shows as 1,234.50 under an English culture, because N2 follows the current
        ' culture's separators.
        Line = "{0,-12}{1,13}"
        listbox1.Items.Add(String.Format(Line, Ndihm, Ndihm1.ToString("N2")))
        listbox1.Items.Add("-------------------------")

        listbox1.Items.Add(My.Settings.llog_nentitulli1)
        listbox1.Items.Add(My.Settings.llog_nentitulli2)
        For count = 1 To My.Settings.llog_gjatsia
            listbox1.Items.Add(".")
        Next

    End Sub

    ''' <summary>
    ''' Draws nothing when llog_Print_POJO is 0. Otherwise it draws an optional logo and then every
    ''' listbox line, top to bottom. HasMorePages is never set, so all output goes on a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If My.Settings.llog_Print_POJO = 0 Then
        Else

            Dim MyImage As System.Drawing.Image
            Dim X As Integer
            Dim Y As Integer

            Dim MainFont As Font
            Dim FontStyle As FontStyle
            Dim LineHeight As Integer
            PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri

            Y = e.PageBounds.Top

            ' With no logo file, text starts at the top of the page. With a logo, the image is
            ' drawn at the corner and the text starts at a fixed Y of 105, whatever the image
            ' height.
            If My.Settings.Llog_PicBox = Nothing OrElse Not System.IO.File.Exists(My.Settings.Llog_PicBox) Then
            Else
                MyImage = System.Drawing.Bitmap.FromFile(My.Settings.Llog_PicBox)
                e.Graphics.DrawImage(MyImage, 0, 0)
                ' Disposing the image right after drawing releases the lock that Image.FromFile
                ' keeps on the file.
                MyImage.Dispose()
                Y = 105
            End If

            X = e.PageBounds.Left

            Dim paperSize As New PaperSize()
            Dim FontSize As Single

            FontSize = My.Settings.llog_gjeresia
            FontStyle = New System.Drawing.FontStyle
            If My.Settings.llog_Print_Bold = 0 Then
                FontStyle = FontStyle.Regular
            Else
                FontStyle = FontStyle.Bold
            End If
            ' A monospaced font keeps the padded String.Format columns lined up on paper.
            MainFont = New Font("Courier New", FontSize, FontStyle)
            ' The float height from GetHeight is rounded to whole units when it is assigned to the
            ' Integer.
            LineHeight = MainFont.GetHeight(e.Graphics)


            Dim count As Integer
            For count = 0 To listbox1.Items.Count - 1

                ' Empty items are skipped without moving Y, so they take up no paper.
                If listbox1.Items.Item(count) = Nothing Or listbox1.Items.Item(count) = "" Then Continue For


                ' A "." item only moves down one line and draws a white space. This is how the
                ' feed dots from the footers become blank paper.
                If listbox1.Items.Item(count) = "." Then
                    Y = Y + LineHeight
                    e.Graphics.DrawString(" ", MainFont, Brushes.White, X, Y)
                Else
                    e.Graphics.DrawString(listbox1.Items.Item(count).ToString(), MainFont, Brushes.Black, X, Y)
                    Y = Y + LineHeight
                End If

            Next
            MainFont.Dispose()

        End If

    End Sub


    ''' <summary>
    ''' Runs only when Prg_Kasa_Nivelacija is 1. For each filled row it compares the rounded column
    ''' 13 price with the unit price actually charged. For each row where they differ it records one
    ''' entry, and if any row differed it then posts one summary entry for the net difference.
    ''' </summary>
    Public Sub Krijo_Nivelacija()

        If My.Settings.Prg_Kasa_Nivelacija = 1 Then
        Else
            Exit Sub
        End If

        Dim t As Integer
        Dim CMIMI_VJETER As Double
        Dim sasia_vjeter As Double
        Dim NIVELACIJA_NR As Integer
        Dim FID_VB As String
        Dim hyr_ndryshim_kolon As Byte
        Dim Arsyetimi As String
        Dim blej_copy As Double
        Dim api_diferenca As Double
        Dim DI_SHUMA As Double

        ' One timestamp identifier is shared by every entry written in this run, including the
        ' summary entry, which ties them together.
        FID_VB = Krijo_FID()

        hyr_ndryshim_kolon = 0
        Arsyetimi = ""
        DI_SHUMA = 0

        NIVELACIJA_NR = Nivel_Broj(CDate(t_data.Value), Me.t_ProdMesto.Text)

        For t = 0 To (DG.Rows.Count - 1)

            If DG.Item(1, t).Value = Nothing Then Continue For
            ' A row whose column 1 holds this fixed code and whose column 15 is above zero is left
            ' out.
            If DG.Item(1, t).Value = "9000099000099" And DG.Item(15, t).Value > 0 Then Continue For

            blej_copy = Funkcionet_Perbashketa.NUmDec2(DG.Item(13, t).Value, 2)
            ' The charged unit price is the row amount divided by the quantity, rounded to two
            ' decimals. For example, amount 300 and quantity 2 give 150.00.
            CMIMI_VJETER = Funkcionet_Perbashketa.NUmDec2(DG.Item(5, t).Value / DG.Item(3, t).Value, 2)
            sasia_vjeter = CDbl(DG.Item(3, t).Value)

            If blej_copy = CMIMI_VJETER Then
            Else

                Select Case _gjuha()
                    Case "mk" : Arsyetimi = "Промена на цена во Каса"
                    Case "sq" : Arsyetimi = "Ndrimi i çmimit në arkë"
                End Select

                hyr_ndryshim_kolon = 1
                ' Both branches compute the same signed value, quantity × (charged price − column
                ' 13 price). With quantity 2 and a column 13 price of 160, a charged 150 gives −20
                ' and a charged 170 gives +20.
                If CMIMI_VJETER < blej_copy Then

                    api_diferenca = (sasia_vjeter * blej_copy - sasia_vjeter * CMIMI_VJETER) * -1
                    PRG_Incizo_Mat_Nivelacija(Me.t_ProdMesto.Text, Today, NIVELACIJA_NR, CStr(DG.Item(12, t).Value), CStr(DG.Item(2, t).Value), NIVELACIJA_NR, _
                                                CStr(DG.Item(10, t).Value), sasia_vjeter, blej_copy, sasia_vjeter * blej_copy, NIVELACIJA_NR, CStr(DG.Item(10, t).Value), _
                                                sasia_vjeter, CMIMI_VJETER, sasia_vjeter * CMIMI_VJETER, api_diferenca, Arsyetimi, CDbl(DG.Item(6, t).Value), FID_VB)

                    DI_SHUMA += api_diferenca

                ElseIf CMIMI_VJETER > blej_copy Then
                    api_diferenca = sasia_vjeter * CMIMI_VJETER - sasia_vjeter * blej_copy
                    PRG_Incizo_Mat_Nivelacija(Me.t_ProdMesto.Text, Today, NIVELACIJA_NR, CStr(DG.Item(12, t).Value), CStr(DG.Item(2, t).Value), NIVELACIJA_NR, _
                                                 CStr(DG.Item(10, t).Value), sasia_vjeter, blej_copy, sasia_vjeter * blej_copy, NIVELACIJA_NR, CStr(DG.Item(10, t).Value), _
                                                 sasia_vjeter, CMIMI_VJETER, sasia_vjeter * CMIMI_VJETER, api_diferenca, Arsyetimi, CDbl(DG.Item(6, t).Value), FID_VB)
                    DI_SHUMA += api_diferenca

                End If

            End If
        Next

        ' The summary entry is written only if at least one row differed. Its amount is DI_SHUMA,
        ' the sum of the signed row differences, so opposite changes cancel out.
        If hyr_ndryshim_kolon = 1 Then
            PRG_Incizo_Mat_Knig_ETU(Me.t_ProdMesto.Text, Today, "663140", ETU_Br_na_Etu(Me.t_ProdMesto.Text, 0), "Нивелација " & NIVELACIJA_NR, Today, 0, DI_SHUMA, 0, "", 0, 0, 0, FID_VB, 0)
        End If

    End Sub

    ''' <summary>
    ''' Returns the current time down to the second as yyyyMMddHHmmss, with the separators removed.
    ''' Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim srr As String
        srr = Now.ToString("yyyy-MM-dd HH:mm:ss")
        srr = srr.Replace("-", "")
        srr = srr.Replace(" ", "")
        srr = srr.Replace(":", "")

        Return srr
    End Function

    Private Sub t_rabat_komplet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_rabat_komplet.KeyDown
        Dim ky As Keys
        ky = e.KeyCode
        Select Case ky
            Case Keys.Enter
                DG.Focus()
                DG.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Applies the whole-basket discount percentage to every filled row. The result is written back
    ''' to columns 5, 14 and 15, and the totals are refreshed once after the loop.
    ''' </summary>
    Private Sub t_rabat_komplet_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_rabat_komplet.ValueChanged

        For t = 0 To DG.Rows.Count - 1

            If DG.Item(1, t).Value = Nothing Then Continue For

            Dim CMIMI_PA_RABAT As Double
            Dim CMIMI_BLERJES As Double
            Dim RABATI_Komp As Double
            Dim CMIMI_RABATUAR As Double
            Dim SHUMA_PA_RABAT As Double
            Dim ZBRITJE_IMAZH As Double
            Dim CMIMI_BLERJES_RABATUAR As Double

            CMIMI_PA_RABAT = CDbl(DG.Item(3, t).Value)
            CMIMI_BLERJES = CDbl(DG.Item(4, t).Value)
            SHUMA_PA_RABAT = CDbl(DG.Item(5, t).Value)
            ZBRITJE_IMAZH = CDbl(DG.Item(21, t).Value)

            RABATI_Komp = CDbl(t_rabat_komplet.Value)

            ' The column 3 factor cancels out, so the discounted value equals column 4 × (1 −
            ' r/100). With column 3 at 2, column 4 at 100 and r at 10, this gives 90, and the
            ' amount becomes 180. If column 3 is zero, the division has no usable result.
            CMIMI_RABATUAR = (((CMIMI_PA_RABAT * CMIMI_BLERJES) - ((CMIMI_PA_RABAT * CMIMI_BLERJES * RABATI_Komp) / 100))) / CMIMI_PA_RABAT
            CMIMI_BLERJES_RABATUAR = CMIMI_RABATUAR * CMIMI_PA_RABAT

            ' A nonzero column 21 acts as a floor for the discounted unit value. If the discount
            ' would go below it, the amount is set to floor × column 3, and the percentage is
            ' recalculated to what was really given. For example, floor 95 gives an amount of 190
            ' and a percentage of (1 − 190/200) × 100 = 5.
            If ZBRITJE_IMAZH <> 0 Then
                If CMIMI_BLERJES_RABATUAR / CMIMI_PA_RABAT < ZBRITJE_IMAZH Then


                    DG.Item(5, t).Value = ZBRITJE_IMAZH * CMIMI_PA_RABAT
                    RABATI_Komp = (1 - (ZBRITJE_IMAZH * CMIMI_PA_RABAT) / (CMIMI_PA_RABAT * CMIMI_BLERJES)) * 100

                    DG.Item(14, t).Value = Funkcionet_Perbashketa.NUmDec2(RABATI_Komp, 4)
                    DG.Item(15, t).Value = Funkcionet_Perbashketa.NUmDec2(ZBRITJE_IMAZH, 4)

                Else
                    DG.Item(5, t).Value = CMIMI_BLERJES_RABATUAR
                    DG.Item(14, t).Value = Funkcionet_Perbashketa.NUmDec2(RABATI_Komp, 4)
                    DG.Item(15, t).Value = Funkcionet_Perbashketa.NUmDec2(CMIMI_RABATUAR, 4)
                End If
            Else
                ' Without a floor, columns 14 and 15 are stored without the four-decimal NUmDec2
                ' rounding used in the other branches.
                DG.Item(5, t).Value = CMIMI_BLERJES_RABATUAR
                DG.Item(14, t).Value = RABATI_Komp
                DG.Item(15, t).Value = CMIMI_RABATUAR
            End If
        Next

        mbush_Gjithsejt()
    End Sub

    Private Sub btn_ESC_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ESC.Click
        DILEXIT()
    End Sub


    ''' <summary>
    ''' Loads the customer list into cmb_Kupuvac. When Prg_Fin_Subanalitika is 0, the list holds the
    ''' 120/121 accounts; otherwise it holds the klient rows marked 'D'. Both queries name the key
    ''' column Anal_konto and the joined "account - name" column EMRI, so the binding below works in
    ''' either mode. On a query error it shows the message and leaves the combo as it was.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()

        Dim popTblKonsumatori As DataSet
        Dim FncNxr As IComboFilter
        Dim strSql As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            strSql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '120%' OR konplan_anal.Anal_konto like '121%'"
        Else
            strSql = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT (klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI  FROM klient WHERE  klient.Klient_Konto_Zemja = 'D'"
        End If

        popTblKonsumatori = New DataSet
        Try

            Using CN As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CN.Open()
            Dim CM As New MySql.Data.MySqlClient.MySqlCommand
            popTblKonsumatori.Clear()
            Dim popTblKonsumatoriDA As New MySql.Data.MySqlClient.MySqlDataAdapter(strSql, CN)
            popTblKonsumatoriDA.Fill(popTblKonsumatori, "TABELA")
            CN.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_Kupuvac.DataSource = popTblKonsumatori
        cmb_Kupuvac.DataMember = ""

        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' The first two columns are hidden, so the drop-down shows only the joined EMRI column.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Kupuvac.MaxDropDownItems = 20

        FncNxr = New Jalvelix.IComboFilter(Me.cmb_Kupuvac, "EMRI")

    End Sub



    ''' <summary>
    ''' The new customer form is preset to 'D', which matches the filter in the klient query. The
    ''' list is reloaded after the dialog closes so a customer just added can be picked.
    ''' </summary>
    Private Sub btn_Kupuvac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kupuvac.Click

        Dim frm_Kont_New As Mat_Kat_Kupuvac_Par

        frm_Kont_New = New Mat_Kat_Kupuvac_Par
        frm_Kont_New.Lloj_Forme = "Insert"
        frm_Kont_New.t_zemja.Value = "D"
        frm_Kont_New.Par_KupDob = "D"
        frm_Kont_New.ShowDialog()
        mbush_cmb_Kupuvac()

    End Sub

    Private Sub btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        f1_Faktura()
    End Sub

    ''' <summary>
    ''' Does nothing when the grid has at most one row. Nacin_Print is reset to "X" before the
    ''' dialog opens, so closing the dialog without a choice falls through to the F5 button.
    ''' </summary>
    Public Sub f1_Faktura()

        If DG.Rows.Count <= 1 Then Exit Sub

        Dim frm_MatExSelPrint As MatEX_POS_Select_PrintFisk
        Dim frm_Shitje As MatEX_Prodazba_Ispratnica_Par
        Dim frm_Shitje_F As MatEX_Prodazba_Izlezna_Faktura_Par

        frm_MatExSelPrint = New MatEX_POS_Select_PrintFisk
        Variables.Nacin_Print = "X"


        frm_MatExSelPrint.ShowDialog()

        Select Case Variables.Nacin_Print
            Case "X"
                btn_F5.PerformClick()
            Case "I"

                ' Copies code, quantity, price and discount (columns 12, 3, 4 and 14) of every
                ' grid row into the shared array, where the document form opened next can read
                ' them.
                For R As Integer = 0 To DG.Rows.Count - 1
                    For c As Integer = 0 To 3
                        Select Case c
                            Case 0 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(12, R).Value)  ''KODI
                            Case 1 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(3, R).Value)   '' Sasia
                            Case 2 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(4, R).Value)   '' Cmimi
                            Case 3 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(14, R).Value)   '' Rabati
                        End Select
                    Next
                Next

                frm_Shitje = New MatEX_Prodazba_Ispratnica_Par
                frm_Shitje.Par_llojforme = "insertPOS"
                frm_Shitje.Par_llojDok = "663660"
                frm_Shitje.ShowDialog()
                ' The finished total is kept in t_prethodna. The total is set to zero only when
                ' Prg_Kasa_0 is 1; otherwise it stays on screen in dark red.
                t_prethodna.Value = t_gjithsejt.Value

                If My.Settings.Prg_Kasa_0 = 1 Then
                    t_gjithsejt.Value = 0
                End If

                t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                ' Rows(0) is read right after Clear. This depends on the grid's new-entry row
                ' still being there.
                DG.Rows.Clear()
                t_rabat_komplet.Value = 0
                DG.Select()
                DG.Focus()
                DG.CurrentCell = DG.Rows(0).Cells(1)
                _Fshi_temp()
            Case "F"
                For R As Integer = 0 To DG.Rows.Count - 1
                    For c As Integer = 0 To 3
                        Select Case c
                            Case 0 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(12, R).Value)  ''KODI
                            Case 1 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(3, R).Value)   '' Sasia
                            Case 2 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(4, R).Value)   '' Cmimi
                            Case 3 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(14, R).Value)   '' Rabati
                        End Select
                    Next
                Next

                frm_Shitje_F = New MatEX_Prodazba_Izlezna_Faktura_Par
                frm_Shitje_F.Par_llojforme = "insertPOS"
                frm_Shitje_F.ShowDialog()

                ' Unlike the "I" path, this path refreshes the receipt number after the form
                ' closes.
                t_nrllog.Text = Krijo_BrojDok("663102", 0, CInt(t_nrarkes.Text))
                t_prethodna.Value = t_gjithsejt.Value

                If My.Settings.Prg_Kasa_0 = 1 Then
                    t_gjithsejt.Value = 0
                End If

                t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                DG.Rows.Clear()
                t_rabat_komplet.Value = 0
                DG.Select()
                DG.Focus()
                DG.CurrentCell = DG.Rows(0).Cells(1)
                _Fshi_temp()

            ' The order is: price-change entries first, then the dispatch form in its fiscal mode,
            ' then the fiscal print, and only then the reset of the grid.
            Case "IF"
                Krijo_Nivelacija()

                For R As Integer = 0 To DG.Rows.Count - 1
                    For c As Integer = 0 To 3
                        Select Case c
                            Case 0 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(12, R).Value)  ''KODI
                            Case 1 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(3, R).Value)   '' Sasia
                            Case 2 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(4, R).Value)   '' Cmimi
                            Case 3 : Variables.Pos_Isp_Faktura_Values(R, c) = CDbl(DG.Item(14, R).Value)   '' Rabati
                        End Select
                    Next
                Next

                frm_Shitje = New MatEX_Prodazba_Ispratnica_Par
                frm_Shitje.Par_llojforme = "insertPOSFis"
                frm_Shitje.Par_llojDok = "663660"
                frm_Shitje.ShowDialog()

                Print_Fiskall()

                t_nrllog.Text = Krijo_BrojDok("663102", 0, CInt(t_nrarkes.Text))
                t_prethodna.Value = t_gjithsejt.Value

                If My.Settings.Prg_Kasa_0 = 1 Then
                    t_gjithsejt.Value = 0
                End If

                t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                DG.Rows.Clear()
                t_rabat_komplet.Value = 0
                DG.Select()
                DG.Focus()
                DG.CurrentCell = DG.Rows(0).Cells(1)
                _Fshi_temp()
            ' Exits when the grid holds a single row. This path does not clear the grid or reset
            ' the total.
            Case "FIS"
                If DG.Rows.Count - 1 = 0 Then Exit Sub
                Krijo_Nivelacija()
                Print_Fiskall()
                _Fshi_temp()
            Case "XX"

        End Select

    End Sub

    ''' <summary>
    ''' Returns True when at least one klient row has the given club card ID. The setting only picks
    ''' which column is read; the result depends only on the row count. A null ID is sent as an
    ''' empty string. A query error shows a message and returns False, so False can also mean the
    ''' lookup failed.
    ''' </summary>
    Function A_egziston_Klient_Klub(ByVal klientKlubID As String) As Boolean

        Dim popTblHapesira As DataSet
        Dim strSql As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            strSql = " SELECT klient.Klient_Konto_Sub FROM klient WHERE klient.Klient_KlubCardID = @klubID;"
        Else

            strSql = " SELECT klient.Klient_Konto FROM klient WHERE klient.Klient_KlubCardID = @klubID;"
        End If

        popTblHapesira = New DataSet
        Try

            Using CN As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CN.Open()
            Dim CM As New MySql.Data.MySqlClient.MySqlCommand(strSql, CN)
            CM.Parameters.AddWithValue("@klubID", If(klientKlubID, ""))
            popTblHapesira.Clear()
            Dim popTblHapesiraDA As New MySql.Data.MySqlClient.MySqlDataAdapter(CM)
            popTblHapesiraDA.Fill(popTblHapesira, "TABELA")
            CN.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try


        If popTblHapesira.Tables(0).Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

End Class
