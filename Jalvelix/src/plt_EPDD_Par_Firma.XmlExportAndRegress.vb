' Exports stored E-PDD rows for one record ID to an XML file in a folder the user picks. It also
' generates E-PDD rows for a firm's long-standing active employees from one gross amount, and
' fills the employee combo and the income-type lists. The export builds the whole XML as one
' string from a single query, using XmlText to escape values and FileNameText to clean the file
' name. It reports success through _xmlKreiran, which btn_XML_Click reads right after the call.
' The treasury button asks for a folio number and then calls the two order builders in turn;
' baranjeinsert gives the next request number for a firm and date.
Option Compare Text
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reset at the start of every export and set True only after the file has been written and
    ''' closed, so a cancelled dialog, an exception or a failed write all leave it False for
    ''' btn_XML_Click.
    ''' </summary>
    Private _xmlKreiran As Boolean = False

    ''' <summary>
    ''' Every record with PDD_FID equal to FIDJA is read; the header fields come from the first row,
    ''' and each row becomes one calculation_detail element.
    ''' </summary>
    Public Sub _Krijo_XML(FIDJA As String)
        Dim CompanyName As String = ""
        _xmlKreiran = False

        Try


            Dim objNewFolder As System.Windows.Forms.FolderBrowserDialog
            objNewFolder = New System.Windows.Forms.FolderBrowserDialog


            ' Desktop is the root of the browsable tree, so the user can only pick folders beneath
            ' it.
            objNewFolder.RootFolder = Environment.SpecialFolder.DesktopDirectory

            objNewFolder.ShowNewFolderButton = True


            Dim FolderPath As String = Nothing

            If objNewFolder.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim objFolder As String
                objFolder = objNewFolder.SelectedPath
                FolderPath = objFolder
            Else

                FolderPath = Nothing

            End If

            ' In Visual Basic, comparing a string to Nothing is also True for an empty string, so
            ' cancelling the dialog or returning no path ends the export here with the flag still
            ' False.
            If FolderPath = Nothing Then
                Exit Sub
            End If

            Dim XML_String As String
            XML_String = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & vbNewLine

            Using conn As New MySqlConnection
            Dim da As MySqlDataAdapter
            Dim Tabela As New DataTable

            Dim SqlCommand As String
            conn.ConnectionString = sqlserver

            conn.Open()

            SqlCommand = " SELECT PDD_Firma_Ime, plt_epdd_pres.PDD_FDatumOD, plt_epdd_pres.PDD_FDatum_DO, plt_epdd_pres.PDD_FZirosmetka, plt_epdd_pres.PDD_FEDB, plt_epdd_pres.PDD_Femail, plt_epdd_pres.PDD_FKontakt, plt_epdd_pres.PDD_FZabeleshka,  plt_epdd_pres.PDD_EMBG, plt_epdd_pres.PDD_Ime, plt_epdd_pres.PDD_Prezime, plt_epdd_pres.PDD_Opstina, plt_epdd_pres.PDD_VidPDD, plt_epdd_pres.PDD_SubVIdPDD, plt_epdd_pres.PDD_Bruto, plt_epdd_pres.PDD_NacinIsp, plt_epdd_pres.PDD_Transakciska, plt_epdd_pres.PDD_PrihodDatum  FROM plt_epdd_pres WHERE plt_epdd_pres.PDD_FID = @fid;"
            da = New MySqlDataAdapter(SqlCommand, conn)
            ' A Nothing ID is sent as an empty string, which matches no real record and produces
            ' an empty table.
            da.SelectCommand.Parameters.AddWithValue("@fid", If(FIDJA, ""))
            Tabela.Clear()
            da.Fill(Tabela)
            conn.Close()

            ' When no rows match, only the XML declaration is written, and CompanyName stays
            ' empty, so the file is named "E-PDD_.xml".
            If Tabela.Rows.Count > 0 Then

                XML_String = XML_String & "<ujp_ppf_acc_calc>" & vbNewLine
                XML_String = XML_String & "         <ppfTaxpayer>" & vbNewLine
                ' Item indexes follow the SELECT column order: 0 is the firm name, 1 and 2 are the
                ' period dates, 3 is the account, 4 is the EDB, and 5 to 7 are the email, contact
                ' and note.
                XML_String = XML_String & "         <edb>" & XmlText(Tabela.Rows(0).Item(4)) & "</edb>" & vbNewLine
                XML_String = XML_String & "         </ppfTaxpayer>" & vbNewLine

                XML_String = XML_String & "         <name>" & XmlText(Tabela.Rows(0).Item(0)) & "</name>" & vbNewLine
                CompanyName = Tabela.Rows(0).Item(0)
                ' The account number is prefixed with "MK" and written without XmlText, so its
                ' value goes into the XML unchanged.
                XML_String = XML_String & "         <pca_bank_account>MK" & Tabela.Rows(0).Item(3) & "</pca_bank_account>" & vbNewLine


                ' Dates are written as day.month.year; for example, 1 March 2019 becomes
                ' 01.03.2019.
                XML_String = XML_String & "         <periodfrom>" & Format(Tabela.Rows(0).Item(1), "dd.MM.yyyy") & "</periodfrom>" & vbNewLine
                XML_String = XML_String & "         <periodto>" & Format(Tabela.Rows(0).Item(2), "dd.MM.yyyy") & "</periodto>" & vbNewLine
                XML_String = XML_String & "         <mail>" & XmlText(Tabela.Rows(0).Item(5)) & "</mail>" & vbNewLine
                XML_String = XML_String & "         <telefon>" & XmlText(Tabela.Rows(0).Item(6)) & "</telefon>" & vbNewLine
                XML_String = XML_String & "         <comment>" & XmlText(Tabela.Rows(0).Item(7)) & "</comment>" & vbNewLine
                XML_String = XML_String & vbNewLine


                For I = 0 To Tabela.Rows.Count - 1

                    XML_String = XML_String & "<calculation_detail>" & vbNewLine
                    ' row_id is one-based: the first table row (I = 0) is written as 1.
                    XML_String = XML_String & "         <row_id>" & I + 1 & "</row_id>" & vbNewLine

                    XML_String = XML_String & "         <embg>" & XmlText(Tabela.Rows(I).Item(8)) & "</embg>" & vbNewLine
                    XML_String = XML_String & "         <name>" & XmlText(Tabela.Rows(I).Item(9)) & "</name>" & vbNewLine
                    XML_String = XML_String & "         <surname>" & XmlText(Tabela.Rows(I).Item(10)) & "</surname>" & vbNewLine

                    ' The municipality, income type, subtype, gross amount and payment method
                    ' (items 11 to 15) are concatenated directly, without XmlText.
                    XML_String = XML_String & "         <parMunicipality><municipality_code>" & Tabela.Rows(I).Item(11) & "</municipality_code></parMunicipality>" & vbNewLine
                    XML_String = XML_String & "         <type_income><code>" & Tabela.Rows(I).Item(12) & "</code></type_income>" & vbNewLine
                    XML_String = XML_String & "         <subtype_income><code>" & Tabela.Rows(I).Item(13) & "</code></subtype_income>" & vbNewLine

                    XML_String = XML_String & "         <grossIncome>" & Tabela.Rows(I).Item(14) & "</grossIncome>" & vbNewLine
                    XML_String = XML_String & "         <type_payment><ptpCode>" & Tabela.Rows(I).Item(15) & "</ptpCode></type_payment>" & vbNewLine
                    XML_String = XML_String & "         <bankAccount>" & XmlText(Tabela.Rows(I).Item(16)) & "</bankAccount>" & vbNewLine

                    ' The payment date is optional; a null PDD_PrihodDatum omits the paymentdate
                    ' element rather than writing an empty one.
                    If IsDBNull(Tabela.Rows(I).Item(17)) = False Then
                        XML_String = XML_String & "         <paymentdate>" & Format(Tabela.Rows(I).Item(17), "dd.MM.yyyy") & "</paymentdate>" & vbNewLine
                    End If

                    XML_String = XML_String & "</calculation_detail>" & vbNewLine

                Next

                XML_String = XML_String & "</ujp_ppf_acc_calc>"
            End If

            Dim path As String
            Dim sw As StreamWriter


            ' The file name comes from the firm name with invalid file-name characters replaced: a
            ' firm named "A/B" gives E-PDD_A_B.xml in the chosen folder.
            path = FolderPath + "\" + "E-PDD_" + FileNameText(CompanyName) + ".xml"

            ' Append is False, so an existing file with the same name is overwritten;
            ' Encoding.UTF8 also writes a byte-order mark before the content.
            sw = New StreamWriter(path, False, System.Text.Encoding.UTF8)
            ' The StreamWriter constructor has already created the file, so this check passes
            ' whenever construction succeeded.
            If File.Exists(path) Then
                sw.Write(XML_String)
                sw.Close()
                _xmlKreiran = True
            End If
            End Using

        Catch ex As Exception
            ' Any failure in the dialog, the query or the write is shown in full, and the export
            ' ends with _xmlKreiran False.
            MsgBox(ex.ToString())
        End Try

    End Sub

    Private Function XmlText(ByVal vlera As Object) As String
        ' Convert.ToString turns DBNull into an empty string, and Escape replaces <, >, &, quote
        ' and apostrophe with XML entities, so a value like "A&B" becomes "A&amp;B".
        Return System.Security.SecurityElement.Escape(Convert.ToString(vlera))
    End Function

    Private Function FileNameText(ByVal emri As String) As String
        ' Each character that the platform forbids in file names is replaced with an underscore in
        ' turn.
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            emri = emri.Replace(c, "_"c)
        Next
        Return emri
    End Function


    Private Sub btn_XML_Click(sender As System.Object, e As System.EventArgs) Handles btn_XML.Click
        ' OldFID selects which stored record set is exported.
        _Krijo_XML(OldFID)
        If _xmlKreiran Then
            MsgBox("XML - File е креиран во избраниот Фолдер , преку системот на Е-ПДД ќе можете да го прикачете на системот за автоматско пополнување на Е-ПДД", MsgBoxStyle.OkOnly, "XML EXPORT")
        End If
    End Sub

    Private Sub c_datado_Leave(sender As System.Object, e As System.EventArgs) Handles c_datado.Leave

        ' Leaving the end-date field reloads the income-type list: dates after 31.12.2018 use the
        ' 2019 list and earlier dates use the older list.
        Dim proba1 As Date = CDate(c_datado.Value)
        Dim proba2 As Date = CDate("31.12.2018")
        ' Type and subtype are cleared first, so a selection from the other list cannot stay
        ' behind.
        c_pdd_tip.Value = Nothing
        c_subtip.Value = Nothing
        If proba1 > proba2 Then
            mbush_c_tip_PDD_2019()
        Else
            mbush_c_tip_PDD()
        End If

    End Sub

    Private Sub chk_Vraboteni_CheckStateChanged(sender As Object, e As EventArgs) Handles chk_Vraboteni.CheckStateChanged
        If chk_Vraboteni.Checked = True Then
            mbush_c_embg(CStr(C_firma.Value))
        Else
            ' The integer 0 becomes the string "0", which the numeric comparison in mbush_c_embg
            ' treats as "no firm filter".
            mbush_c_embg(0)
        End If
    End Sub


    Sub mbush_c_embg(ByVal vetfir As String)
        Dim DT1 As DataSet
        Dim combo_filter As IComboFilter
        Dim sqlCommand As String
        ' With Option Strict off, vetfir is compared as a number; "0" selects the query that lists
        ' active employees of all firms, and any other ID limits the list to that firm.
        If vetfir = 0 Then
            ' Only employees without a termination date are listed, and GROUP BY gives one row per
            ' EMBG even when the same person appears under several firms.
            sqlCommand = " SELECT plt_vraboteni.Vrb_EMBG, concat(plt_vraboteni.Vrb_EMBG , '  -  ' , plt_vraboteni.Vrb_Emri, '  ' , plt_vraboteni.Vrb_Mbiemri) AS EMRI, plt_firma.Firma_Emri FROM plt_vraboteni , plt_firma WHERE plt_vraboteni.Vrb_Firma = plt_firma.Firma_ID  AND  plt_vraboteni.Vrb_Data_Prestanok IS NULL GROUP BY plt_vraboteni.Vrb_EMBG "
        Else
            sqlCommand = " SELECT plt_vraboteni.Vrb_EMBG, concat(plt_vraboteni.Vrb_EMBG , '  -  ' , plt_vraboteni.Vrb_Emri, '  ' , plt_vraboteni.Vrb_Mbiemri) AS EMRI, plt_firma.Firma_Emri FROM plt_vraboteni , plt_firma WHERE plt_vraboteni.Vrb_Firma = plt_firma.Firma_ID  AND  plt_vraboteni.Vrb_Data_Prestanok IS NULL and 	plt_vraboteni.Vrb_Firma = @vetfir GROUP BY plt_vraboteni.Vrb_EMBG "
        End If


        DT1 = New DataSet
        Try
            Using conn As New MySqlConnection(sqlserver)
            Dim da As MySqlDataAdapter
            conn.Open()
            Dim cmd As New MySqlCommand

            DT1.Clear()

            da = New MySqlDataAdapter(sqlCommand, conn)
            da.SelectCommand.Parameters.AddWithValue("@vetfir", vetfir)
            da.Fill(DT1, "TABELA")
            conn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.ToString())
            Exit Sub
        End Try


        ' DataMember "" binds to the DataSet's first table, which is "TABELA" filled above.
        c_embg.DataSource = DT1
        c_embg.DataMember = ""

        c_embg.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_embg.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        c_embg.ValueMember = "Vrb_EMBG"
        c_embg.DisplayMember = "Vrb_EMBG"
        c_embg.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' The EMBG column stays as the value and display member but is hidden in the drop-down,
        ' because column 1 already shows the EMBG together with the name.
        c_embg.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_embg.DisplayLayout.Bands(0).Columns(0).Header.Caption = "ЕМБГ"
        c_embg.DisplayLayout.Bands(0).Columns(1).Width = 300

        c_embg.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име/Презиме"
        c_embg.DisplayLayout.Bands(0).Columns(2).Width = 300
        c_embg.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Субјект"

        c_embg.MaxDropDownItems = 20

        ' Filtering while typing works on the combined EMRI text, so the user can search by EMBG
        ' or by name.
        combo_filter = New IComboFilter(c_embg, "EMRI")


    End Sub



    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click


        ' Regress rows are generated only when both a firm and a positive gross amount are
        ' entered.
        If C_firma.Value > 0 AndAlso t_bruto_regres.Value > 0 Then
            Krijo_regress(CDbl(t_bruto_regres.Value), C_firma.Value)
        End If

    End Sub

    Sub Krijo_regress(ByVal VleraBruto As Double, ByVal firma As Integer)

        Dim Baza, Oblast As Double
        Dim datatabela2 As DataTable

        Dim sqlCommand, EDB As String
        Dim Smetka As String

        Dim VleraOdbitenDanok, VleDanok, Neto, Bruto, Osn_Doh As Double

        ' Qualifying employees belong to the firm, have no termination date and were hired more
        ' than 180 days ago, with one row per EMBG.
        sqlCommand = " SELECT plt_vraboteni.Vrb_Emri, plt_vraboteni.Vrb_Mbiemri, plt_vraboteni.Vrb_Opstina, plt_vraboteni.Vrb_Smetka, plt_vraboteni.Vrb_EMBG FROM plt_vraboteni WHERE plt_vraboteni.Vrb_Firma = " & firma & " AND plt_vraboteni.Vrb_Data_Prestanok is null AND DATEDIFF(now(),plt_vraboteni.Vrb_Data_Vrab) > 180 GROUP BY plt_vraboteni.Vrb_EMBG"


        datatabela2 = New DataTable
        Try

            Using conn As New MySqlConnection(sqlserver)
            Dim da As MySqlDataAdapter

            conn.Open()
            Dim cmd As New MySqlCommand

            datatabela2.Clear()

            da = New MySqlDataAdapter(sqlCommand, conn)
            da.Fill(datatabela2)
            conn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.ToString())
        End Try


        Dim NacinIsp As String = "00001"
        Dim ImeV As String = ""
        Dim PrezimeV As String = ""
        Dim opstina As String = ""
        Smetka = ""
        ' The payment method, income type and subtype codes are fixed, so every generated row gets
        ' the same values.
        Dim vidpDD As String = "T1"
        Dim podvidPDD As String = "1007"
        Oblast = 0.0
        Baza = 10
        VleDanok = 0.0
        Neto = 0.0


        If datatabela2.Rows.Count > 0 Then
            For i = 0 To datatabela2.Rows.Count - 1

                ImeV = datatabela2.Rows(i).Item(0)
                PrezimeV = datatabela2.Rows(i).Item(1)
                opstina = datatabela2.Rows(i).Item(2)
                Smetka = datatabela2.Rows(i).Item(3)
                ' EDB receives the Vrb_EMBG column, and it is passed to _snimi in the slot after
                ' the header fields.
                EDB = datatabela2.Rows(i).Item(4)
                Bruto = 0.0
                Osn_Doh = 0.0
                VleraOdbitenDanok = 0.0
                VleDanok = 0.0
                Neto = 0.0

                ' Every employee gets the same gross amount from the form.
                Bruto = CDbl(t_bruto_regres.Value)

                ' With Oblast 0 and Baza 10, and before rumb is applied, a gross of 1000 gives a
                ' base of 1000, a tax of 100 and a net of 900.
                Osn_Doh = rumb(Bruto - (Oblast / 100) * Bruto)
                VleDanok = rumb((Baza / 100) * Osn_Doh)
                Neto = rumb(Bruto - VleDanok)

                ' With Oblast 0 this is always 0, because the base equals the gross.
                VleraOdbitenDanok = Bruto - Osn_Doh


                Call _snimi(C_firma.Value, C_firma.Text, c_dataOd.Value, c_datado.Value, C_zirosmetka.Text, t_edb.Text, t_email.Text, t_konttel.Text, t_zabaleska.Text, EDB, ImeV, PrezimeV, opstina, NacinIsp, Smetka, vidpDD, podvidPDD, c_data_Prihod.Value, Bruto, 0, 0, VleDanok, Neto, NewFID, Baza, Oblast)

            Next

            ' The grid is refreshed with the same NewFID that every generated row was saved under.
            mbush_DG_Filter(NewFID)
            MsgBox("Генерирани се Е-ПДД за сите вработени во претпријатието" & vbNewLine & "Оние вработени кои не го исполнуваат условот имате можност да ги избришете од листа на Е-ПДД" & vbNewLine & "Или да додадете други вработени", vbCritical + vbOKOnly, "ВНИМАНИЕ")

        End If


    End Sub


    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles btn_trez_Nalozi.Click

        Dim FolioBR As String = ""


        Dim MyForm_SifraTextVnes As Par_Input_Custom = New Par_Input_Custom
        Dim Opis_Vnes As String = ""


        Dim Doc_TIP As String = ""
        Dim datum As String = ""
        ' The prompt language follows _gjuha(); any value other than "mk" or "sq" leaves both
        ' prompt texts empty.
        Select Case _gjuha()
            Case = "mk"

                Doc_TIP = "Ве молиме напишете ФОЛИО БРОЈ : "
                datum = "Ве молиме напишете ФОЛИО БРОЈ : "
            Case = "sq"

                Doc_TIP = "Ju lutemi vendosni Nr. e Folios: "
                datum = "Ju lutemi vendosni Nr. e Folios: "

        End Select

        ' The default folio number comes from My.Settings.Prg_PLT_FolioBr; unless the dialog is
        ' cancelled, order 62 is built before order 70, each with FolioBR.
        If MyForm_SifraTextVnes.ShowDialog(Doc_TIP, datum, My.Settings.Prg_PLT_FolioBr, FolioBR, False) <> Windows.Forms.DialogResult.Cancel Then

            Krijo_Nalog_62(FolioBR)
            Krijo_Nalog_70(FolioBR)

        End If

    End Sub


    ''' <summary>
    ''' Returns the next request number for a firm and date: the highest stored Trz_Baranje plus
    ''' one, or 1 when none exists. For example, existing numbers 1, 2 and 3 sort descending so 3
    ''' comes first, and the result is 4.
    ''' </summary>
    Function baranjeinsert(ByVal firma As Integer, ByVal data As Date) As Integer
        Dim DT As DataTable
        Dim sqlCommand As String = " SELECT plt_g_trezor.Trz_Baranje FROM plt_g_trezor WHERE  plt_g_trezor.Trz_FirmaID = " & firma & " AND plt_g_trezor.Trz_Datum = '" & Format(data, "yyyy-MM-dd") & "'  ORDER BY plt_g_trezor.Trz_Baranje DESC "

        DT = New DataTable
        Try
            Using conn As New MySqlConnection(sqlserver)
            Dim da As MySqlDataAdapter

            conn.Open()
            Dim cmd As New MySqlCommand

            DT.Clear()

            da = New MySqlDataAdapter(sqlCommand, conn)
            da.Fill(DT)
            conn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.ToString())
        End Try

        ' A failed query also leaves the table empty, so the result in that case is 1 as well.
        If DT.Rows.Count = 0 Then
            Return 1
        Else
            Return DT.Rows(0).Item(0) + 1
        End If


    End Function

End Class
