' Builds a receipt as text lines in listbox1 from the sale grid DG, and PrintDocument1_PrintPage
' draws those lines on the printer in list order. The same partial form also applies a
' whole-receipt discount, posts price differences, fills the client combo and looks up club cards.
' The discount handler writes grid columns 5, 14 and 15, and Krijo_Nivelacija reads column 5 back
' and compares it with column 13. All client lookups fill txt_KlientID, txt_KlientEmri,
' txt_rabat_Vkupno and Klient_IDja, and all fall back to the same default client. With Option
' Compare Text, every = string comparison in this file ignores case.
Option Compare Text

Imports GemBox.Email
Imports GemBox.Email.Smtp
Imports GemBox.Email.Pop3
Imports Scancore
Imports System.IO.Ports
Imports System.Management
Imports MySql.Data.MySqlClient
Imports Ionic.Zip.ZipFile
Imports IniFileCS
Imports CalriFen.Funkcionet_Perbashketa
Imports CalriFen.My.Resources
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Windows.Forms.MessageBoxButtons
Imports System.Drawing.Printing
Imports Ionic.Zip


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

#Region "CASHDRAWER"

    ''' <summary>
    ''' Appends each sold item to listbox1 in a narrow layout: the name from column 2, an optional
    ''' second name from column 19, one numeric line, and a single-space entry that prints as an
    ''' empty row.
    ''' </summary>
    Sub print_pos_file_item60()
        Dim rrezulti As String
        Dim Format_data As String = "{0,9}{1,1}{2,6}{3,1}{4,7}"
        Dim Emertimi_Artikullit As String
        Dim Emertimi_Artikullit2 As String = ""

        For i As Integer = 0 To DG.RowCount - 1
            ' Rows whose column 1 is empty add nothing to the receipt.
            If DG.Item(1, i).Value = Nothing Then Continue For

            Emertimi_Artikullit = DG.Item(2, i).Value
            ' Only names longer than 25 characters are shortened; a name of exactly 25 passes
            ' through unchanged.
            If Emertimi_Artikullit.Length >= 25 Then
                Emertimi_Artikullit = Emertimi_Artikullit.Substring(0, 25)
            End If

            Emertimi_Artikullit2 = Funkcionet_Perbashketa.NotNull(DG.Item(19, i).Value, "")
            Dim Cmimi_Shitjes As Double = DG.Item(3, i).Value
            Dim Sasia_Shitjes As Double = DG.Item(4, i).Value


            Dim Vlera As Double = DG.Item(5, i).Value
            listbox1.Items.Add(Emertimi_Artikullit)

            ' The second name line is added only when column 19 holds text, because NotNull above
            ' turns a null cell into "".
            If Emertimi_Artikullit2 = "" Or Emertimi_Artikullit2 = Nothing Then
            Else
                If Emertimi_Artikullit2.Length >= 25 Then
                    Emertimi_Artikullit2 = Emertimi_Artikullit2.Substring(0, 25)
                End If

                listbox1.Items.Add(Emertimi_Artikullit2)

            End If


            ' The widths in Format_data add up to a 24-character line (9+1+6+1+7), with column 3
            ' shown to two decimals and columns 4 and 5 as whole numbers. For example, under en-US
            ' formatting, 1234.5, 3 and 3703 give " 1,234.50      3   3,703". Fractional values in
            ' columns 4 and 5 lose their decimals.
            rrezulti = String.Format(Format_data, Cmimi_Shitjes.ToString("N2"), " ", Sasia_Shitjes.ToString("N0"), " ", Vlera.ToString("N0"))
            listbox1.Items.Add(rrezulti)
            listbox1.Items.Add(" ")
        Next

    End Sub
    ''' <summary>
    ''' Builds the footer for wide paper: a separator, one line with the register label, t_nrarkes
    ''' and the grand total t_gjithsejt, then the two subtitle lines, then llog_gjatsia dot lines
    ''' that the print handler turns into blank feed.
    ''' </summary>
    Sub print_pos_file_foot()
        Dim Format_data As String

        listbox1.Items.Add("__________________________________")

        Dim llog_arka As String = My.Settings.llog_arka
        Dim shifranumer As String = t_nrarkes.Text
        Dim llog_shumagjith As String = My.Settings.llog_shumagjith
        Dim shumagjith As Double = t_gjithsejt.Value

        ' These widths give a 33-character line. String.Format pads a value but never cuts it, so
        ' a register number longer than 3 characters or a total label longer than 10 makes the
        ' line wider.
        Format_data = "{0,9}{1,3}{2,10}{3,1}{4,10}"
        If llog_arka.Length >= 9 Then
            llog_arka.Trim()
            llog_arka = llog_arka.Substring(0, 9)
        End If

        listbox1.Items.Add(String.Format(Format_data, llog_arka, shifranumer, llog_shumagjith, " ", shumagjith.ToString("N2")))
        listbox1.Items.Add("__________________________________")

        listbox1.Items.Add(My.Settings.llog_nentitulli1)
        listbox1.Items.Add(My.Settings.llog_nentitulli2)

        ' The loop counter is a Byte, and an llog_gjatsia of 0 adds no feed lines. Each "." moves
        ' the print position down one line height without any visible text.
        For i As Byte = 1 To My.Settings.llog_gjatsia
            listbox1.Items.Add(".")
        Next
    End Sub

    ''' <summary>
    ''' Builds the narrow footer that goes with print_pos_file_item60. Each 25-dash separator
    ''' matches the width of "{0,-12}{1,13}". For example, the label "TOTAL" and the value 250.00
    ''' give "TOTAL", 14 spaces, then "250.00".
    ''' </summary>
    Sub print_pos_file_foot60()

        listbox1.Items.Add("-------------------------")

        Dim llog_shumagjith As String = My.Settings.llog_shumagjith
        Dim shumagjith As Double = t_gjithsejt.Value
        Dim Format_data As String = "{0,-12}{1,13}"

        listbox1.Items.Add(String.Format(Format_data, llog_shumagjith, shumagjith.ToString("N2")))

        listbox1.Items.Add("-------------------------")

        listbox1.Items.Add(My.Settings.llog_nentitulli1)
        listbox1.Items.Add(My.Settings.llog_nentitulli2)

        For i As Byte = 1 To My.Settings.llog_gjatsia
            listbox1.Items.Add(".")
        Next

    End Sub

    ''' <summary>
    ''' Draws listbox1's entries top to bottom, and nothing at all when llog_Print_POJO is 0. The
    ''' font is Courier New, which is monospaced, so the padding that String.Format adds keeps the
    ''' columns aligned.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage


        If (My.Settings.llog_Print_POJO = 0) Then
        Else
            PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri

            ' Text starts at the page's top edge. When the Llog_PicBox file exists, the logo is
            ' drawn at the origin and text starts at a fixed 105 instead, whatever the image's
            ' height.
            Dim jur As Integer = e.PageBounds.Top()
            If (My.Settings.Llog_PicBox = Nothing) OrElse Not System.IO.File.Exists(My.Settings.Llog_PicBox) Then
            Else
                Dim savedimage As Image
                savedimage = Image.FromFile(My.Settings.Llog_PicBox)
                e.Graphics.DrawImage(savedimage, 0, 0)
                ' Disposing the image releases the file that Image.FromFile keeps open.
                savedimage.Dispose()
                jur = 105
            End If

            Dim majtas As Integer = e.PageBounds.Left()
            Dim ps As New PaperSize
            ' llog_gjeresia is passed to the Font constructor below, so it sets the font size, not
            ' a paper width.
            Dim x As Single = My.Settings.llog_gjeresia


            Dim prgFontFamily As String = "Courier New"
            Dim prgFontStyle As FontStyle = Nothing

            If (My.Settings.llog_Print_Bold = 0) Then
                prgFontStyle = FontStyle.Regular
            Else
                prgFontStyle = FontStyle.Bold
            End If

            Dim prgFont As New Font(prgFontFamily, x, prgFontStyle)
            ' GetHeight is converted to Integer, so every line moves down by the same whole-number
            ' step.
            Dim LinFeedNeeded As Integer = prgFont.GetHeight(e.Graphics)

            For i As Integer = 0 To listbox1.Items.Count - 1
                ' Empty entries take no space. A "." moves down first and then draws a white
                ' space, which makes a blank feed line. Any other text is drawn at the current
                ' position and then moves down.
                If listbox1.Items(i) = Nothing Or listbox1.Items(i) = "" Then
                ElseIf (listbox1.Items(i) = ".") Then
                    jur = jur + LinFeedNeeded
                    e.Graphics.DrawString(" ", prgFont, Brushes.White, majtas, jur)
                Else
                    e.Graphics.DrawString(listbox1.Items(i).ToString, prgFont, Brushes.Black, majtas, jur)
                    jur = jur + LinFeedNeeded
                End If

            Next
            prgFont.Dispose()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Runs only when Prg_Kasa_Nivelacija is 1. For each row whose realized unit price differs from
    ''' its reference price, it records one price-difference entry, then makes one summary posting;
    ''' all of these carry the same FID from Krijo_FID.
    ''' </summary>
    Public Sub Krijo_Nivelacija()

        If My.Settings.Prg_Kasa_Nivelacija <> 1 Then Exit Sub
        Dim FID As String = Krijo_FID()
        Dim CMIM_REF, CMIM_RE1, NIVELACIJA As Double
        Dim IsNivelacijaExecute As Byte = 0
        Dim NivelID As Integer = Nivel_Broj(t_data.Value, t_ProdMesto.Text)
        Dim Arsyejta As String = ""
        Dim Shuma_Nivelacija, qmimi, Vlera_NdrimET, Sasia As Double
        Vlera_NdrimET = 0

        For j As Integer = 0 To DG.Rows.Count - 1
            If DG.Item(1, j).Value = Nothing Then Continue For
            ' A row with code 9000099000099 is skipped when column 15, the discounted unit price
            ' written by the discount handler, is positive.
            If DG.Item(1, j).Value = "9000099000099" And DG.Item(15, j).Value > 0 Then Continue For

            'Titulli   NIVELACIJA 
            CMIM_REF = NUmDec2(DG.Item(13, j).Value, 2)
            ' The realized unit price is the line value in column 5 divided by the quantity in
            ' column 3. Both prices are rounded to 2 decimals before the comparison, so a
            ' difference that disappears at 2 decimals produces no entry.
            CMIM_RE1 = NUmDec2(DG.Item(5, j).Value / DG.Item(3, j).Value, 2)
            Sasia = DG.Item(3, j).Value
            If CMIM_REF <> CMIM_RE1 Then

                ' Only mk and sq set a reason; for any other language, Arsyejta stays "".
                Select Case Funkcionet_Perbashketa._gjuha()
                    Case "mk"
                        Arsyejta = "Промена на цена во Каса"
                    Case "sq"
                        Arsyejta = "Ndrimi i çmimit në arkë"
                End Select
                IsNivelacijaExecute = 1
                ' The sign follows the direction of the change. Example: quantity 2, reference 100
                ' and realized 90 give 200 - 180 = 20, which is negated to -20; a realized price
                ' of 110 gives +20.
                If (CMIM_RE1 < CMIM_REF) Then
                    'nivelacija=sasia*(cmim ref-cmim ne RE1)
                    NIVELACIJA = (Sasia * CMIM_REF) - (Sasia * CMIM_RE1)
                    NIVELACIJA = NIVELACIJA * -1
                    ' NivelID goes into three argument positions. Quantity and column 10 are
                    ' passed for both the reference side and the realized side, each with its own
                    ' unit price and line total.
                    Funkcionet_Perbashketa.PRG_Incizo_Mat_Nivelacija(t_ProdMesto.Text, Today, NivelID, DG.Item(12, j).Value, DG.Item(2, j).Value, NivelID, DG.Item(10, j).Value, Sasia, CMIM_REF, Sasia * CMIM_REF, NivelID, DG.Item(10, j).Value, Sasia, CMIM_RE1, Sasia * CMIM_RE1, NIVELACIJA, Arsyejta, DG.Item(6, j).Value, FID)
                    Shuma_Nivelacija += NIVELACIJA

                ElseIf (CMIM_RE1 > CMIM_REF) Then
                    NIVELACIJA = (Sasia * CMIM_RE1) - (Sasia * CMIM_REF)

                    Funkcionet_Perbashketa.PRG_Incizo_Mat_Nivelacija(t_ProdMesto.Text, Today, NivelID, DG.Item(12, j).Value, DG.Item(2, j).Value, NivelID, DG.Item(10, j).Value, Sasia, CMIM_REF, Sasia * CMIM_REF, NivelID, DG.Item(10, j).Value, Sasia, CMIM_RE1, Sasia * CMIM_RE1, NIVELACIJA, Arsyejta, DG.Item(6, j).Value, FID)
                    Shuma_Nivelacija += NIVELACIJA
                End If

            End If

        Next


        ' The summary posting is made once, only if at least one row differed. It carries the net
        ' signed total under code "663140"; for example, rows of -20 and +5 post -15.
        If IsNivelacijaExecute = 1 Then
            Funkcionet_Perbashketa.PRG_Incizo_Mat_Knig_ETU(t_ProdMesto.Text, Today, "663140", Funkcionet_Perbashketa.ETU_Br_na_Etu(t_ProdMesto.Text, 0), "Нивелација " & NivelID, Today, 0, Shuma_Nivelacija, 0, "", 0, 0, 0, FID, 0)
        End If

    End Sub


    ''' <summary>
    ''' Formats the current local time with separators and then strips "-", " " and ":", which
    ''' leaves 14 digits ordered year, month, day, hour, minute, second. Two calls within the same
    ''' second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim frmt As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")

        frmt = frmt.Replace("-", "")
        frmt = frmt.Replace(" ", "")
        frmt = frmt.Replace(":", "")

        Return frmt
    End Function


    'Rabatet
    Private Sub t_rabat_komplet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_rabat_komplet.KeyDown

        ' Pressing Enter in the discount box moves focus back to the grid.
        Select Case e.KeyCode
            Case Keys.Enter
                DG.Focus()
                DG.Select()
        End Select

    End Sub

