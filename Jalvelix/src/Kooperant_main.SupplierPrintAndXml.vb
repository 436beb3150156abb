' Event handlers for the supplier form: opening the compensation dialog from grid DG3, building
' SQL text for the MatEX_Prodazba_Print report dialog, re-running the supplier search, and
' exporting one supplier's data as an XML file. Every report and export is filtered by the year in
' c_viti and the month in c_muaji, and most also by the article in c_art and the unit in
' cmb_ProdMesto. Text values are escaped through SqlText before they go inside quotes. Numeric
' values are joined unquoted. Option Compare Text makes every string comparison in this file
' case-insensitive, including the language checks at the end.
Option Compare Text

Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column 4 of the current row must hold a numeric client ID. The dialog gets the selected
    ''' period, the article and that ID, and DG3 is reloaded only after the modal dialog closes, so
    ''' any edits made there show at once.
    ''' </summary>
    Private Sub DG3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG3.DoubleClick
        If DG3.CurrentRow Is Nothing Then Exit Sub
        If IsNumeric(DG3.Item(4, DG3.CurrentRow.Index).Value) Then
            Dim Kap As New Kooperant_kompenzacii
            Kap.Par_Mesec = c_muaji.Value
            Kap.Par_Godina = c_viti.Value
            Kap.Par_Artikal = c_art.Value
            Kap.Par_KlientID = DG3.Item(4, DG3.CurrentRow.Index).Value
            Kap.ShowDialog()
            mbushDG3(c_viti.Value, c_muaji.Value, c_art.Value)
        End If
    End Sub

    ''' <summary>
    ''' Prints the compensation totals for the selected year and month across all articles.
    ''' Kompenzim_Vlera is summed per Kompenzim_KlientID and joined to kat_koop for the name and
    ''' place.
    ''' </summary>
    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click
        Dim rikthim As New MatEX_Prodazba_Print
        rikthim.Par_llojPrint = "Kooperant_Odbitoci"
        ' Year and month are placed unquoted in the SQL, so the text relies on both controls
        ' holding numbers.
        rikthim.Par_RPT_SQL = "SELECT Klient_Emri, Klient_Mbiemri, Klient_Vendi, SUM(Kompenzim_Vlera)  as VLERA, Kompenzim_KlientID, Kompenzim_Viti, Kompenzim_Muaji   FROM kat_kompenzim , kat_koop WHERE Kompenzim_KlientID = Klient_ID AND Kompenzim_Viti = " & c_viti.Value & " and Kompenzim_Muaji = " & c_muaji.Value & " GROUP BY Kompenzim_KlientID ORDER BY Kompenzim_KlientID ASC"
        rikthim.ShowDialog()
    End Sub

    Private Sub UltraButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton6.Click
        Shtyp_Poedinecno()
    End Sub

    ''' <summary>
    ''' Prints one supplier's monthly sheet. It exits unless t_id_kooperant holds a number, and that
    ''' number is then used through CLng, so only a Long reaches the SQL.
    ''' </summary>
    Sub Shtyp_Poedinecno()
        If t_id_kooperant.Text = "" Or t_id_kooperant.Text = "" Then Exit Sub
        If Not IsNumeric(t_id_kooperant.Text) Then Exit Sub
        Dim koopID As Long = CLng(t_id_kooperant.Text)
        ' Article and unit go inside quotes, so they are escaped first. The numeric values are
        ' not.
        Dim art As String = SqlText(c_art.Value)
        Dim orgEd As String = SqlText(cmb_ProdMesto.Value)

        Dim rikthim As New MatEX_Prodazba_Print
        rikthim.Par_llojPrint = "Kooperant_Poedinecno"
        ' The ODB column sums this supplier's compensations for the same year, month and article.
        ' IFNULL turns a month with no compensation rows into 0 instead of NULL.
        rikthim.Par_RPT_SQL = "SELECT mat_koop.Koop_Godina, mat_koop.Koop_Mesec, mat_koop.Koop_Artikal, CONCAT('(',Koop_Koop_ID,') ', Klient_Emri, ' ' , Klient_Mbiemri) as EMRI, kat_koop.Klient_Emri_MK, kat_koop.Klient_Mbiemri_MK, kat_koop.Klient_Vendi, kat_koop.Klient_Vendi_MK, mat_koop.Koop_d1, mat_koop.Koop_d2, mat_koop.Koop_d3, mat_koop.Koop_d4, mat_koop.Koop_d5, mat_koop.Koop_d6, mat_koop.Koop_d7, mat_koop.Koop_d8, mat_koop.Koop_d9, mat_koop.Koop_d10, mat_koop.Koop_d11, mat_koop.Koop_d12, mat_koop.Koop_d13, mat_koop.Koop_d14, mat_koop.Koop_d15,  mat_koop.Koop_d16, mat_koop.Koop_d17, mat_koop.Koop_d18, mat_koop.Koop_d19, mat_koop.Koop_d20, mat_koop.Koop_d21, mat_koop.Koop_d22, mat_koop.Koop_d23, mat_koop.Koop_d24, mat_koop.Koop_d25, mat_koop.Koop_d26, mat_koop.Koop_d27, mat_koop.Koop_d28, mat_koop.Koop_d29, mat_koop.Koop_d30, mat_koop.Koop_d31, mat_koop.Koop_VkupnoLitri, mat_koop.Koop_Cena, mat_koop.Koop_OdbProc, mat_koop.Koop_OdbVlera,  IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & c_viti.Value & " AND Kompenzim_Muaji = " & c_muaji.Value & " AND Kompenzim_Art = '" & art & "' ),0) as ODB , art.Art_Emri" & _
            " FROM mat_koop , kat_koop, art WHERE mat_koop.Koop_Artikal = art.Art_NrIntern AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND  mat_koop.Koop_Koop_ID = " & koopID & " AND mat_koop.Koop_OrgEd = '" & orgEd & "' AND mat_koop.Koop_Godina = " & c_viti.Value & " AND mat_koop.Koop_Mesec = " & c_muaji.Value & " AND mat_koop.Koop_Artikal = '" & art & "'"

        ' The second query lists each compensation row (date, reason, value) only when the form
        ' shows a positive compensation total. Otherwise an empty string is passed.
        If t_v_kompenzim.Value > 0 Then
            rikthim.Par_RPT_SQL2 = "SELECT kat_kompenzim.Kompenzim_Data, kat_kompenzim.Kompenzim_Shkaku, kat_kompenzim.Kompenzim_Vlera FROM kat_kompenzim WHERE kat_kompenzim.Kompenzim_Viti = " & c_viti.Value & " And kat_kompenzim.Kompenzim_Muaji = " & c_muaji.Value & "  AND kat_kompenzim.Kompenzim_KlientID = " & koopID & " AND Kompenzim_Art = '" & art & "';"
        Else
            rikthim.Par_RPT_SQL2 = ""
        End If
        rikthim.ShowDialog()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string before escaping.
    ''' MySqlHelper.EscapeString then backslash-escapes quotes and backslashes, so O'Neil becomes
    ''' O\'Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value & "")
    End Function

    ''' <summary>
    ''' The editor button clears the line filter and immediately re-runs the search with the
    ''' remaining three filters.
    ''' </summary>
    Private Sub c_linija_Search_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_linija_Search.EditorButtonClick
        c_linija_Search.Value = ""
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    ''' <summary>
    ''' Leaving the line field re-runs the search, so typing a value takes effect without a separate
    ''' button.
    ''' </summary>
    Private Sub c_linija_Search_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_linija_Search.Leave
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    ''' <summary>
    ''' Same report query as Shtyp_Poedinecno, but without the supplier filter. It covers every
    ''' supplier of the selected unit, period and article, and never sends a detail query.
    ''' </summary>
    Private Sub UltraButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton7.Click
        Dim art As String = SqlText(c_art.Value)
        Dim orgEd As String = SqlText(cmb_ProdMesto.Value)
        Dim rikthim As New MatEX_Prodazba_Print
        rikthim.Par_llojPrint = "Kooperant_Poedinecno"
        rikthim.Par_RPT_SQL = "SELECT mat_koop.Koop_Godina, mat_koop.Koop_Mesec, mat_koop.Koop_Artikal, CONCAT('(',Koop_Koop_ID,') ', Klient_Emri, ' ' , Klient_Mbiemri) as EMRI, kat_koop.Klient_Emri_MK, kat_koop.Klient_Mbiemri_MK, kat_koop.Klient_Vendi, kat_koop.Klient_Vendi_MK, mat_koop.Koop_d1, mat_koop.Koop_d2, mat_koop.Koop_d3, mat_koop.Koop_d4, mat_koop.Koop_d5, mat_koop.Koop_d6, mat_koop.Koop_d7, mat_koop.Koop_d8, mat_koop.Koop_d9, mat_koop.Koop_d10, mat_koop.Koop_d11, mat_koop.Koop_d12, mat_koop.Koop_d13, mat_koop.Koop_d14, mat_koop.Koop_d15,  mat_koop.Koop_d16, mat_koop.Koop_d17, mat_koop.Koop_d18, mat_koop.Koop_d19, mat_koop.Koop_d20, mat_koop.Koop_d21, mat_koop.Koop_d22, mat_koop.Koop_d23, mat_koop.Koop_d24, mat_koop.Koop_d25, mat_koop.Koop_d26, mat_koop.Koop_d27, mat_koop.Koop_d28, mat_koop.Koop_d29, mat_koop.Koop_d30, mat_koop.Koop_d31, mat_koop.Koop_VkupnoLitri, mat_koop.Koop_Cena, mat_koop.Koop_OdbProc, mat_koop.Koop_OdbVlera,  IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & c_viti.Value & " AND Kompenzim_Muaji = " & c_muaji.Value & " AND Kompenzim_Art = '" & art & "'),0) as ODB , art.Art_Emri" & _
            " FROM mat_koop , kat_koop, art WHERE mat_koop.Koop_Artikal = art.Art_NrIntern AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND  mat_koop.Koop_OrgEd = '" & orgEd & "' AND mat_koop.Koop_Godina = " & c_viti.Value & " AND mat_koop.Koop_Mesec = " & c_muaji.Value & "  AND mat_koop.Koop_Artikal = '" & art & "' AND mat_koop.Koop_Artikal = '" & art & "';"
        rikthim.Par_RPT_SQL2 = ""
        rikthim.ShowDialog()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Clearing the ID returns the grid to the name/place/municipality/line search, since the ID is
    ''' not one of mbush_DG's arguments.
    ''' </summary>
    Private Sub t_ID_serch_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles t_ID_serch.EditorButtonClick
        t_ID_serch.Text = ""
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    ''' <summary>
    ''' Only numeric text triggers the ID lookup. Numeric text beyond Integer range makes CInt throw
    ''' here.
    ''' </summary>
    Private Sub t_ID_serch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ID_serch.Leave
        If IsNumeric(t_ID_serch.Text) Then mbush_DG_ID(CInt(t_ID_serch.Text))
    End Sub

    ''' <summary>
    ''' Needs a non-empty supplier ID. Its Value, together with year and month, is converted to
    ''' Integer when passed.
    ''' </summary>
    Private Sub UltraButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton8.Click
        If t_id_kooperant.Text = "" Then Exit Sub
        _Krijo_XML_Edinecen(c_viti.Value, c_muaji.Value, t_id_kooperant.Value)
    End Sub

    ''' <summary>
    ''' Asks for a folder, reads the supplier's row from kat_koop, builds the XML by string
    ''' concatenation and writes it as E-PDD_&lt;first name&gt;.xml, then shows a confirmation in
    ''' the user's language. Any exception anywhere in the method ends in a message box, not a
    ''' crash.
    ''' </summary>
    Sub _Krijo_XML_Edinecen(Godina As Integer, Mesec As Integer, Kooperant_ID As Integer)
        Try
            Dim Klient_Emri As String = ""
            Dim fbd As New FolderBrowserDialog
            fbd.RootFolder = Environment.SpecialFolder.DesktopDirectory
            fbd.ShowNewFolderButton = True
            Dim FolderPath As String = Nothing
            ' A cancelled folder dialog leaves FolderPath as Nothing, so the method ends before
            ' touching the database.
            If fbd.ShowDialog = DialogResult.OK Then
                Dim FileName As String = fbd.SelectedPath
                FolderPath = FileName
            Else
                FolderPath = Nothing
            End If
            ' Under VB string comparison Nothing equals "", so an empty selected path also exits
            ' here.
            If FolderPath = Nothing Then Exit Sub

            ' Despite its name, this variable accumulates the XML text, starting with a
            ' declaration that matches the UTF-8 writer below.
            Dim sql As String = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & vbNewLine


            Dim KomandaSQL As MySql.Data.MySqlClient.MySqlConnection
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

            Dim dta As New DataTable
            KomandaSQL = New MySql.Data.MySqlClient.MySqlConnection
            KomandaSQL.ConnectionString = My.Settings.DBConnStr
            KomandaSQL.Open()
            Dim sSQL As String = "SELECT Klient_Emri, Klient_Mbiemri,  Klient_Vendi, Klient_Opshtina,  Klient_NrTatimor, Klient_ZiroLlog1" & _
                " FROM kat_koop" & _
                " WHERE  kat_koop.Klient_ID = " & Kooperant_ID & ";"
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sSQL, KomandaSQL)
            dta.Clear()
            ' Finally closes the connection even when Fill throws. The exception then reaches the
            ' outer Catch.
            Try
            da.Fill(dta)
            Finally
            KomandaSQL.Close()
            End Try

            ' The date text is parsed by CDate under the current culture. For example, Mesec 2
            ' gives "01.2." & Godina, so LDOM becomes the first of March minus one day, the 28th
            ' or 29th depending on the year.
            Dim mesecDate As Date = CDate("01." & Mesec & "." & Godina)
            ' The period end is the last day of the month.
            Dim LDOM As Date = mesecDate.AddMonths(1).AddDays(-1)


            ' A file is written only when exactly one supplier row matches. With zero or several
            ' rows nothing is written and the confirmation message below does not appear.
            If dta.Rows.Count = 1 Then
                sql &= "<ujp_ppf_acc_calc>" & vbNewLine
                sql &= "         <ppfTaxpayer>" & vbNewLine
                ' Company values come from My.Settings. Only the name is escaped with
                ' SecurityElement.Escape. The tax number, account, mail and phone are inserted as
                ' they are.
                sql &= "         <edb>" & My.Settings.Firma_EDB & "</edb>" & vbNewLine
                sql &= "         </ppfTaxpayer>" & vbNewLine
                sql &= "         <name>" & System.Security.SecurityElement.Escape(My.Settings.Firma_Emri & "") & "</name>" & vbNewLine
                ' The first name is kept separately because it also becomes part of the output
                ' file name.
                Klient_Emri = dta.Rows(0).Item(0)
                ' The literal "MK" is prepended to the stored account number.
                sql &= "         <pca_bank_account>MK" & My.Settings.Firma_Ziro1 & "</pca_bank_account>" & vbNewLine

                ' Both period bounds use day.month.year with two-digit day and month.
                sql &= "         <periodfrom>" & Format(mesecDate, "dd.MM.yyyy") & "</periodfrom>" & vbNewLine
                sql &= "         <periodto>" & Format(LDOM, "dd.MM.yyyy") & "</periodto>" & vbNewLine
                sql &= "         <mail>" & My.Settings.Firma_email & "</mail>" & vbNewLine

                sql &= "         <telefon>" & My.Settings.Firma_Tel & "</telefon>" & vbNewLine
                sql &= "         <comment>   </comment>" & vbNewLine

                sql &= "" & vbNewLine
                sql &= "<calculation_detail>" & vbNewLine

                sql &= "         <row_id>1</row_id>" & vbNewLine
                ' Item indices follow the SELECT order: 4 is Klient_NrTatimor, 0 the name, 1 the
                ' surname, 3 Klient_Opshtina and 5 Klient_ZiroLlog1.
                sql &= "         <embg>" & dta.Rows(0).Item(4) & "</embg>" & vbNewLine
                sql &= "         <name>" & System.Security.SecurityElement.Escape(dta.Rows(0).Item(0) & "") & "</name>" & vbNewLine
                sql &= "         <surname>" & System.Security.SecurityElement.Escape(dta.Rows(0).Item(1) & "") & "</surname>" & vbNewLine
                sql &= "         <parMunicipality><municipality_code>" & System.Security.SecurityElement.Escape(dta.Rows(0).Item(3) & "") & "</municipality_code></parMunicipality>" & vbNewLine
                sql &= "         <type_income><code>T4</code></type_income>" & vbNewLine
                sql &= "         <subtype_income><code>4002</code></subtype_income>" & vbNewLine
                ' Gross income comes from the form's t_v_gjithsejt_pages field, passed through
                ' rumb, not from the query. It therefore reflects whatever figures the form
                ' currently shows.
                sql &= "         <grossIncome>" & Funkcionet_Perbashketa.rumb(t_v_gjithsejt_pages.Value) & "</grossIncome>" & vbNewLine
                sql &= "         <type_payment><ptpCode>00001</ptpCode></type_payment>" & vbNewLine
                sql &= "         <bankAccount>" & dta.Rows(0).Item(5) & "</bankAccount>" & vbNewLine
                sql &= "</calculation_detail>" & vbNewLine

                sql &= "</ujp_ppf_acc_calc>"

                ' The file is opened with append set to False, so an earlier export for a supplier
                ' with the same first name is overwritten.
                Dim pathFileTXT As String = FolderPath & "\E-PDD_" & Klient_Emri & ".xml"
                Dim outFileTxT As New IO.StreamWriter(pathFileTXT, False, System.Text.Encoding.UTF8)
                If IO.File.Exists(pathFileTXT) Then
                    outFileTxT.Write(sql)
                    outFileTxT.Close()
                End If
            End If
            If dta.Rows.Count <> 1 Then Exit Sub

            ' Because of Option Compare Text, "MK" matches "mk" too. "tr" shows the same text as
            ' "sq", and any other code falls back to the same message as "mk".
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                MsgBox("XML - File е креиран во избраниот Фолдер , преку системот на Е-ПДД ќе можете да го прикачете на системот за автоматско пополнување на Е-ПДД", vbOKOnly, "XML EXPORT")
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                MsgBox("XML - Fajli është i krijuar dhe mund nëpërmes sistemit të E-PDD të bëni Import ", vbOKOnly, "XML EXPORT")
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                MsgBox("XML - Fajli është i krijuar dhe mund nëpërmes sistemit të E-PDD të bëni Import ", vbOKOnly, "XML EXPORT")
            Else
                MsgBox("XML - File е креиран во избраниот Фолдер , преку системот на Е-ПДД ќе можете да го прикачете на системот за автоматско пополнување на Е-ПДД", vbOKOnly, "XML EXPORT")
            End If
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown to the user.
            MsgBox(ex.ToString)
        End Try
    End Sub


End Class
