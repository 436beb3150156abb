' Database and file helpers for the financial and material modules. They write one ledger posting
' into fin_stav, build timestamp identifiers, probe the MySQL server, and hand a text file to an
' external fiscal program. They also find the lowest unused document number for a year, check
' whether an incoming number is taken, and rebuild and fill mat_findok_print. Each database method
' opens its own connection from My.Settings.DBConnStr, so nothing is shared beyond settings. The
' fiscal pair runs in order, since _FileIN_Fiskalna writes C:\in.txt and _Print_Fiskalna_File
' passes that path to david32.exe. Option Compare Text makes the string tests case-insensitive, so
' "d" and "knig" match too.
Option Compare Text
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System
Imports System.Security.Cryptography.Rfc2898DeriveBytes
Imports System.Security.Cryptography.RijndaelManaged
Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinChart
Imports Telerik.Reporting
Imports System.Runtime.InteropServices
Imports Telerik
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Infragistics
Imports iTextSharp.text.html
Imports iTextSharp.text.xml
Imports System.Management
Imports BarcodeLib.Barcode
Imports BarcodeLib
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports MySqlBackup
Imports Telerik.Reporting.Processing
Imports DunaComputers.Fiscal
Imports ecr
Imports ecrGorenje
Imports System.Drawing.Imaging
Imports System.Media

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Inserts one posting row into fin_stav. The amount goes to Fin_Stav_Dolzi or
    ''' Fin_Stav_Pobaruva according to DP, while Fin_Stav_Iznos always gets the full amount.
    ''' Fin_Stav_Nr_rend is always written as 0, and the user id comes from My.Settings.App_user_id.
    ''' Any error is shown in a message box and not rethrown, so the caller cannot tell whether the
    ''' row was written.
    ''' </summary>
    Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer,
                     ByVal datumnal As Date, ByVal datumevd As Date, ByVal konto As String,
                     ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, ByVal Fidi As String, ByVal datumvaluta As String, ByVal _Analitika As String)
        ' Declared before the Try so the Catch block can close it if Open or the insert fails.
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand()
            Dim sqlQuery As String
            Dim dateValue As Date
            Dim isValidDate As Boolean
            Dim insertDate As String
            Dim _dolzi As Double
            Dim _pobaruva As Double

            sqlQuery = "INSERT INTO fin_stav ( " _
                & "Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, " _
                & " Fin_Stav_Br_nalog, Fin_Stav_Nr_rend, Fin_Stav_Datum_nal, " _
                & " Fin_Stav_Datum_evid, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_Iznos, " _
                & " Fin_Stav_DP, Fin_Stav_pershkrim, Fin_Stav_User_ID, Fin_Stav_Datetime , Fin_Stav_DatumValuta, Fin_Stav_SubAnal  )  " _
                & "VALUES (  @Fin_Stav_tip_nal_ID, @Fin_Stav_tip_nal_emri, " _
                & " @Fin_Stav_Br_nalog, @Fin_Stav_Nr_rend, @Fin_Stav_Datum_nal, " _
                & " @Fin_Stav_Datum_evid, @Fin_Stav_KonPlan_Anal_ID, @Fin_Stav_Opis, @Fin_Stav_Dolzi, @Fin_Stav_Pobaruva, @Fin_Stav_Iznos, " _
                & " @Fin_Stav_DP, @Fin_Stav_pershkrim, @Fin_Stav_User_ID, @Fin_Stav_Datetime , @Fin_Stav_DatumValuta, @Fin_Stav_SubAnal  ) "

            ' The comparison ignores case under Option Compare Text. For any DP other than D or P,
            ' both locals keep their default 0 and only Iznos carries the amount. Example: iznos
            ' 150 with DP "p" gives Dolzi 0, Pobaruva 150 and Iznos 150.
            If DP = "D" Then
                _dolzi = iznos
                _pobaruva = 0
            ElseIf DP = "P" Then
                _dolzi = 0
                _pobaruva = iznos
            End If

            ' datumvaluta arrives as text and is parsed with the current culture. A parsable value
            ' is rewritten as yyyy-MM-dd. Text that does not parse, including an empty string,
            ' leaves insertDate as Nothing, and that is what gets bound to Fin_Stav_DatumValuta.
            isValidDate = Date.TryParse(datumvaluta, dateValue)
            If isValidDate Then
                dateValue = CDate(datumvaluta)
                insertDate = Format(dateValue, "yyyy-MM-dd")
            Else
                insertDate = Nothing
            End If

            ' The connection opens only after every value is prepared, so it stays open just for
            ' the single insert.
            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", CInt(tipnal))
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", CStr(tipnalemri))
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", CInt(brnal))
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", CDate(datumnal))
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", CDate(datumevd))
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", CStr(konto))
                .Parameters.AddWithValue("@Fin_Stav_Opis", CStr(Opis))
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", CDbl(_dolzi))
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", CDbl(_pobaruva))
                .Parameters.AddWithValue("@Fin_Stav_Iznos", CDbl(iznos))
                .Parameters.AddWithValue("@Fin_Stav_DP", CStr(DP))
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", CStr(Fidi))
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only today's date is stored here, as yyyy-MM-dd text, with no time of day.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", CStr(insertDate))
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", _Analitika)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            If conn IsNot Nothing Then conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds an identifier from the current local time by stripping the separators out of
    ''' yyyy-MM-dd HH:mm:ss. With the usual colon time separator, the result is 14 digits in the
    ''' form yyyyMMddHHmmss. Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_New_FID() As String
        Dim _fid = Now.ToString("yyyy-MM-dd HH:mm:ss")
        _fid = _fid.Replace("-", "")
        _fid = _fid.Replace(" ", "")
        _fid = _fid.Replace(":", "")
        Return _fid
    End Function
#Region "FiskalnoNew"
    ''' <summary>
    ''' Probes the server by opening and closing a connection. Only a MySqlException turns into
    ''' False; any other exception type reaches the caller.
    ''' </summary>
    Function _kontrolo_Server_Work() As Boolean
        Try
            Dim connectionString As String = My.Settings.DBConnStr
            Dim connection As MySqlConnection = Nothing
            connection = New MySqlConnection(connectionString)
            connection.Open()
            connection.Close()
        Catch exception As MySqlException
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes x as a single line into C:\in.txt, the file that _Print_Fiskalna_File passes to the
    ''' fiscal program. The old file is deleted first, so appending normally leaves only this line.
    ''' A failed delete is ignored, though, and in that case the line is appended after the old
    ''' content.
    ''' </summary>
    Public Sub _FileIN_Fiskalna(ByVal x As String)
        Dim filePath As String = "C:\"
        Dim sfile As String = filePath & "\in.txt"
        Try
            File.Delete("c:\in.txt")
        Catch ex As Exception

        End Try

        ' File.Create returns an open stream. Disposing it releases the file before the
        ' StreamWriter opens it.
        If (Not System.IO.File.Exists(sfile)) Then
            System.IO.File.Create(sfile).Dispose()
        End If

        Dim fileWriter As System.IO.StreamWriter
        ' True opens in append mode, and the text is encoded with the Windows code page 1251
        ' rather than UTF-8.
        fileWriter = New System.IO.StreamWriter(sfile, True, System.Text.Encoding.GetEncoding(1251))
        fileWriter.WriteLine(x)
        fileWriter.Close()
    End Sub
    ''' <summary>
    ''' Starts david32.exe from the AppStartup folder with C:\in.txt as its argument and that folder
    ''' as working directory, so _FileIN_Fiskalna must have written the file first. The method
    ''' returns right after Start without waiting for the program to finish.
    ''' </summary>
    Public Sub _Print_Fiskalna_File()
        Dim Proces As Diagnostics.Process
        Dim strProgramPath As String
        strProgramPath = AppStartup + "\david32.exe"

        Dim psi As Diagnostics.ProcessStartInfo
        Dim procParameters As String
        procParameters = "C:\in.txt"
        psi = New Diagnostics.ProcessStartInfo
        Proces = New Diagnostics.Process
        With psi
            .FileName = strProgramPath
            .UseShellExecute = True
            .Arguments = procParameters
            .WorkingDirectory = AppStartup + "\"
        End With
        Proces.StartInfo = psi

        Try
            Proces.Start()
        Catch ex As Exception
            ' Every start failure reaches this box; the exception text becomes its title.
            MsgBox("You have requested to run file:" & vbNewLine & vbNewLine & strProgramPath & vbNewLine & vbNewLine & "However that file is not in that directory.", MsgBoxStyle.Critical, ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Returns the lowest positive document number not yet used for the sales point, document type
    ''' and calendar year of _Viti. It loads the distinct numbers already stored and scans upward
    ''' from 1. A result of 0 means either that all of 1 to 9999 are taken or that the lookup
    ''' failed.
    ''' </summary>
    Function _Br_Dok_Out_Free(ByVal Prmesto As String, ByVal tip_dok As String, ByVal _Viti As Date) As Integer
        Dim tmp_vl As Integer
        Dim BRFAK As DataSet
        Dim BRFAK_TB As DataTable
        Try
            Dim tmpSQLstring As String

            ' The KNIG branch and the Prg_Fin_Nalozi = 1 branch build the same query over the
            ' header table mat_findok_out. Otherwise the numbers come from the item table
            ' mat_stavki_out. The year is concatenated into the SQL text, while the sales point
            ' and type are bound as parameters.
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                tmpSQLstring = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok AS BRDOK " _
                    & "FROM mat_findok_out " _
                    & "WHERE mat_findok_out.Mat_FinDok_Out_ProdMesto = @Prmesto " _
                    & "AND mat_findok_out.Mat_FinFok_Out_TipDok = @TipDok AND YEAR(mat_findok_out.Mat_FinDok_Out_DataDok) = '" & _Viti.Year & "' " _
                    & "GROUP BY " & vbTab & "mat_findok_out.Mat_FinDok_Out_BrDok " _
                    & "ORDER BY mat_findok_out.Mat_FinDok_Out_BrDok ASC "
            ElseIf My.Settings.Prg_Fin_Nalozi = 1 Then
                tmpSQLstring = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok AS BRDOK " _
                       & "FROM mat_findok_out " _
                       & "WHERE mat_findok_out.Mat_FinDok_Out_ProdMesto = @Prmesto " _
                       & "AND mat_findok_out.Mat_FinFok_Out_TipDok = @TipDok AND YEAR(mat_findok_out.Mat_FinDok_Out_DataDok) = '" & _Viti.Year & "' " _
                       & "GROUP BY " & vbTab & "mat_findok_out.Mat_FinDok_Out_BrDok " _
                       & "ORDER BY mat_findok_out.Mat_FinDok_Out_BrDok ASC "
            Else
                tmpSQLstring = "select mat_stavki_out.Mat_Stavki_Out_BrDok AS BRDOK from mat_stavki_out " _
                       & "WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto = @Prmesto " _
                       & "and mat_stavki_out.Mat_Stavki_Out_TipDok = @TipDok AND YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) = '" & _Viti.Year & "' " _
                       & "GROUP BY Mat_Stavki_Out_BrDok ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok ASC;"


            End If


            BRFAK = New DataSet
            Dim conn As MySqlConnection = Nothing
            Try
                conn = New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim cmd As New MySqlCommand
                BRFAK.Clear()
                Dim BRFAK_ADP As MySqlDataAdapter
                BRFAK_ADP = New MySqlDataAdapter(tmpSQLstring, conn)
                ' If(x, "") binds an empty string when the argument is Nothing, so the parameter
                ' always has a value.
                BRFAK_ADP.SelectCommand.Parameters.AddWithValue("@Prmesto", If(Prmesto, ""))
                BRFAK_ADP.SelectCommand.Parameters.AddWithValue("@TipDok", If(tip_dok, ""))
                ' Both calls target the table name "Konto", which is read back below by that name.
                ' GROUP BY in the query gives one row per number.
                BRFAK_ADP.FillSchema(BRFAK, SchemaType.Source, "Konto")
                BRFAK_ADP.Fill(BRFAK, "Konto")
                conn.Close()
            Catch myerror As Exception
                ' On failure BRFAK has no "Konto" table, so the Select below throws. The outer
                ' Catch swallows that exception, and the function then returns 0.
                If conn IsNot Nothing Then conn.Close()
                MsgBox(myerror.ToString)
            End Try
            BRFAK_TB = BRFAK.Tables("Konto")
            ' Runs one DataTable.Select per candidate and stops at the first number with no row.
            ' Example: stored numbers 1, 2, 4 give 3, and an empty table gives 1. If every number
            ' up to 9999 is present, tmp_vl is never set and stays 0.
            For i As Integer = 1 To 9999
                Dim arrFindOk_zBr As DataRow()
                arrFindOk_zBr = BRFAK_TB.Select("BRDOK" & " = " & i.ToString)
                If arrFindOk_zBr.Count <= 0 Then
                    tmp_vl = i
                    Exit For
                End If
            Next i

            Return tmp_vl
        Catch ex As Exception
            ' The string is discarded. Control falls out of the function without a Return, so the
            ' Integer default 0 is returned.
            ex.ToString()
        End Try
    End Function
    ''' <summary>
    ''' Same search as _Br_Dok_Out_Free, for incoming documents. It filters by Mat_FinDok_KontoPr1
    ''' or Mat_ST_IN_Pr1 instead of a sales point, and it reads mat_findok or mat_stavki_in under
    ''' the same setting rules. The same loop gives the lowest gap or 0.
    ''' </summary>
    Function _Br_Dok_IN_Free(ByVal Prmesto As String, ByVal tip_dok As String, ByVal _Viti As Date) As Integer
        Dim tmp_vl As Integer
        Dim BRFAK As DataSet
        Dim BRFAK_TB As DataTable
        Try
            Dim tmpSQLstring As String

            If My.Settings.Prg_llojProgrami = "KNIG" Then
                tmpSQLstring = "SELECT mat_findok.Mat_FinDok_BrDok  AS BRDOK " _
                   & "FROM mat_findok " _
                   & "WHERE mat_findok.Mat_FinDok_KontoPr1 = @Prmesto " _
                   & "AND mat_findok.Mat_FinDok_TipDok = @TipDok AND YEAR ( mat_findok.Mat_FinDok_DataDok) = '" & _Viti.Year & "' " _
                   & "GROUP BY mat_findok.Mat_FinDok_BrDok " _
                   & "ORDER BY mat_findok.Mat_FinDok_BrDok ASC "
            ElseIf My.Settings.Prg_Fin_Nalozi = 1 Then
                tmpSQLstring = "SELECT mat_findok.Mat_FinDok_BrDok  AS BRDOK " _
                  & "FROM mat_findok " _
                  & "WHERE mat_findok.Mat_FinDok_KontoPr1 = @Prmesto " _
                  & "AND mat_findok.Mat_FinDok_TipDok = @TipDok AND YEAR ( mat_findok.Mat_FinDok_DataDok) = '" & _Viti.Year & "' " _
                  & "GROUP BY mat_findok.Mat_FinDok_BrDok " _
                  & "ORDER BY mat_findok.Mat_FinDok_BrDok ASC "
            Else
                ' The item-table variant used when neither KNIG nor Prg_Fin_Nalozi = 1 applies,
                ' with its own column names for place, type and date.
                tmpSQLstring = "SELECT mat_stavki_in.Mat_ST_IN_BrDok AS BRDOK FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_Pr1 = @Prmesto AND  mat_stavki_in.Mat_ST_IN_TipDok = @TipDok AND YEAR ( mat_stavki_in.Mat_ST_IN_Datum) = '" & _Viti.Year & "' GROUP BY mat_stavki_in.Mat_ST_IN_BrDok ORDER BY mat_stavki_in.Mat_ST_IN_BrDok ASC;"
            End If
            BRFAK = New DataSet
            Dim conn As MySqlConnection = Nothing
            Try
                conn = New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim cmd As New MySqlCommand
                BRFAK.Clear()
                Dim BRFAK_ADP As MySqlDataAdapter
                BRFAK_ADP = New MySqlDataAdapter(tmpSQLstring, conn)
                BRFAK_ADP.SelectCommand.Parameters.AddWithValue("@Prmesto", If(Prmesto, ""))
                BRFAK_ADP.SelectCommand.Parameters.AddWithValue("@TipDok", If(tip_dok, ""))
                BRFAK_ADP.FillSchema(BRFAK, SchemaType.Source, "Konto")
                BRFAK_ADP.Fill(BRFAK, "Konto")
                conn.Close()
            Catch myerror As Exception
                If conn IsNot Nothing Then conn.Close()
                MsgBox(myerror.ToString)
            End Try
            ' A failed query leaves no "Konto" table here either. The Select then throws into the
            ' outer Catch and 0 is returned.
            BRFAK_TB = BRFAK.Tables("Konto")
            For i As Integer = 1 To 9999
                Dim arrFindOk_zBr As DataRow()
                arrFindOk_zBr = BRFAK_TB.Select("BRDOK" & " = " & i.ToString)
                If arrFindOk_zBr.Count <= 0 Then
                    tmp_vl = i
                    Exit For
                End If
            Next i

            Return tmp_vl
        Catch ex As Exception
            ex.ToString()
        End Try
    End Function
    ''' <summary>
    ''' Tells whether incoming number _BrDok already exists for the given place, year and type. It
    ''' picks its table by the same setting rules as _Br_Dok_IN_Free, so both functions agree on
    ''' which numbers are taken. _BrDok is an Integer, so its concatenation into the SQL text can
    ''' only add digits.
    ''' </summary>
    Function _kthe_A_Egziston_Brdok_IN_sipas_OE(ByVal _BrDok As Integer, ByVal _Prmesto As String, ByVal _Datum As Date, ByVal _TipDok As String) As Boolean
        Try
            Dim BrDok_Dt As DataTable
            Dim sqlstring As String
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                sqlstring = "SELECT mat_findok.Mat_FinDok_BrDok FROM mat_findok WHERE mat_findok.Mat_FinDok_BrDok = " & _BrDok & " AND mat_findok.Mat_FinDok_KontoPr1 = @Prmesto AND YEAR (mat_findok.Mat_FinDok_DataDok) = '" & _Datum.Year & "'  AND mat_findok.Mat_FinDok_TipDok = @TipDok GROUP BY mat_findok.Mat_FinDok_BrDok  "
            ElseIf My.Settings.Prg_Fin_Nalozi = 1 Then
                sqlstring = "SELECT mat_findok.Mat_FinDok_BrDok FROM mat_findok WHERE mat_findok.Mat_FinDok_BrDok = " & _BrDok & " AND mat_findok.Mat_FinDok_KontoPr1 = @Prmesto AND YEAR (mat_findok.Mat_FinDok_DataDok) = '" & _Datum.Year & "'  AND mat_findok.Mat_FinDok_TipDok = @TipDok GROUP BY mat_findok.Mat_FinDok_BrDok  "
            Else
                sqlstring = "SELECT mat_stavki_in.Mat_ST_IN_BrDok FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_BrDok = " & _BrDok & " AND mat_stavki_in.Mat_ST_IN_Pr1 = @Prmesto AND YEAR ( mat_stavki_in.Mat_ST_IN_Datum) = '" & _Datum.Year & "'  AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok GROUP BY mat_stavki_in.Mat_ST_IN_BrDok"
            End If
            BrDok_Dt = New DataTable
            Try
                Dim conn As MySqlConnection
                conn = New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim cmd As New MySqlCommand
                BrDok_Dt.Clear()
                Dim BrDok_Adp As MySqlDataAdapter
                BrDok_Adp = New MySqlDataAdapter(sqlstring, conn)
                ' Nothing becomes an empty string, matching the binding in _Br_Dok_IN_Free.
                BrDok_Adp.SelectCommand.Parameters.AddWithValue("@Prmesto", If(_Prmesto, ""))
                BrDok_Adp.SelectCommand.Parameters.AddWithValue("@TipDok", If(_TipDok, ""))
                BrDok_Adp.Fill(BrDok_Dt)
                conn.Close()
            Catch myerror As Exception
                MsgBox(myerror.ToString)
                Return True
            End Try

            ' When no document matches, the table is empty and Rows(0) throws. The outer Catch
            ' swallows that, so the function returns the Boolean default False. A failed query
            ' returns True above, after its message box, so the number counts as taken. GROUP BY
            ' makes a match yield exactly one row.
            If IsDBNull(BrDok_Dt.Rows(0).Item(0)) = True Then
                Return False
            Else
                Return True
            End If


        Catch ex As Exception
            ex.ToString()
        End Try
    End Function
    ''' <summary>
    ''' Inserts one row into mat_findok_print, which Krijo_Tabela_FinDok_Print creates, with every
    ''' value bound as a named parameter. Because binding is by name, the order of the AddWithValue
    ''' calls does not have to follow the column list. Errors are only shown in a message box.
    ''' </summary>
    Public Sub _Inser_FinDok_Stavki_Print(ByVal _Print_OE As String, ByVal _Print_OI As String, ByVal _Print_Trosh As String,
                                            ByVal _Print_Datum As Date, ByVal _Print_TipDok As String, ByVal _Print_BrDok As Integer,
                                            ByVal _Print_Dobavuvac As String, ByVal _Print_ImeDobavuvac As String, ByVal _Print_BrFaktura As String,
                                            ByVal _Print_Opis As String, ByVal _Print_Komercialist As String,
                                            ByVal _Print_NabOsn As Double, ByVal _Print_NabDDV5 As Double, ByVal _Print_NabDDV18 As Double,
                                            ByVal _Print_NabVkup As Double, ByVal _Print_Marza As Double, ByVal _Print_ProdOsn As Double,
                                            ByVal _Print_ProdDDV5 As Double, ByVal _Print_ProdDDV18 As Double, ByVal _Print_ProdVkup As Double,
                                            ByVal _Print_DevIznos As Double, ByVal _Print_DevKurs As Double, ByVal _Print_PlanIznos As Double,
                                            ByVal _Print_Razlika As Double, ByVal _Print_NabDDV10 As Double)
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand()
            Dim sqlQuery As String
            sqlQuery = "INSERT INTO mat_findok_print ( FinDok_Print_OE, FinDok_Print_OI, FinDok_Print_Trosh, FinDok_Print_Datum, FinDok_Print_TipDok, " _
                & "FinDok_Print_BrDok, FinDok_Print_Dobavuvac, FinDok_Print_ImeDobavuvac, FinDok_Print_BrFaktura, " _
                & " FinDok_Print_Opis , FinDok_Print_Komercialist, " _
                & "FinDok_Print_NabOsn, FinDok_Print_NabDDV5, FinDok_Print_NabDDV18, FinDok_Print_NabVkup, FinDok_Print_Marza, " _
                & " FinDok_Print_ProdOsn, FinDok_Print_ProdDDV5, FinDok_Print_ProdDDV18, FinDok_Print_ProdVkup, " _
                & "FinDok_Print_DevIznos, FinDok_Print_DevKurs, FinDok_Print_PlanIznos, FinDok_Print_PlanRazlika, FinDok_Print_NabDDV10 " _
                & " )  " _
                & "VALUES (  @FinDok_Print_OE, @FinDok_Print_OI, @FinDok_Print_Trosh, @FinDok_Print_Datum, @FinDok_Print_TipDok, " _
                & "@FinDok_Print_BrDok, @FinDok_Print_Dobavuvac, @FinDok_Print_ImeDobavuvac, @FinDok_Print_BrFaktura, @FinDok_Print_Opis ," _
                & " @FinDok_Print_Komercialist,  @FinDok_Print_NabOsn, @FinDok_Print_NabDDV5, @FinDok_Print_NabDDV18, @FinDok_Print_NabVkup, @FinDok_Print_Marza, " _
                & " @FinDok_Print_ProdOsn, @FinDok_Print_ProdDDV5, @FinDok_Print_ProdDDV18, @FinDok_Print_ProdVkup, @FinDok_Print_DevIznos, @FinDok_Print_DevKurs, " _
                & "@FinDok_Print_PlanIznos, @FinDok_Print_PlanRazlika, @FinDok_Print_NabDDV10 " _
                & " ) "
            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@FinDok_Print_OE", CStr(_Print_OE))
                .Parameters.AddWithValue("@FinDok_Print_OI", CStr(_Print_OI))
                .Parameters.AddWithValue("@FinDok_Print_Trosh", CStr(_Print_Trosh))
                ' The date is sent as yyyy-MM-dd text for the date column FinDok_Print_Datum.
                .Parameters.AddWithValue("@FinDok_Print_Datum", Format(_Print_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@FinDok_Print_TipDok", CStr(_Print_TipDok))
                .Parameters.AddWithValue("@FinDok_Print_BrDok", CInt(_Print_BrDok))
                .Parameters.AddWithValue("@FinDok_Print_Dobavuvac", CStr(_Print_Dobavuvac))
                .Parameters.AddWithValue("@FinDok_Print_ImeDobavuvac", CStr(_Print_ImeDobavuvac))
                .Parameters.AddWithValue("@FinDok_Print_BrFaktura", CStr(_Print_BrFaktura))
                .Parameters.AddWithValue("@FinDok_Print_NabOsn", CDbl(_Print_NabOsn))
                .Parameters.AddWithValue("@FinDok_Print_NabDDV5", CDbl(_Print_NabDDV5))
                .Parameters.AddWithValue("@FinDok_Print_NabDDV18", CDbl(_Print_NabDDV18))
                .Parameters.AddWithValue("@FinDok_Print_NabVkup", CDbl(_Print_NabVkup))
                .Parameters.AddWithValue("@FinDok_Print_Marza", CDbl(_Print_Marza))
                .Parameters.AddWithValue("@FinDok_Print_ProdOsn", CDbl(_Print_ProdOsn))
                .Parameters.AddWithValue("@FinDok_Print_ProdDDV5", CDbl(_Print_ProdDDV5))
                .Parameters.AddWithValue("@FinDok_Print_ProdDDV18", CDbl(_Print_ProdDDV18))
                .Parameters.AddWithValue("@FinDok_Print_ProdVkup", CDbl(_Print_ProdVkup))
                .Parameters.AddWithValue("@FinDok_Print_DevIznos", CDbl(_Print_DevIznos))
                .Parameters.AddWithValue("@FinDok_Print_DevKurs", CDbl(_Print_DevKurs))
                .Parameters.AddWithValue("@FinDok_Print_PlanIznos", CDbl(_Print_PlanIznos))
                .Parameters.AddWithValue("@FinDok_Print_PlanRazlika", CDbl(_Print_Razlika))
                .Parameters.AddWithValue("@FinDok_Print_Opis", CStr(_Print_Opis))
                .Parameters.AddWithValue("@FinDok_Print_Komercialist", CStr(_Print_Komercialist))
                .Parameters.AddWithValue("@FinDok_Print_NabDDV10", CDbl(_Print_NabDDV10))
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            If conn IsNot Nothing Then conn.Close()
            MsgBox(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Drops and recreates mat_findok_print, so each call discards every row stored so far. The
    ''' DROP and CREATE go as one command text holding two statements. The columns match the names
    ''' _Inser_FinDok_Stavki_Print writes. New IDs start at 6 because of the AUTO_INCREMENT table
    ''' option, and short widths such as six characters for the OE, OI, Trosh and Dobavuvac codes
    ''' bound what can be stored.
    ''' </summary>
    Public Sub Krijo_Tabela_FinDok_Print()
        Dim _SqlString As String
        _SqlString = "DROP TABLE IF EXISTS `mat_findok_print`;" _
            & "CREATE TABLE `mat_findok_print` ( " _
            & "`FinDok_Print_ID` int(11) NOT NULL AUTO_INCREMENT, " _
            & "`FinDok_Print_OE` varchar(6) DEFAULT '', " _
            & "`FinDok_Print_OI` varchar(6) DEFAULT '', " _
            & "`FinDok_Print_Trosh` varchar(6) DEFAULT '', " _
            & "`FinDok_Print_Datum` date DEFAULT NULL, " _
            & "`FinDok_Print_TipDok` varchar(250) DEFAULT '', " _
            & "`FinDok_Print_BrDok` int(11) DEFAULT '0', " _
            & "`FinDok_Print_Dobavuvac` varchar(6) DEFAULT '', " _
            & "`FinDok_Print_ImeDobavuvac` varchar(300) DEFAULT '', " _
            & "`FinDok_Print_BrFaktura` varchar(50) DEFAULT '', " _
            & "`FinDok_Print_Opis` varchar(200) DEFAULT '', " _
            & "`FinDok_Print_Komercialist` varchar(200) DEFAULT '', " _
            & "`FinDok_Print_NabOsn` double DEFAULT '0', " _
            & "`FinDok_Print_NabDDV5` double DEFAULT '0', " _
            & "`FinDok_Print_NabDDV10` double DEFAULT '0', " _
            & "`FinDok_Print_NabDDV18` double DEFAULT '0', " _
            & "`FinDok_Print_NabVkup` double DEFAULT '0', " _
            & "`FinDok_Print_Marza` double DEFAULT '0', " _
            & "`FinDok_Print_ProdOsn` double DEFAULT '0', " _
            & "`FinDok_Print_ProdDDV5` double DEFAULT '0',  " _
            & "`FinDok_Print_ProdDDV18` double DEFAULT '0', " _
            & "`FinDok_Print_ProdVkup` double DEFAULT '0', " _
            & "`FinDok_Print_DevIznos` double DEFAULT '0', " _
            & "`FinDok_Print_DevKurs` double DEFAULT '0', " _
            & "`FinDok_Print_PlanIznos` double DEFAULT '0',  " _
            & "`FinDok_Print_PlanRazlika` double DEFAULT '0', " _
            & "PRIMARY KEY (`FinDok_Print_ID`)" _
            & ") ENGINE=InnoDB AUTO_INCREMENT=6 DEFAULT CHARSET=utf8;"

        ' The command is created once and given its text and connection only after the connection
        ' has opened. Any failure, including the DROP, ends in the message box below.
        Dim cmd As New MySqlCommand
        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = _SqlString
                .Connection = conn
                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Module