#Region "Rabatet-ne te gjitha rreshtat- Summary"
    ''' <summary>
    ''' Applies the percentage in t_rabat_komplet to every filled row. It reads the quantity from
    ''' column 3, the unit price from column 4 and a floor unit price from column 21. It writes the
    ''' line value to column 5, the effective discount to column 14 and the discounted unit price to
    ''' column 15, then calls mbush_Gjithsejt once after the loop.
    ''' </summary>
    Private Sub t_rabat_komplet_ValueChanged(sender As System.Object, e As System.EventArgs) Handles t_rabat_komplet.ValueChanged

        Dim dgcmim_shitjes, dgcmim_shitjes_meRabatin, dgkomerci, dgsasia, dgrabati, dgrabativecant, vlera_e_rabatit, maxDiskonti As Double

        For i As Integer = 0 To DG.Rows.Count - 1
            If DG.Item(1, i).Value = Nothing Then Continue For

            dgsasia = DG.Item(3, i).Value
            dgcmim_shitjes = DG.Item(4, i).Value
            dgkomerci = DG.Item(5, i).Value

            maxDiskonti = DG.Item(21, i).Value
            dgrabati = t_rabat_komplet.Value

            ' This works out to price * (1 - rate/100), because the quantity cancels. Example:
            ' quantity 2, price 100 and rate 10 give 90 per unit and a line value of 180.
            dgcmim_shitjes_meRabatin = ((dgsasia * dgcmim_shitjes) - (dgsasia * dgcmim_shitjes * dgrabati / 100)) / dgsasia
            dgkomerci = dgcmim_shitjes_meRabatin * dgsasia

            ' A nonzero column 21 acts as a floor. If the discounted unit price falls below it,
            ' the line is priced at the floor and the discount is recomputed. Example: with floor
            ' 95 and the numbers above, 90 < 95, so the value becomes 190 and the discount (1 -
            ' 190/200) * 100 = 5.
            If maxDiskonti <> 0 Then
                If ((dgkomerci / dgsasia) < maxDiskonti) Then
                    DG.Item(5, i).Value = maxDiskonti * dgsasia
                    dgrabati = (1 - (((maxDiskonti * dgsasia) / (dgsasia * dgcmim_shitjes)))) * 100

                    DG.Item(14, i).Value = Funkcionet_Perbashketa.NUmDec2(dgrabati, 4)
                    DG.Item(15, i).Value = Funkcionet_Perbashketa.NUmDec2(maxDiskonti, 4)
                Else
                    DG.Item(5, i).Value = dgkomerci
                    DG.Item(14, i).Value = Funkcionet_Perbashketa.NUmDec2(dgrabati, 4)
                    DG.Item(15, i).Value = Funkcionet_Perbashketa.NUmDec2(dgcmim_shitjes_meRabatin, 4)
                End If
            Else
                DG.Item(5, i).Value = dgkomerci
                DG.Item(14, i).Value = dgrabati
                DG.Item(15, i).Value = dgcmim_shitjes_meRabatin
            End If
        Next

        mbush_Gjithsejt()

    End Sub




