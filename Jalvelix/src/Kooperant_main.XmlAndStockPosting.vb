' Builds the monthly cooperant reports and postings for one org unit, year, month and article, all
' read from the form's cmb_ProdMesto, c_viti, c_muaji and c_art controls. It opens a print preview
' of per-cooperant monthly totals and writes an XML file with each cooperant's net amount. It also
' reposts the month's purchases as stock-in lines and shows per-client compensation sums in DG3.
' Reposting must run delete-then-insert through _incizo_ne_MAT so an earlier posting for the same
' month is replaced rather than duplicated. Option Compare Text makes string comparisons such as
' _gjuha() = "mk" ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.IO

Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form

    Private Sub UltraButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        Dim PrintForm As New MatEX_Prodazba_Print
        PrintForm.Par_llojPrint = "Kooperant_Mesecno"

        ' Groups by cooperant and returns total liters (KOL), value as liters times price (VRED)
        ' and summed deductions (ODBVLR). ODB is a correlated subquery over compensations for the
        ' same cooperant, year, month and article, with IFNULL giving 0 when there are none. For
        ' example, 100 L at 30 gives VRED 3000. Year and month pass through CInt, and the text
        ' values are escaped before being concatenated.
        PrintForm.Par_RPT_SQL = "SELECT CONCAT(Klient_Emri,' ', Klient_Mbiemri,'-', Klient_Vendi) as EMRI, SUM(mat_koop.Koop_VkupnoLitri) as KOL, SUM(Koop_VkupnoLitri * Koop_Cena) as VRED, sum(Koop_OdbVlera) as ODBVLR ," & _
                                " IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & CInt(c_viti.Value) & " AND Kompenzim_Muaji = " & CInt(c_muaji.Value) & " AND Kompenzim_Art = '" & MySqlHelper.EscapeString(c_art.Value & "") & "'),0) as ODB " & _
                                ", mat_koop.Koop_Godina, mat_koop.Koop_Mesec" & _
                                " FROM mat_koop , kat_koop WHERE mat_koop.Koop_OrgEd = '" & MySqlHelper.EscapeString(cmb_ProdMesto.Value & "") & "' AND mat_koop.Koop_Godina = " & CInt(c_viti.Value) & " AND mat_koop.Koop_Mesec = " & CInt(c_muaji.Value) & " AND mat_koop.Koop_Artikal = '" & MySqlHelper.EscapeString(c_art.Value & "") & "'  AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID GROUP BY mat_koop.Koop_Koop_ID "

        PrintForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Asks for a target folder, queries each cooperant's net amount for the period and writes the
    ''' result as an XML file named after the first row's tax number.
    ''' </summary>
    Sub _Krijo_XML(ByVal OE As String, ByVal Godina As Integer, ByVal Mesec As Integer)
        Try
            Dim FirmaEmriii As String = ""
            Dim fbd As New FolderBrowserDialog

            fbd.RootFolder = Environment.SpecialFolder.DesktopDirectory
            fbd.ShowNewFolderButton = True
            Dim PathFolder As String = Nothing

            If fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Path As String = fbd.SelectedPath
                PathFolder = Path
            Else
                PathFolder = Nothing
            End If
            ' Cancelling the dialog leaves PathFolder as Nothing. In VB an empty string also
            ' equals Nothing, so in that case no query runs, no file is written and no message is
            ' shown.
            If PathFolder = Nothing Then
            Else
                Dim XMLfile As String
                XMLfile = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " standalone=" & Chr(34) & "yes" & Chr(34) & "?>" & vbCrLf

                Dim Sqll As String
                Dim dbCon As New MySqlConnection
                Dim dbDa As MySqlDataAdapter
                Dim dt_ As New DataTable
                Dim DataNga_ As Date
                Dim DataDeri_ As Date

                dbCon.ConnectionString = My.Settings.DBConnStr
                dbCon.Open()
                ' Column 4 is gross minus deductions minus compensations. For example, 2000 L at
                ' 25 is 50000; with deductions of 3000 and compensation of 2000 the result is
                ' 45000. The loop below reads the six columns by position, so their order here
                ' must not change.
                Sqll = "SELECT kat_koop.Klient_NrTatimor, kat_koop.Klient_Emri, kat_koop.Klient_Mbiemri, kat_koop.Klient_Opshtina, SUM(Koop_VkupnoLitri * Koop_Cena) - (sum(Koop_OdbVlera) + IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & Godina & " AND Kompenzim_Muaji = " & Mesec & "  AND Kompenzim_Art = @Art),0)), kat_koop.Klient_ZiroLlog1 " & _
                            " FROM kat_koop , mat_koop WHERE mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND mat_koop.Koop_Mesec = " & Mesec & " AND mat_koop.Koop_Godina = " & Godina & " AND mat_koop.Koop_OrgEd = @OE AND mat_koop.Koop_Artikal = @Art GROUP BY mat_koop.Koop_Koop_ID;"
                dbDa = New MySqlDataAdapter(Sqll, dbCon)
                ' Org unit and article are bound as parameters. Year and month are Integers, so
                ' concatenating them into the SQL yields plain numbers.
                dbDa.SelectCommand.Parameters.AddWithValue("@OE", OE)
                dbDa.SelectCommand.Parameters.AddWithValue("@Art", c_art.Value & "")
                dt_.Clear()
                dbDa.Fill(dt_)
                dbCon.Close()

                ' The export period runs from the first to the last day of the month. The string is
                ' parsed as day.month.year, so this depends on the current culture reading dates day
                ' first.
                DataNga_ = CDate("01." & Mesec & "." & Godina)
                ' Adding one month and subtracting a day gives the month's last day, whether the
                ' month has 28, 29, 30 or 31 days.
                DataDeri_ = DataNga_.AddMonths(1).AddDays(-1)

                ' With no rows only the XML declaration is written, and FirmaEmriii stays empty,
                ' so the file is named "E-PDD_.xml".
                If dt_.Rows.Count > 0 Then
                    XMLfile = XMLfile & "<ujp_ppf_acc_calc>" & vbCrLf
                    XMLfile = XMLfile & "         <ppfTaxpayer>" & vbCrLf
                    XMLfile = XMLfile & "         <edb>" & My.Settings.Firma_EDB & "</edb>" & vbCrLf
                    XMLfile = XMLfile & "         </ppfTaxpayer>" & vbCrLf
                    XMLfile = XMLfile & "         <name>" & System.Security.SecurityElement.Escape(My.Settings.Firma_Emri & "") & "</name>" & vbCrLf
                    ' Column 0 of the first row is Klient_NrTatimor, so the file name carries the
                    ' first cooperant's tax number, not a company name.
                    FirmaEmriii = dt_.Rows(0).Item(0)
                    ' The literal "MK" is prepended to the stored account number.
                    XMLfile = XMLfile & "         <pca_bank_account>MK" & My.Settings.Firma_Ziro1 & "</pca_bank_account>" & vbCrLf
                    XMLfile = XMLfile & "         <periodfrom>" & Format(DataNga_, "dd.MM.yyyy") & "</periodfrom>" & vbCrLf
                    XMLfile = XMLfile & "         <periodto>" & Format(DataDeri_, "dd.MM.yyyy") & "</periodto>" & vbCrLf
                    XMLfile = XMLfile & "         <mail>" & My.Settings.Firma_email & "</mail>" & vbCrLf
                    XMLfile = XMLfile & "         <telefon>" & My.Settings.Firma_Tel & "</telefon>" & vbCrLf
                    XMLfile = XMLfile & "         <comment>   </comment>" & vbCrLf
                    XMLfile = XMLfile & "" & vbCrLf

                    ' row_id is 1-based, so the first cooperant gets row_id 1.
                    For i As Integer = 0 To dt_.Rows.Count - 1 Step 1
                        XMLfile = XMLfile & "<calculation_detail>" & vbCrLf
                        XMLfile = XMLfile & "         <row_id>" & i + 1 & "</row_id>" & vbCrLf
                        ' The embg element is filled from Klient_NrTatimor, column 0 of the query.
                        XMLfile = XMLfile & "         <embg>" & dt_.Rows(i).Item(0) & "</embg>" & vbCrLf
                        XMLfile = XMLfile & "         <name>" & System.Security.SecurityElement.Escape(dt_.Rows(i).Item(1) & "") & "</name>" & vbCrLf
                        XMLfile = XMLfile & "         <surname>" & System.Security.SecurityElement.Escape(dt_.Rows(i).Item(2) & "") & "</surname>" & vbCrLf
                        XMLfile = XMLfile & "         <parMunicipality><municipality_code>" & System.Security.SecurityElement.Escape(dt_.Rows(i).Item(3) & "") & "</municipality_code></parMunicipality>" & vbCrLf
                        ' The income type, subtype and payment code below are the same constants
                        ' for every row.
                        XMLfile = XMLfile & "         <type_income><code>T4</code></type_income>" & vbCrLf
                        XMLfile = XMLfile & "         <subtype_income><code>4002</code></subtype_income>" & vbCrLf
                        ' The net amount is written via default string conversion, so its decimal
                        ' separator follows the current culture.
                        XMLfile = XMLfile & "         <grossIncome>" & dt_.Rows(i).Item(4) & "</grossIncome>" & vbCrLf
                        XMLfile = XMLfile & "         <type_payment><ptpCode>00001</ptpCode></type_payment>" & vbCrLf
                        XMLfile = XMLfile & "         <bankAccount>" & dt_.Rows(i).Item(5) & "</bankAccount>" & vbCrLf
                        XMLfile = XMLfile & "</calculation_detail>" & vbCrLf
                    Next

                    XMLfile = XMLfile & "</ujp_ppf_acc_calc>"

                End If

                Dim File As String = PathFolder & "\E-PDD_" & FirmaEmriii & ".xml"
                ' Passing False for append creates or truncates the file at once, so the existence
                ' check that follows finds it and the text is written. Encoding.UTF8 makes the
                ' writer emit a byte-order mark.
                Dim TextWriter As StreamWriter = New StreamWriter(File, False, System.Text.Encoding.UTF8)
                If System.IO.File.Exists(File) = True Then
                    TextWriter.Write(XMLfile)
                    TextWriter.Close()
                End If
            End If
            ' "tr" reuses the "sq" text, and any unrecognised language falls back to the same text
            ' as "mk".
            If PathFolder = Nothing Then
            ElseIf _gjuha() = "mk" Then
                MsgBox("XML - File е креиран во избраниот Фолдер , преку системот на Е-ПДД ќе можете да го прикачете на системот за автоматско пополнување на Е-ПДД", MsgBoxStyle.OkOnly, "XML EXPORT")
            ElseIf _gjuha() = "sq" Then
                MsgBox("XML - Fajli është i krijuar dhe mund nëpërmes sistemit të E-PDD të bëni Import ", MsgBoxStyle.OkOnly, "XML EXPORT")
            ElseIf _gjuha() = "tr" Then
                MsgBox("XML - Fajli është i krijuar dhe mund nëpërmes sistemit të E-PDD të bëni Import ", MsgBoxStyle.OkOnly, "XML EXPORT")
            Else
                MsgBox("XML - File е креиран во избраниот Фолдер , преку системот на Е-ПДД ќе можете да го прикачете на системот за автоматско пополнување на Е-ПДД", MsgBoxStyle.OkOnly, "XML EXPORT")
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton3.Click
        ' The control values are converted implicitly to String and Integer for the parameters.
        _Krijo_XML(cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value)
    End Sub

    ''' <summary>
    ''' Deleting first keeps a repeated posting from adding a second set of lines for the same
    ''' month. _INCIZO_NE_STAVKI takes month before year, so the arguments are passed in swapped
    ''' order on purpose.
    ''' </summary>
    Public Sub _incizo_ne_MAT(ByVal oeja As String, viti As Integer, muaji As Integer)
        Call DELETE_NE_MAT(oeja, viti, muaji)
        Call _INCIZO_NE_STAVKI(oeja, muaji, viti)
    End Sub

    Public Sub DELETE_NE_MAT(ByVal oeja As String, viti As Integer, muaji As Integer)
        Try
            Dim SqlQuery As String
            Dim Conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Cmd As New MySqlCommand

            ' A monthly posting is identified by org unit, document type "000555", document number
            ' equal to the month, and the year of the line date. The insert dates its lines the
            ' 27th of the same year, so this delete finds them.
            SqlQuery = "DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Pr1=@Mat_ST_IN_Pr1 AND Mat_ST_IN_TipDok=@Mat_ST_IN_TipDok AND  Mat_ST_IN_BrDok=@Mat_ST_IN_BrDok AND YEAR(Mat_ST_IN_Datum) = '" & viti & "' ;"

            Conn.Open()
            With Cmd
                .CommandText = SqlQuery
                .Connection = Conn
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", oeja)
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", "000555")
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", muaji)

                .ExecuteNonQuery()
            End With
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub


    Sub _INCIZO_NE_STAVKI(ByVal OEja As String, ByVal mesec As Integer, ByVal god As Integer)

        ' One timestamp is shared by every line of this posting as the record time.
        Dim Dataaa_DOK As Date = Now
        ' Lines are dated the 27th of the month, keeping YEAR() in the delete equal to god.
        Dim DataKalk As Date = CDate("27." & mesec & "." & god)
        ' The FID from Krijo_NewFID is reused for each line, tying the month's lines together.
        Dim FID_ As String = Krijo_NewFID()

        Dim SQLL As String

        ' Groups across all articles for the org unit and month, not only the one in c_art. Avg is
        ' the plain mean of the record prices, not weighted by liters.
        SQLL = "SELECT mat_koop.Koop_Artikal, Avg(mat_koop.Koop_Cena), Sum(mat_koop.Koop_VkupnoLitri) " & _
            "FROM " & vbTab & "mat_koop WHERE mat_koop.Koop_OrgEd = @OrgEd AND mat_koop.Koop_Godina = " & god & " AND mat_koop.Koop_Mesec = " & mesec & " GROUP BY mat_koop.Koop_Artikal ; "


        Try
            Dim dt As New DataTable
            Dim dbCon As New MySqlConnection(My.Settings.DBConnStr)
            Dim dbDa As MySqlDataAdapter
            dbCon.Open()
            dt.Clear()
            dbDa = New MySqlDataAdapter(SQLL, dbCon)
            dbDa.SelectCommand.Parameters.AddWithValue("@OrgEd", OEja)
            dbDa.Fill(dt)
            dbCon.Close()

            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1 Step 1
                    ' Each article becomes one line with Rbr i + 1, unit "KOL", quantity equal to
                    ' the summed liters, the average price in every price field, and amounts equal
                    ' to price times quantity; for example, 25 × 2000 gives 50000. Pr1 and
                    ' supplier come from cmb_ProdMesto, so a later DELETE_NE_MAT call must pass
                    ' the same org unit to match these lines. The invoice number is "99-" followed
                    ' by month, a slash and year.
                    Call Insert_Incizo_Stavki(cmb_ProdMesto.Value, mesec, "000555", cmb_ProdMesto.Value, "99-" & mesec & "/" & god, DataKalk, i + 1, dt.Rows(i).Item(0), "KOL", dt.Rows(i).Item(2), dt.Rows(i).Item(1), dt.Rows(i).Item(1), dt.Rows(i).Item(1), dt.Rows(i).Item(1), dt.Rows(i).Item(1) * dt.Rows(i).Item(2), dt.Rows(i).Item(1) * dt.Rows(i).Item(2), FID_, "V"c, My.Settings.App_user_id, Dataaa_DOK)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a single stock-in line using its own connection. Failures are shown in a message box
    ''' and do not stop the caller's loop.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal pr2 As String, ByVal brdok As Integer, ByVal tipdokID As String, ByVal dob As String, ByVal brfakt As String, ByVal S_data As Date, ByVal Mat_ST_IN_Rbr As Integer, ByVal Mat_ST_IN_Sifra As String, ByVal Mat_ST_IN_EdMera As String, ByVal Mat_ST_IN_Kol As Double, ByVal Mat_ST_IN_KCenaBezDDV As Double, ByVal Mat_ST_IN_KCenaSoDDV As Double, ByVal Mat_ST_IN_KEdinCenBezDDV As Double, ByVal Mat_ST_IN_KEdinCenaSoDDV As Double, ByVal Mat_ST_IN_KIznosBezDDV As Double, ByVal Mat_ST_IN_KIznosSoDDV As Double, ByVal Mat_ST_IN_FID As String, ByVal Mat_ST_IN_VI As Char, ByVal Mat_ST_IN_User As String, ByVal Mat_ST_IN_DataTimeRec As Date)
        Try
            Dim Cas As String
            Cas = Format(Now, "HH:mm:ss")
            Dim dbCon As New MySqlConnection(My.Settings.DBConnStr)
            Dim SQLL As String
            Dim Cmd As New MySqlCommand

            SQLL = "INSERT INTO mat_stavki_in ( Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Datum, " & _
                    " Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KCenaSoDDV, " & _
                    " Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, " & _
                    " Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_FID, Mat_ST_IN_VI " & _
                    " )  VALUES ( " & _
                    " @Mat_ST_IN_TipDok, @Mat_ST_IN_Pr1, @Mat_ST_IN_Dobavuvac, @Mat_ST_IN_BrDok, @Mat_ST_IN_BrFaktura, @Mat_ST_IN_Datum, " & _
                    " @Mat_ST_IN_Rbr, @Mat_ST_IN_Sifra, @Mat_ST_IN_EdMera, @Mat_ST_IN_Kol, @Mat_ST_IN_KCenaBezDDV, @Mat_ST_IN_KCenaSoDDV, " & _
                    " @Mat_ST_IN_KEdinCenBezDDV, @Mat_ST_IN_KIznosBezDDV, @Mat_ST_IN_KIznosSoDDV, " & _
                    " @Mat_ST_IN_User, @Mat_ST_IN_DataTimeRec, @Mat_ST_IN_FID, @Mat_ST_IN_VI " & _
                    " ) "

            dbCon.Open()
            With Cmd
                .CommandText = SQLL
                .Connection = dbCon
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)
                ' The current clock time, formatted as text, is spliced into the format string, so
                ' the stored line date is the given day combined with the time of the insert.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & Cas))
                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", Mat_ST_IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", Mat_ST_IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", Mat_ST_IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", Mat_ST_IN_Kol)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", NUmDec2(Mat_ST_IN_KCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", NUmDec2(Mat_ST_IN_KCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", NUmDec2(Mat_ST_IN_KEdinCenBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", NUmDec2(Mat_ST_IN_KIznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", NUmDec2(Mat_ST_IN_KIznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_FID", Mat_ST_IN_FID)
                .Parameters.AddWithValue("@Mat_ST_IN_VI", Mat_ST_IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", Mat_ST_IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", Mat_ST_IN_DataTimeRec)
                .ExecuteNonQuery()
            End With
            dbCon.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Reloads DG3 with each client's summed compensation for the given year, month and article,
    ''' and puts the grand total in v_dg3.
    ''' </summary>
    Sub mbushDG3(ByVal godina As Integer, ByVal muaji As Integer, ByVal shifra As String)
        Dim SqlQuery As String
        ' The grid is cleared first so each reload replaces the rows instead of appending to them.
        DG3.Rows.Clear()
        SqlQuery = "SELECT Klient_Emri, Klient_Mbiemri, Klient_Vendi, SUM(Kompenzim_Vlera), Kompenzim_KlientID " & _
                    " FROM kat_kompenzim , kat_koop WHERE Kompenzim_KlientID = Klient_ID AND Kompenzim_Viti = " & godina & _
                    " and Kompenzim_Muaji = " & muaji & _
                    " AND Kompenzim_Art = @Art GROUP BY Kompenzim_KlientID ORDER BY Kompenzim_KlientID ASC"

        Dim dt As New DataTable
        Dim Suma As Double = 0

        Try
            Dim dbCon As New MySqlConnection(My.Settings.DBConnStr)
            Dim dbDa As MySqlDataAdapter
            dbCon.Open()
            dbDa = New MySqlDataAdapter(SqlQuery, dbCon)
            dbDa.SelectCommand.Parameters.AddWithValue("@Art", shifra)
            dbDa.Fill(dt)
            dbCon.Close()

            If dt.Rows.Count > 0 Then
                For x As Integer = 0 To dt.Rows.Count - 1
                    ' A client whose SUM comes back as DBNull is not numeric, so the row is
                    ' skipped and adds nothing to Suma.
                    If IsNumeric(dt.Rows(x).Item(3)) Then
                        Dim r As Integer = DG3.Rows.Add()
                        DG3.Item(0, r).Value = dt.Rows(x).Item(0)
                        DG3.Item(1, r).Value = dt.Rows(x).Item(1)
                        DG3.Item(2, r).Value = dt.Rows(x).Item(2)
                        DG3.Item(3, r).Value = dt.Rows(x).Item(3)
                        Suma = Suma + dt.Rows(x).Item(3)
                        ' Column 4 holds the client ID that UltraButton5_Click reads back from the
                        ' selected row.
                        DG3.Item(4, r).Value = dt.Rows(x).Item(4)
                    End If
                Next
            End If
            Call setRowNumber(DG3)
            v_dg3.Value = Suma
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub

    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton5.Click
        ' Acts only when a row is selected and its column 4 holds a numeric client ID.
        If DG3.CurrentRow IsNot Nothing AndAlso IsNumeric(DG3.Item(4, DG3.CurrentRow.Index).Value) Then
            Dim kachi As New Kooperant_kompenzacii
            kachi.Par_Mesec = c_muaji.Value
            kachi.Par_Godina = c_viti.Value
            kachi.Par_Artikal = c_art.Value
            kachi.Par_KlientID = DG3.Item(4, DG3.CurrentRow.Index).Value
            kachi.ShowDialog()
            ' DG3 is reloaded after the dialog closes so that changed compensations appear in the
            ' grid and in the total.
            Call mbushDG3(c_viti.Value, c_muaji.Value, c_art.Value)
        End If
    End Sub
End Class
