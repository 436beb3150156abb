' Builds the yearly per-employee income statements for one firm, whose EDB is in t_EDB, from
' plt_pddgi rows in MySQL over a period set by the form's start and stop month and year fields.
' Each period boundary becomes the first day of a month. Incizo_TXT_Poed sums each employee's
' amounts into a fixed-width text file, and kthenumrin_puntor counts the distinct EMBGs filed
' under one code. The two buttons walk the rows on screen and, for each numeric EMBG, run the same
' report query to print it or save it as a PDF. Every query reads its connection string from the
' shared sqlserver value.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Drawing.Printing
Partial Public Class Plt_PDDGI_StavkiKomplet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets Button2 ask for the folder where the PDF files are written.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    ''' <summary>
    ''' Folder where Incizo_TXT_Poed writes GI_POED.TXT. It is never assigned here, so it must be
    ''' set before that method runs.
    ''' </summary>
    Dim DirEDB As String

    ''' <summary>
    ''' Writes one fixed-width line per employee to GI_POED.TXT, with the amounts summed over the
    ''' period. It reads the rows in a single query, then builds the whole text in memory before
    ''' writing.
    ''' </summary>
    Sub Incizo_TXT_Poed(ByVal datastart As DateTime, ByVal datatstop As DateTime)

        Dim sqltekst As String ''stringot za MySql
        Dim conn As MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        Dim par As String ''stringot do pateka kade sto treba da se snime podatocite 
        Dim myWriter As StreamWriter ''loklanata promenliva za pisuvanje
        Dim sodrzina As String = ""

        conn = New MySqlConnection
        dt = New DataTable

        ' Both arguments are overwritten, so the period always comes from the form's month and
        ' year fields. For example, start month 3 gives the string "01.3." followed by the year,
        ' which is converted to a DateTime using the current culture.
        datastart = "01." & Par_M_Start & "." & Par_G_Start
        datatstop = "01." & Par_M_Stop & "." & Par_G_Stop


        conn.ConnectionString = sqlserver
        Try
        conn.Open()
        ' Grouping by code and EMBG gives one row per employee and code. Column positions 0 to 7
        ' are what the padding loop below relies on.
        sqltekst = " SELECT plt_pddgi.pddgi_punSifra, plt_pddgi.pddgi_punEMBG, concat(plt_pddgi.pddgi_PunIme , ' ' , plt_pddgi.pddgi_PunPrezime) AS Emri, " & _
                   "Sum(plt_pddgi.pddgi_PunBruto), Sum(plt_pddgi.pddgi_PunOdbitoci), Sum(plt_pddgi.pddgi_PunDanOsl), " & _
                   "Sum(plt_pddgi.pddgi_PunPersDan), Sum(plt_pddgi.pddgi_PunNetoIsp) FROM plt_pddgi  WHERE " & _
                   "plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(datastart, "yyyy-MM-dd") & "' AND '" & Format(datatstop, "yyyy-MM-dd") & "'" & _
                   " GROUP BY plt_pddgi.pddgi_punSifra, plt_pddgi.pddgi_punEMBG "


        da = New MySqlDataAdapter(sqltekst, conn)
        ' Only the EDB is a bound parameter. The dates are written into the SQL as yyyy-MM-dd, and
        ' BETWEEN includes both the start and stop dates.
        da.SelectCommand.Parameters.AddWithValue("@edb", t_EDB.Text)
        dt.Clear()
        da.Fill(dt)
        Finally
        conn.Close()
        End Try


        For i = 0 To dt.Rows.Count - 1

            ' Each field is padded to a fixed width: 2, 13, 40, 10, 10, 7, 10 and 10 characters,
            ' 102 in all, followed by CR LF. PadLeft never truncates, so a code "5" becomes "05",
            ' but an over-long value shifts every later column to the right.
            sodrzina = sodrzina & dt.Rows(i)(0).ToString.PadLeft(2, "0") & dt.Rows(i)(1).ToString.PadLeft(13, "0") & dt.Rows(i)(2).ToString.PadRight(40, " ") & dt.Rows(i)(3).ToString.PadLeft(10, "0") & dt.Rows(i)(4).ToString.PadLeft(10, "0") & dt.Rows(i)(5).ToString.PadLeft(7, "0") & dt.Rows(i)(6).ToString.PadLeft(10, "0") & dt.Rows(i)(7).ToString.PadLeft(10, "0") & vbCr & vbLf

        Next
        par = DirEDB & "\GI_POED.TXT"
        ' Append is False, so an existing file is replaced. The text is written in the system's
        ' default ANSI code page.
        myWriter = New StreamWriter(par, False, System.Text.Encoding.Default)
        Try
        If System.IO.File.Exists(par) Then ''ako postoi fajlot
            myWriter.Write(sodrzina)
            myWriter.Close()


        End If
        Finally
            ' Ensures the file handle is released if writing throws. Closing a StreamWriter a
            ' second time has no effect.
            myWriter.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns how many distinct EMBGs have rows for the given firm and code in the period. It
    ''' returns 999 when there are none.
    ''' </summary>
    Function kthenumrin_puntor(ByVal edbja As String, ByVal shifraa As String, ByVal datstart As DateTime, ByVal datstop As DateTime) As Integer

        Dim sqltekst As String ''stringot za MySql
        Dim conn As MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        Dim datastart As DateTime
        Dim datatstop As DateTime
        conn = New MySqlConnection
        dt = New DataTable
        datastart = "01." & Par_M_Start & "." & Par_G_Start
        datatstop = "01." & Par_M_Stop & "." & Par_G_Stop

        conn.ConnectionString = sqlserver
        Try
        conn.Open()
        ' The query uses the datstart and datstop arguments, not the locals computed above.
        ' Grouping makes each distinct EMBG one row, so the row count is the result.
        sqltekst = " SELECT plt_pddgi.pddgi_punEMBG, plt_pddgi.pddgi_punSifra FROM plt_pddgi WHERE " & _
                  "plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punSifra = @sifra AND   " & _
                  "plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(datstart, "yyyy-MM-dd") & "' AND '" & Format(datstop, "yyyy-MM-dd") & "' GROUP BY plt_pddgi.pddgi_punEMBG, plt_pddgi.pddgi_punSifra "

        da = New MySqlDataAdapter(sqltekst, conn)
        da.SelectCommand.Parameters.AddWithValue("@edb", edbja)
        da.SelectCommand.Parameters.AddWithValue("@sifra", shifraa)
        dt.Clear()
        da.Fill(dt)
        Finally
        conn.Close()
        End Try
        ' Zero rows maps to 999. For example, 3 distinct EMBGs return 3, and none return 999.
        If dt.Rows.Count = 0 Then
            Return 999
        Else
            Return dt.Rows.Count
        End If

    End Function

    ''' <summary>
    ''' Opens the detail form for the EMBG in column 2 of the current row, then reloads the rows
    ''' once it closes.
    ''' </summary>
    Private Sub DG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG.DoubleClick

        If DG.Rows.Count > 1 Then
            ' An empty EMBG cell means there is nothing to open.
            If DG.Item(2, DG.CurrentRow.Index).Value = Nothing Then
                Exit Sub
            Else
                Dim Foprm As New Plt_PDDGI_TeDhenatDetalisht
                Foprm.Par_EDB = t_EDB.Text
                Foprm.Par_EMBG = DG.Item(2, DG.CurrentRow.Index).Value
                Foprm.par_NgaData = datastart
                Foprm.Par_DeriData = datastop
                ' ShowDialog blocks, so the reload below runs only after the detail form closes
                ' and then shows any changes made there.
                Foprm.ShowDialog()
                mbush_DG(datastart, datastop)
            End If
        End If


    End Sub


    ''' <summary>
    ''' Prints one statement per row whose column 2 holds a numeric EMBG, showing a progress form
    ''' while it runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim datstart As DateTime
        Dim datstop As DateTime


        ' Builds the same first-of-month dates as the other methods. Start month 3 becomes "1.3."
        ' followed by the year.
        datstart = "1." & Par_M_Start & "." & Par_G_Start
        datstop = "1." & Par_M_Stop & "." & Par_G_Stop


        Dim Formprogress As New frm_progress
        Formprogress.Show()

        Formprogress.progress(0, DG.Rows.Count - 1)
        For i = 0 To DG.Rows.Count - 1
            ' Rows without a numeric EMBG are skipped but still advance the progress bar.
            If IsNumeric(DG.Item(2, i).Value) Then

                ' Joins each monthly row to plt_pddgisifri to add the code's id and name as
                ' "shifra". It filters by firm, EMBG and period.
                Dim sqlcmd As String = "SELECT plt_pddgi.pddgi_PunMesec, plt_pddgi.pddgi_PunGodina, plt_pddgi.pddgi_PunIme, plt_pddgi.pddgi_PunPrezime, plt_pddgi.pddgi_PunBruto, " & _
                                      "plt_pddgi.pddgi_PunOdbitoci, plt_pddgi.pddgi_PunDanOsl, plt_pddgi.pddgi_PunPersDan, plt_pddgi.pddgi_PunNetoIsp, " & _
                                      "CONCAT(plt_pddgisifri.pddgi_sifra_Id,' ',plt_pddgisifri.pddgi_sifra_Emri) AS shifra, plt_pddgi.pddgi_Godina, plt_pddgi.pddgi_FirmaEDB, " & _
                                      "plt_pddgi.pddgi_FirmaNaziv, plt_pddgi.pddgi_Ulica, plt_pddgi.pddgi_Ulicabr,  plt_pddgi.pddgi_NaselenoMes, plt_pddgi.pddgi_punEMBG  " & _
                                      " FROM plt_pddgi , plt_pddgisifri  WHERE plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punEMBG = @embg" & _
                                      " AND plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(datstart, "yyyy-MM-dd") & "' AND '" & Format(datstop, "yyyy-MM-dd") & "'" & _
                                      " AND plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id "

                ' Each row gets a new report instance, so parameters added here never build up
                ' across iterations.
                Dim report3 = New Rpt_Plt_PDDGI_Edinecna
                report3.SQLRPT.ProviderName = "MySql.Data.MySqlClient"
                report3.SQLRPT.ConnectionString = sqlserver
                report3.SQLRPT.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text

                report3.SQLRPT.SelectCommand = sqlcmd
                report3.SQLRPT.Parameters.Add("@edb", DbType.String, t_EDB.Text)
                report3.SQLRPT.Parameters.Add("@embg", DbType.String, CStr(DG.Item(2, i).Value))


                Try
                    ' A new PrinterSettings targets the default printer. StandardPrintController
                    ' prints without a progress dialog.
                    Dim ps As New PrinterSettings
                    Dim PrintCon As New Drawing.Printing.StandardPrintController
                    Dim rpt As New Telerik.Reporting.InstanceReportSource
                    rpt.ReportDocument = report3
                    Dim rrs As New Telerik.Reporting.Processing.ReportProcessor

                    rrs.PrintController = PrintCon

                    rrs.PrintReport(rpt, ps)

                Catch ex As Exception
                    ' A failure shows a message and the loop moves on to the next row, so one bad
                    ' print does not stop the batch.
                    MsgBox("Проверете дали Принтерот е во ред", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End Try

            End If

            Formprogress.progress(i, DG.Rows.Count - 1)
            Formprogress.UltraProgressBar1.Text = "Ве Молиме Почекајте"
            ' Lets the progress form repaint while the loop holds the UI thread.
            Application.DoEvents()

        Next


        Formprogress.Hide()
        Formprogress.Dispose()

    End Sub
    ''' <summary>
    ''' Same loop as Button1, but each report is rendered to PDF and saved in a chosen folder
    ''' instead of printed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim datastart As DateTime
        Dim datastop As DateTime

        datastart = "1." & Par_M_Start & "." & Par_G_Start
        datastop = "1." & Par_M_Stop & "." & Par_G_Stop

        ' Nothing happens unless a folder is chosen.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim katalog As String = FolderBrowserDialog1.SelectedPath

            Dim Formprogress As New frm_progress
            Formprogress.Show()
            Formprogress.progress(0, DG.Rows.Count - 1)
            For i = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(2, i).Value) Then

                    Dim sqlcmd As String = "SELECT plt_pddgi.pddgi_PunMesec, plt_pddgi.pddgi_PunGodina, plt_pddgi.pddgi_PunIme, plt_pddgi.pddgi_PunPrezime, plt_pddgi.pddgi_PunBruto, " & _
                                         "plt_pddgi.pddgi_PunOdbitoci, plt_pddgi.pddgi_PunDanOsl, plt_pddgi.pddgi_PunPersDan, plt_pddgi.pddgi_PunNetoIsp, " & _
                                         "CONCAT(plt_pddgisifri.pddgi_sifra_Id,' ',plt_pddgisifri.pddgi_sifra_Emri) AS shifra, plt_pddgi.pddgi_Godina, plt_pddgi.pddgi_FirmaEDB, " & _
                                         "plt_pddgi.pddgi_FirmaNaziv, plt_pddgi.pddgi_Ulica, plt_pddgi.pddgi_Ulicabr,  plt_pddgi.pddgi_NaselenoMes, plt_pddgi.pddgi_punEMBG  " & _
                                         " FROM plt_pddgi , plt_pddgisifri  WHERE plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punEMBG = @embg" & _
                                         " AND plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(datastart, "yyyy-MM-dd") & "' AND '" & Format(datastop, "yyyy-MM-dd") & "'" & _
                                         " AND plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id "

                    Dim report3 = New Rpt_Plt_PDDGI_Edinecna
                    report3.SQLRPT.ProviderName = "MySql.Data.MySqlClient"
                    report3.SQLRPT.ConnectionString = sqlserver
                    report3.SQLRPT.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text

                    report3.SQLRPT.SelectCommand = sqlcmd
                    report3.SQLRPT.Parameters.Add("@edb", DbType.String, t_EDB.Text)
                    report3.SQLRPT.Parameters.Add("@embg", DbType.String, CStr(DG.Item(2, i).Value))


                    Try

                        Dim reportProcessor As New Telerik.Reporting.Processing.ReportProcessor

                        Dim deviceInfo As New Hashtable
                        Dim reportSource As New Telerik.Reporting.InstanceReportSource
                        reportSource.ReportDocument = report3
                        ' RenderReport runs the report's query and returns the PDF bytes together
                        ' with the file extension.
                        Dim result As Telerik.Reporting.Processing.RenderingResult = reportProcessor.RenderReport("PDF", reportSource, deviceInfo)
                        ' The file is named from column 3 plus the extension. Two rows with the
                        ' same column 3 value write to the same file, and the later one wins.
                        Dim fileName As String = DG.Item(3, i).Value & "." & result.Extension
                        Dim katalogPat As String = katalog


                        Dim dosirdir As String = Path.Combine(katalogPat, fileName)

                        ' FileMode.Create replaces any existing file of that name.
                        Using fs As New FileStream(dosirdir, FileMode.Create)
                            fs.Write(result.DocumentBytes, 0, result.DocumentBytes.Length)

                        End Using

                    Catch ex As Exception
                        ' A render or write error reuses the printer-check message and continues
                        ' with the next row.
                        MsgBox("Проверете дали Принтерот е во ред", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End Try




                End If
                Formprogress.progress(i, DG.Rows.Count - 1)
                Formprogress.UltraProgressBar1.Text = "Ве Молиме Почекајте"
                Application.DoEvents()
            Next
            Formprogress.Hide()
            Formprogress.Dispose()

        End If

    End Sub

End Class