#End Region

    Private Sub btn_ESC_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ESC.Click
        ' The Escape button leaves through DILEXIT.
        DILEXIT()
    End Sub

#Region "Client-CMB-Kupuvac"

    ''' <summary>
    ''' Loads clients whose Klient_Konto_Zemja is 'D' into cmb_Kupuvac, showing "konto - name" and
    ''' returning the konto as the value. The subanalytic konto is used whenever
    ''' Prg_Fin_Subanalitika is nonzero. Both queries alias that column Anal_konto, so the binding
    ''' below stays the same. On a database error the message is shown and the combo keeps its
    ''' previous data.
    ''' </summary>
    Sub mbush_cmb_Kupuvac()

        Dim SQLDS As DataSet
        Dim combo As IComboFilter
        Dim sqlstr As String


        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlstr = "SELECT klient.Klient_Konto as Anal_konto, klient.Klient_Emri, CONCAT (klient.Klient_Konto, ' - ' ,klient.Klient_Emri) as EMRI  FROM klient WHERE  klient.Klient_Konto_Zemja = 'D'"
        Else
            sqlstr = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT (klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI  FROM klient WHERE  klient.Klient_Konto_Zemja = 'D'"
        End If

        SQLDS = New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            SQLDS.Clear()
            Dim DBSelect As New MySqlDataAdapter(sqlstr, conn)
            DBSelect.Fill(SQLDS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_Kupuvac.DataSource = SQLDS
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Only the combined EMRI column is visible; columns 0 and 1 stay bound but hidden.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Kupuvac.MaxDropDownItems = 20


        ' Every reload creates a new IComboFilter on the EMRI column.
        combo = New IComboFilter(cmb_Kupuvac, "EMRI")

    End Sub

    ''' <summary>
    ''' Opens the client form in insert mode with the same 'D' value that the combo query filters
    ''' on. The combo is reloaded after the modal dialog closes, so a newly saved client can be
    ''' picked.
    ''' </summary>
    Private Sub btn_Kupuvac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kupuvac.Click

        Dim formi As New Mat_Kat_Kupuvac_Par
        formi.Lloj_Forme = "Insert"
        formi.t_zemja.Value = "D"
        formi.Par_KupDob = "D"
        formi.ShowDialog()
        mbush_cmb_Kupuvac()
    End Sub

#End Region

    'ClubCARD
    Public Function A_egziston_Klient_Klub(ByVal klientKlubID As String) As Boolean

        ' Returns True when at least one client has this club card ID, and False when none does or
        ' the query fails. Here the subanalytic column is chosen only when Prg_Fin_Subanalitika is
        ' exactly 1, while the combo query chooses it for any nonzero value.
        Dim SQLDS As DataSet
        Dim sqlstr As String
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            sqlstr = " SELECT klient.Klient_Konto_Sub FROM klient WHERE klient.Klient_KlubCardID = @klientKlubID;"
        Else
            sqlstr = " SELECT klient.Klient_Konto FROM klient WHERE klient.Klient_KlubCardID = @klientKlubID;"
        End If

        SQLDS = New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            SQLDS.Clear()
            Dim DBSelect As New MySqlDataAdapter(sqlstr, conn)
            ' The card ID goes in as a query parameter, not as part of the SQL text.
            DBSelect.SelectCommand.Parameters.AddWithValue("@klientKlubID", klientKlubID)
            DBSelect.Fill(SQLDS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try

        If SQLDS.Tables(0).Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Loads the client for a card into txt_KlientID and txt_KlientEmri, puts the client's
    ''' percentage into txt_rabat_Vkupno, and sets Klient_IDja. It needs exactly one match. With
    ''' zero or several matches it falls back to client "120999", an empty name, zero discount and
    ''' Klient_IDja 1. So a card shared by two clients passes A_egziston_Klient_Klub but still loads
    ''' the default client.
    ''' </summary>
    Public Sub kthe_Klient_Klub(ByVal klientKlubID As String)

        Dim SQLDS As DataSet
        Dim sqlstr As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            sqlstr = " SELECT  klient.Klient_Konto_Sub, klient.Klient_Emri,  Klient_perqindja, Klient_ID FROM klient WHERE klient.Klient_KlubCardID =  @klientKlubID;"
        Else
            sqlstr = " SELECT  klient.Klient_Konto, klient.Klient_Emri,  Klient_perqindja, Klient_ID FROM klient WHERE klient.Klient_KlubCardID =  @klientKlubID;"
        End If

        SQLDS = New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            SQLDS.Clear()
            Dim DBSelect As New MySqlDataAdapter(sqlstr, conn)
            DBSelect.SelectCommand.Parameters.AddWithValue("@klientKlubID", klientKlubID)
            DBSelect.Fill(SQLDS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


        If SQLDS.Tables(0).Rows.Count = 1 Then
            txt_KlientID.Text = SQLDS.Tables(0).Rows.Item(0).Item(0)
            txt_KlientEmri.Text = SQLDS.Tables(0).Rows.Item(0).Item(1)
            ' A null percentage becomes 0 through NotNull.
            txt_rabat_Vkupno.Value = NotNull(SQLDS.Tables(0).Rows.Item(0).Item(2), 0)
            Klient_IDja = SQLDS.Tables(0).Rows.Item(0).Item(3)
        Else
            txt_KlientID.Text = "120999"
            txt_KlientEmri.Text = ""
            txt_rabat_Vkupno.Value = 0
            Klient_IDja = 1
        End If


    End Sub

    ''' <summary>
    ''' Does the same lookup with the same fallback as kthe_Klient_Klub, but matches on the client's
    ''' konto, or on the subanalytic konto when Prg_Fin_Subanalitika is 1.
    ''' </summary>
    Public Sub kthe_Klient_ID(ByVal klient As String)

        Dim SQLDS As DataSet
        Dim sqlstr As String
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            sqlstr = " SELECT  klient.Klient_Konto_Sub, klient.Klient_Emri,  Klient_perqindja, Klient_ID FROM klient WHERE Klient_Konto_Sub =  @klient;"
        Else
            sqlstr = " SELECT  klient.Klient_Konto, klient.Klient_Emri,  Klient_perqindja, Klient_ID FROM klient WHERE klient.Klient_Konto =  @klient;"
        End If

        SQLDS = New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            SQLDS.Clear()
            Dim DBSelect As New MySqlDataAdapter(sqlstr, conn)
            DBSelect.SelectCommand.Parameters.AddWithValue("@klient", klient)
            DBSelect.Fill(SQLDS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


        If SQLDS.Tables(0).Rows.Count = 1 Then
            txt_KlientID.Text = SQLDS.Tables(0).Rows.Item(0).Item(0)
            txt_KlientEmri.Text = SQLDS.Tables(0).Rows.Item(0).Item(1)
            txt_rabat_Vkupno.Value = NotNull(SQLDS.Tables(0).Rows.Item(0).Item(2), 0)
            Klient_IDja = SQLDS.Tables(0).Rows.Item(0).Item(3)
        Else
            txt_KlientID.Text = "120999"
            txt_KlientEmri.Text = ""
            txt_rabat_Vkupno.Value = 0
            Klient_IDja = 1
        End If


    End Sub

    Public Sub _F12_CluBcARD()

        ' Asks for a club card ID in a masked input dialog and, if the card is known, loads its
        ' client and discount; Cancel leaves the receipt unchanged. The prompt texts follow
        ' _gjuha(): mk, sq and tr have their own, and any other language gets the mk texts.
        Dim paramK2 As New Par_Input_Custom
        Dim DialogLabel As String
        Dim DIaloglUSER As String = ""

        paramK2.txt_Pass.PasswordChar = "*"

        Dim DialogHeader As String
        If _gjuha() = "mk" Then
            DialogHeader = "Внесете ИД на Картичка"
            DialogLabel = "ИД на Клуб Картичка"
        ElseIf _gjuha() = "sq" Then
            DialogHeader = "Vendosni Vendosni Nr e Karteles"
            DialogLabel = "Vendosni Nr e Klub Karteles"
        ElseIf _gjuha() = "tr" Then
            DialogHeader = "Bir Kart Kimliği Girin"
            DialogLabel = "Club Card Kimliği"
        Else
            DialogHeader = "Внесете ИД на Картичка"
            DialogLabel = "ИД на Клуб Картичка"
        End If

        If paramK2.ShowDialog(DialogHeader, DialogLabel, "", DIaloglUSER, False) = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        If A_egziston_Klient_Klub(DIaloglUSER) Then
            kthe_Klient_Klub(DIaloglUSER)
            ' The client's percentage is copied into t_rabat_komplet, which is the value
            ' t_rabat_komplet_ValueChanged applies to every row.
            t_rabat_komplet.Value = txt_rabat_Vkupno.Value
            mbush_Gjithsejt()
        Else

            ' For mk and sq, the message text comes from this Select Case. The If chain after it
            ' shows a second box, which is blank for mk and sq and holds the message for tr and
            ' any other language.
            Select Case _gjuha()
                Case "mk"
                    MsgBox("Непостои оваа Картичка на Системот, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Case "sq"
                    MsgBox("Nuk egziston kjo kartele ne sistem, Ju lutemi kontrolloni", MsgBoxStyle.Critical, "KUJDES !!!!")
            End Select
            If _gjuha() = "mk" Then
                MsgBox(" ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox(" ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bu kart sistemde bulunmuyor, lütfen kontrol edin", MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                MsgBox("Непостои оваа Картичка на Системот, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            ' An unknown card resets the client to the lookups' default client, but
            ' t_rabat_komplet keeps the percentage it already had.
            txt_rabat_Vkupno.Value = 0
            txt_KlientID.Text = "120999"
            txt_KlientEmri.Text = ""
            Klient_IDja = 1
            mbush_Gjithsejt()

        End If
    End Sub

    Private Sub btn_ClubCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClubCard.Click
        ' The button opens the same card prompt as _F12_CluBcARD.
        _F12_CluBcARD()
    End Sub



End Class
