' Builds a yearly XML return for one firm and one period from the plt_pddgi table, then saves it
' in a folder the user picks. The routine first asks for a folder and stops if none is chosen. It
' then runs two grouped MySQL queries with the same firm number (t_EDB) and inclusive date range:
' one sums each code for the summary elements, and one sums each code and personal number for the
' repeated per-person blocks. Both result sets pass through long If/ElseIf chains keyed on the
' code in column 0. Their text is appended to one string between a fixed header and footer, which
' is written to PDDGI_ plus the subject text and .xml. Option Compare Text makes every =
' comparison between strings here case-insensitive, so a code stored as "1A" takes the same branch
' as "1a".
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI
Imports System.Text.RegularExpressions
Partial Public Class Plt_PDDGI_StavkiKomplet
    Inherits Form

    ''' <summary>
    ''' Writes the XML file for the firm in t_EDB and the year in t_God, covering rows whose
    ''' pddgi_DatumMes lies between datastart and datatstop, with both ends included. Nothing is
    ''' returned; the only result is the file on disk. Database or file errors are not caught here.
    ''' The Finally blocks close the connection or stream, and the exception then passes to the
    ''' caller, so no partial file is left from a failed query.
    ''' </summary>
    Sub incizo_TXT_SUMAR(datastart As Date, datatstop As Date)
        ' The browser opens at the desktop and lets the user create a new folder. The chosen path
        ' becomes the target directory for the output file.
        Dim fb As New FolderBrowserDialog()
        fb.RootFolder = Environment.SpecialFolder.DesktopDirectory
        fb.ShowNewFolderButton = True
        Dim folderas As String
        folderas = Nothing
        ' Only an OK result sets a path. Cancel or closing the dialog leaves folderas as Nothing,
        ' and the rest of the routine is then skipped.
        If fb.ShowDialog() = DialogResult.OK Then

            Dim FolderPath As String
            FolderPath = fb.SelectedPath
            folderas = FolderPath
        Else
            folderas = Nothing
        End If

        ' In a string comparison VB treats Nothing as an empty string, so this branch also catches
        ' an empty SelectedPath. In either case no query runs and no file is written.
        If folderas = Nothing Then

        Else

            Dim sqlKomanda1 As String

            Dim sqlConnection1 As MySqlConnection

            Dim DA1 As MySqlDataAdapter
            Dim DT As DataTable


            ' The whole document is built in memory as one string by repeated concatenation and is
            ' written to disk only at the end. The order of the appends is the order of elements
            ' in the file.
            Dim xmlstring As String
            ' The header holds mostly empty elements. Only edb and godina are filled, from the
            ' t_EDB and t_God text boxes, and their text is inserted exactly as typed.
            xmlstring = "<pdd_gi_2012>" & vbNewLine
            xmlstring = xmlstring & "     <datumpriem></datumpriem>" & vbNewLine
            xmlstring = xmlstring & "     <ujp_prijava_broj></ujp_prijava_broj>" & vbNewLine
            xmlstring = xmlstring & "     <edb>" & t_EDB.Text & "</edb>" & vbNewLine
            xmlstring = xmlstring & "     <naziv></naziv>" & vbNewLine
            xmlstring = xmlstring & "     <broj_ulica></broj_ulica>" & vbNewLine
            xmlstring = xmlstring & "     <ulica_broj></ulica_broj>" & vbNewLine
            xmlstring = xmlstring & "     <opstina></opstina>" & vbNewLine
            xmlstring = xmlstring & "     <naseleno_mesto></naseleno_mesto>" & vbNewLine
            ' Chr(60) is the "<" character. These two lines therefore produce an empty telefon
            ' element, a telefaks element opened at the end of this line and closed at the start
            ' of the next, and then an empty eposta element.
            xmlstring = xmlstring & "     <telefon></telefon>" & Chr(60) & "telefaks>" & vbNewLine
            xmlstring = xmlstring & "     </telefaks>" & Chr(60) & "eposta></eposta>" & vbNewLine
            ' The year is taken from t_God as typed. It is not derived from datastart or
            ' datatstop, which alone decide which rows are summed.
            xmlstring = xmlstring & "     <godina>" & t_God.Text & "</godina>" & vbNewLine


            ' The same connection object is reused for the second query, which reopens it after
            ' this one closes it.
            sqlConnection1 = New MySqlConnection
            DT = New DataTable

            ' sqlserver supplies the connection string for both queries in this routine.
            sqlConnection1.ConnectionString = sqlserver
            sqlConnection1.Open()
            ' Returns one row per pddgi_punSifra code for the firm and period. The loop below
            ' reads the columns by position: 0 is the code, 1 the row count, and 2 to 6 the sums
            ' of PunBruto, PunOdbitoci, PunDanOsl, PunPersDan and PunNetoIsp in that order.
            ' Reordering or inserting a select item would shift every index used below.
            sqlKomanda1 = " SELECT " &
                             "plt_pddgi.pddgi_punSifra, " &
                             "Count(plt_pddgi.pddgi_FirmaEDB), " &
                             "Sum(plt_pddgi.pddgi_PunBruto), " &
                             "Sum(plt_pddgi.pddgi_PunOdbitoci), " &
                             "Sum(plt_pddgi.pddgi_PunDanOsl), " &
                             "Sum(plt_pddgi.pddgi_PunPersDan), " &
                             "Sum(plt_pddgi.pddgi_PunNetoIsp)  " &
                           "FROM " &
                             "plt_pddgi " &
                           "WHERE " &
                             "plt_pddgi.pddgi_FirmaEDB = @edb AND " &
                             "plt_pddgi.pddgi_DatumMes BETWEEN @datastart AND @datatstop " &
                           "GROUP BY " &
                             "plt_pddgi.pddgi_punSifra "


            ' The firm number and both dates are bound as parameters. The dates are passed as
            ' yyyy-MM-dd strings, and BETWEEN includes both bounds.
            DA1 = New MySqlDataAdapter(sqlKomanda1, sqlConnection1)
            DA1.SelectCommand.Parameters.AddWithValue("@edb", t_EDB.Text)
            DA1.SelectCommand.Parameters.AddWithValue("@datastart", Format(datastart, "yyyy-MM-dd"))
            DA1.SelectCommand.Parameters.AddWithValue("@datatstop", Format(datatstop, "yyyy-MM-dd"))
            DT.Clear()

            ' Finally closes the connection even if Fill throws. The exception then leaves the
            ' method before the second query and before any file is created.
            Try
            DA1.Fill(DT)
            Finally
            sqlConnection1.Close()
            End Try
            Dim h As Integer
            ' With no rows, no summary elements are added. The header, the per-person section and
            ' the footer are still produced and written.
            If DT.Rows.Count > 0 Then

                ' Because the query groups by code, each code occurs in at most one row. Each
                ' block below is therefore emitted once at most, and rows whose code matches no
                ' branch add nothing.
                For h = 0 To DT.Rows.Count - 1


                    ' Code "01" fills input12 to input17. Every branch follows the same pattern: a
                    ' value from kthenumrin_puntor for this firm, code and period, then a computed
                    ' total, then some of the raw sums.
                    If DT.Rows(h)(0) = "01" Then

                        ' kthenumrin_puntor is called once per code with the same firm and date
                        ' bounds as the query, and its result is written unchanged.
                        xmlstring = xmlstring & "<input12>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input12> " & vbNewLine

                        ' The total is net (column 6) plus PersDan (column 5) plus Odbitoci
                        ' (column 3). For example, sums of 1000, 200 and 300 give 1500. The three
                        ' values are added as Object values through late binding, and CDbl
                        ' converts the result.
                        xmlstring = xmlstring & "<input13>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input13>" & vbNewLine


                        ' These four elements carry the raw sums of columns 3, 4, 5 and 6 in that
                        ' order, with no conversion or rounding.
                        xmlstring = xmlstring & "<input14>" & DT.Rows(h)(3) & "</input14>" & vbNewLine
                        xmlstring = xmlstring & "<input15>" & DT.Rows(h)(4) & "</input15>" & vbNewLine
                        xmlstring = xmlstring & "<input16>" & DT.Rows(h)(5) & "</input16>" & vbNewLine
                        xmlstring = xmlstring & "<input17>" & DT.Rows(h)(6) & "</input17>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "1a" Then
                        ' Codes 1a, 1b, 1v and 1g use the same layout as 01: the same columns and
                        ' the same three-term total. Only a trailing letter on each element name
                        ' differs, for example input13a or input13g.
                        xmlstring = xmlstring & "<input12a>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input12a>" & vbNewLine
                        xmlstring = xmlstring & "<input13a>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input13a>" & vbNewLine


                        xmlstring = xmlstring & "<input14a>" & DT.Rows(h)(3) & "</input14a>" & vbNewLine
                        xmlstring = xmlstring & "<input15a>" & DT.Rows(h)(4) & "</input15a>" & vbNewLine
                        xmlstring = xmlstring & "<input16a>" & DT.Rows(h)(5) & "</input16a>" & vbNewLine
                        xmlstring = xmlstring & "<input17a>" & DT.Rows(h)(6) & "</input17a>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "1b" Then
                        xmlstring = xmlstring & "<input12b>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input12b>" & vbNewLine
                        xmlstring = xmlstring & "<input13b>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input13b>" & vbNewLine


                        xmlstring = xmlstring & "<input14b>" & DT.Rows(h)(3) & "</input14b>" & vbNewLine
                        xmlstring = xmlstring & "<input15b>" & DT.Rows(h)(4) & "</input15b>" & vbNewLine
                        xmlstring = xmlstring & "<input16b>" & DT.Rows(h)(5) & "</input16b>" & vbNewLine
                        xmlstring = xmlstring & "<input17b>" & DT.Rows(h)(6) & "</input17b>" & vbNewLine


                    ElseIf DT.Rows(h)(0) = "1v" Then
                        xmlstring = xmlstring & "<input12v>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input12v>" & vbNewLine
                        xmlstring = xmlstring & "<input13v>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input13v>" & vbNewLine


                        xmlstring = xmlstring & "<input14v>" & DT.Rows(h)(3) & "</input14v>" & vbNewLine
                        xmlstring = xmlstring & "<input15v>" & DT.Rows(h)(4) & "</input15v>" & vbNewLine
                        xmlstring = xmlstring & "<input16v>" & DT.Rows(h)(5) & "</input16v>" & vbNewLine
                        xmlstring = xmlstring & "<input17v>" & DT.Rows(h)(6) & "</input17v>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "1g" Then
                        xmlstring = xmlstring & "<input12g>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input12g>" & vbNewLine
                        xmlstring = xmlstring & "<input13g>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input13g>" & vbNewLine


                        xmlstring = xmlstring & "<input14g>" & DT.Rows(h)(3) & "</input14g>" & vbNewLine
                        xmlstring = xmlstring & "<input15g>" & DT.Rows(h)(4) & "</input15g>" & vbNewLine
                        xmlstring = xmlstring & "<input16g>" & DT.Rows(h)(5) & "</input16g>" & vbNewLine
                        xmlstring = xmlstring & "<input17g>" & DT.Rows(h)(6) & "</input17g>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "02" Then

                        ' Code 02 writes to the input3x elements. Its total leaves out Odbitoci
                        ' and is net plus PersDan only: 1000 and 200 give 1200. Only input36 and
                        ' input37 follow, with no input34 or input35.
                        xmlstring = xmlstring & "<input32>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input32>" & vbNewLine

                        xmlstring = xmlstring & "<input33>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input33>" & vbNewLine


                        xmlstring = xmlstring & "<input36>" & DT.Rows(h)(5) & "</input36>" & vbNewLine
                        xmlstring = xmlstring & "<input37>" & DT.Rows(h)(6) & "</input37>" & vbNewLine
                    ElseIf DT.Rows(h)(0) = "03" Then

                        ' Code 03 writes to the input2x elements, while 02 above writes to
                        ' input3x. It uses the full 01 layout: the three-term total and all of
                        ' input24 to input27.
                        xmlstring = xmlstring & "<input22>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input22>" & vbNewLine

                        xmlstring = xmlstring & "<input23>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input23>" & vbNewLine


                        xmlstring = xmlstring & "<input24>" & DT.Rows(h)(3) & "</input24>" & vbNewLine
                        xmlstring = xmlstring & "<input25>" & DT.Rows(h)(4) & "</input25>" & vbNewLine
                        xmlstring = xmlstring & "<input26>" & DT.Rows(h)(5) & "</input26>" & vbNewLine
                        xmlstring = xmlstring & "<input27>" & DT.Rows(h)(6) & "</input27>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "04" Then

                        ' Codes 04 to 08 follow the 02 pattern. The element prefix is the code
                        ' number, such as input42 for 04 or input82 for 08. The total is the
                        ' two-term sum of columns 6 and 5, and only the x6 and x7 sums follow.
                        xmlstring = xmlstring & "<input42>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input42>" & vbNewLine

                        xmlstring = xmlstring & "<input43>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input43>" & vbNewLine


                        xmlstring = xmlstring & "<input46>" & DT.Rows(h)(5) & "</input46>" & vbNewLine
                        xmlstring = xmlstring & "<input47>" & DT.Rows(h)(6) & "</input47>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "05" Then

                        xmlstring = xmlstring & "<input52>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input52>" & vbNewLine

                        xmlstring = xmlstring & "<input53>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input53>" & vbNewLine


                        xmlstring = xmlstring & "<input56>" & DT.Rows(h)(5) & "</input56>" & vbNewLine
                        xmlstring = xmlstring & "<input57>" & DT.Rows(h)(6) & "</input57>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "06" Then

                        xmlstring = xmlstring & "<input62>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input62>" & vbNewLine

                        xmlstring = xmlstring & "<input63>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input63>" & vbNewLine


                        xmlstring = xmlstring & "<input66>" & DT.Rows(h)(5) & "</input66>" & vbNewLine
                        xmlstring = xmlstring & "<input67>" & DT.Rows(h)(6) & "</input67>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "07" Then

                        xmlstring = xmlstring & "<input72>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input72>" & vbNewLine

                        xmlstring = xmlstring & "<input73>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input73>" & vbNewLine


                        xmlstring = xmlstring & "<input76>" & DT.Rows(h)(5) & "</input76>" & vbNewLine
                        xmlstring = xmlstring & "<input77>" & DT.Rows(h)(6) & "</input77>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "08" Then

                        xmlstring = xmlstring & "<input82>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input82>" & vbNewLine

                        xmlstring = xmlstring & "<input83>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input83>" & vbNewLine


                        xmlstring = xmlstring & "<input86>" & DT.Rows(h)(5) & "</input86>" & vbNewLine
                        xmlstring = xmlstring & "<input87>" & DT.Rows(h)(6) & "</input87>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "09" Then

                        xmlstring = xmlstring & "<input92>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input92>" & vbNewLine

                        ' Code 09 uses the three-term total like 01, for example 1000 + 200 + 300
                        ' = 1500. However, it writes only input94, input96 and input97; column 4
                        ' is not emitted for this code.
                        xmlstring = xmlstring & "<input93>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input93>" & vbNewLine


                        xmlstring = xmlstring & "<input94>" & DT.Rows(h)(3) & "</input94>" & vbNewLine
                        xmlstring = xmlstring & "<input96>" & DT.Rows(h)(5) & "</input96>" & vbNewLine
                        xmlstring = xmlstring & "<input97>" & DT.Rows(h)(6) & "</input97>" & vbNewLine
                    ElseIf DT.Rows(h)(0) = "10" Then

                        ' Code 10 repeats the 09 layout: a three-term total, then the Odbitoci,
                        ' PersDan and net sums, with no x5 element.
                        xmlstring = xmlstring & "<input102>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input102>" & vbNewLine

                        xmlstring = xmlstring & "<input103>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input103>" & vbNewLine


                        xmlstring = xmlstring & "<input104>" & DT.Rows(h)(3) & "</input104>" & vbNewLine
                        xmlstring = xmlstring & "<input106>" & DT.Rows(h)(5) & "</input106>" & vbNewLine
                        xmlstring = xmlstring & "<input107>" & DT.Rows(h)(6) & "</input107>" & vbNewLine

                    ElseIf DT.Rows(h)(0) = "11" Then

                        ' Codes 11, 12 and 13 follow the two-term 02 layout under their own
                        ' numeric prefixes.
                        xmlstring = xmlstring & "<input112>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input112>" & vbNewLine

                        xmlstring = xmlstring & "<input113>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input113>" & vbNewLine


                        xmlstring = xmlstring & "<input116>" & DT.Rows(h)(5) & "</input116>" & vbNewLine
                        xmlstring = xmlstring & "<input117>" & DT.Rows(h)(6) & "</input117>" & vbNewLine
                    ElseIf DT.Rows(h)(0) = "12" Then

                        xmlstring = xmlstring & "<input122>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input122>" & vbNewLine

                        xmlstring = xmlstring & "<input123>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input123>" & vbNewLine


                        xmlstring = xmlstring & "<input126>" & DT.Rows(h)(5) & "</input126>" & vbNewLine
                        xmlstring = xmlstring & "<input127>" & DT.Rows(h)(6) & "</input127>" & vbNewLine
                    ElseIf DT.Rows(h)(0) = "13" Then

                        xmlstring = xmlstring & "<input132>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input132>" & vbNewLine

                        xmlstring = xmlstring & "<input133>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5)) & "</input133>" & vbNewLine


                        xmlstring = xmlstring & "<input136>" & DT.Rows(h)(5) & "</input136>" & vbNewLine
                        xmlstring = xmlstring & "<input137>" & DT.Rows(h)(6) & "</input137>" & vbNewLine
                    ElseIf DT.Rows(h)(0) = "14" Then

                        ' Code 14 repeats the 09 layout: a three-term total and the x4, x6 and x7
                        ' sums only.
                        xmlstring = xmlstring & "<input142>" & kthenumrin_puntor(t_EDB.Text, DT.Rows(h)(0), datastart, datatstop) & "</input142>" & vbNewLine

                        xmlstring = xmlstring & "<input143>" & CDbl(DT.Rows(h)(6) + DT.Rows(h)(5) + DT.Rows(h)(3)) & "</input143>" & vbNewLine


                        xmlstring = xmlstring & "<input144>" & DT.Rows(h)(3) & "</input144>" & vbNewLine
                        xmlstring = xmlstring & "<input146>" & DT.Rows(h)(5) & "</input146>" & vbNewLine
                        xmlstring = xmlstring & "<input147>" & DT.Rows(h)(6) & "</input147>" & vbNewLine

                    End If

                Next
            End If

            ' This second result table feeds the per-person blocks. It is filled separately from
            ' DT, so the summary data above is not changed.
            Dim DTgi As New DataTable

            ' The connection closed after the first query is opened again with the same string.
            ' The Open call sits outside the Try block, so if it fails the exception leaves the
            ' method with the connection still closed.
            sqlConnection1.ConnectionString = sqlserver
            sqlConnection1.Open()
            ' Returns one row per code and personal number (EMBG), so a person who has rows under
            ' two codes appears in two blocks. Columns by position: 0 code, 1 EMBG, 2 first and
            ' last name joined by a space, 3 to 7 the sums of PunBruto, PunOdbitoci, PunDanOsl,
            ' PunPersDan and PunNetoIsp. Each sum sits one index higher than in the first query.
            sqlKomanda1 = " SELECT " &
                                 "plt_pddgi.pddgi_punSifra, " &
                                 "plt_pddgi.pddgi_punEMBG, " &
                                 "concat(plt_pddgi.pddgi_PunIme , ' ' , plt_pddgi.pddgi_PunPrezime) AS Emri, " &
                                 "Sum(plt_pddgi.pddgi_PunBruto), " &
                                 "Sum(plt_pddgi.pddgi_PunOdbitoci), " &
                                 "Sum(plt_pddgi.pddgi_PunDanOsl), " &
                                 "Sum(plt_pddgi.pddgi_PunPersDan), " &
                                 "Sum(plt_pddgi.pddgi_PunNetoIsp) " &
                               "FROM " &
                               "plt_pddgi  " &
                               "WHERE " &
                                 "plt_pddgi.pddgi_FirmaEDB = @edb AND " &
                                 "plt_pddgi.pddgi_DatumMes BETWEEN @datastart AND @datatstop " &
                               "GROUP BY " &
                                 "plt_pddgi.pddgi_punSifra, " &
                                 "plt_pddgi.pddgi_punEMBG "

            ' The same three parameter values as the first query are bound, so both sections cover
            ' the same firm and period.
            DA1 = New MySqlDataAdapter(sqlKomanda1, sqlConnection1)
            DA1.SelectCommand.Parameters.AddWithValue("@edb", t_EDB.Text)
            DA1.SelectCommand.Parameters.AddWithValue("@datastart", Format(datastart, "yyyy-MM-dd"))
            DA1.SelectCommand.Parameters.AddWithValue("@datatstop", Format(datatstop, "yyyy-MM-dd"))
            DTgi.Clear()

            ' As with the first fill, the connection is closed whether or not Fill throws, and any
            ' exception stops the routine before the file is written.
            Try
            DA1.Fill(DTgi)
            Finally
            sqlConnection1.Close()
            End Try
            ' Each code keeps its own counter, starting at 0 and incremented only in that code's
            ' branch. Numbering in one code's blocks therefore does not depend on how many rows
            ' other codes have.
            Dim CountOdbitok01 As Integer
            CountOdbitok01 = 0
            Dim CountOdbitok1a As Integer
            CountOdbitok1a = 0
            Dim CountOdbitok1b As Integer
            CountOdbitok1b = 0
            Dim CountOdbitok1v As Integer
            CountOdbitok1v = 0
            Dim CountOdbitok1g As Integer
            CountOdbitok1g = 0
            Dim CountOdbitok02 As Integer
            CountOdbitok02 = 0
            Dim CountOdbitok03 As Integer
            CountOdbitok03 = 0
            Dim CountOdbitok04 As Integer
            CountOdbitok04 = 0
            Dim CountOdbitok05 As Integer
            CountOdbitok05 = 0
            Dim CountOdbitok06 As Integer
            CountOdbitok06 = 0
            Dim CountOdbitok07 As Integer
            CountOdbitok07 = 0
            Dim CountOdbitok08 As Integer
            CountOdbitok08 = 0
            Dim CountOdbitok09 As Integer
            CountOdbitok09 = 0
            Dim CountOdbitok10 As Integer
            CountOdbitok10 = 0
            Dim CountOdbitok11 As Integer
            CountOdbitok11 = 0
            Dim CountOdbitok12 As Integer
            CountOdbitok12 = 0
            Dim CountOdbitok13 As Integer
            CountOdbitok13 = 0
            Dim CountOdbitok14 As Integer
            CountOdbitok14 = 0

            Dim b As Integer

            ' Rows are processed in the order the database returns them, since the query has no
            ' ORDER BY. A row whose code matches no branch is skipped without changing any
            ' counter.
            For b = 0 To DTgi.Rows.Count - 1
                If DTgi.Rows(b)(0) = "01" Then
                    CountOdbitok01 = CountOdbitok01 + 1
                    ' The counter is incremented before use, so id is 1-based. rowname uses the
                    ' counter minus one, so it is 0-based. Subtraction binds tighter than &, so
                    ' the count is reduced before it is joined to the text. For example, the
                    ' second 01 row gets id="2" and rowname="1".
                    xmlstring = xmlstring & "<pdd_gi_3 id=""" & CountOdbitok01 & """>" & vbNewLine
                    ' Element inputN takes column N, with colname IN. So input1 is the EMBG,
                    ' input2 the full name, input3 gross, input4 Odbitoci, input5 DanOsl, input6
                    ' PersDan and input7 net.
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok01 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "1a" Then
                    CountOdbitok1a = CountOdbitok1a + 1
                    ' Codes 1a, 1b, 1v and 1g write pdd_gi_3a, pdd_gi_3b, pdd_gi_3v and pdd_gi_3g
                    ' blocks. Each has all seven inputs and its own id and rowname sequence.
                    xmlstring = xmlstring & "<pdd_gi_3a id=""" & CountOdbitok1a & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok1a - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3a>" & vbNewLine

                ElseIf DTgi.Rows(b)(0) = "1b" Then
                    CountOdbitok1b = CountOdbitok1b + 1
                    xmlstring = xmlstring & "<pdd_gi_3b id=""" & CountOdbitok1b & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok1b - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3b>" & vbNewLine

                ElseIf DTgi.Rows(b)(0) = "1v" Then
                    CountOdbitok1v = CountOdbitok1v + 1
                    xmlstring = xmlstring & "<pdd_gi_3v id=""" & CountOdbitok1v & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok1v - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3v>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "1g" Then
                    CountOdbitok1g = CountOdbitok1g + 1
                    xmlstring = xmlstring & "<pdd_gi_3g id=""" & CountOdbitok1g & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok1g - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3g>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "02" Then
                    ' Code 02 writes pdd_gi_3_3 blocks, while 03 below writes pdd_gi_3_2. Only
                    ' input1, input2, input3, input6 and input7 are emitted, leaving out Odbitoci
                    ' and DanOsl, in line with its two-term summary above.
                    CountOdbitok02 = CountOdbitok02 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_3 id=""" & CountOdbitok02 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok02 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok02 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok02 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok02 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok02 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_3>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "03" Then
                    CountOdbitok03 = CountOdbitok03 + 1
                    ' Code 03 writes pdd_gi_3_2 blocks with all seven inputs, matching its full
                    ' summary layout.
                    xmlstring = xmlstring & "<pdd_gi_3_2 id=""" & CountOdbitok03 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input5 colname=""" & "I5" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(5) & "</input5>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok03 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_2>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "04" Then
                    CountOdbitok04 = CountOdbitok04 + 1
                    ' Codes 04 to 08 and 11 to 13 write pdd_gi_3_ plus their code number. Each
                    ' uses the five-input layout of 02: input1, input2, input3, input6 and input7.
                    xmlstring = xmlstring & "<pdd_gi_3_4 id=""" & CountOdbitok04 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok04 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok04 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok04 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok04 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok04 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_4>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "05" Then
                    CountOdbitok05 = CountOdbitok05 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_5 id=""" & CountOdbitok05 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok05 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok05 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok05 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok05 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok05 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_5>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "06" Then
                    CountOdbitok06 = CountOdbitok06 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_6 id=""" & CountOdbitok06 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok06 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok06 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok06 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok06 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok06 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_6>" & vbNewLine

                ElseIf DTgi.Rows(b)(0) = "07" Then
                    CountOdbitok07 = CountOdbitok07 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_7 id=""" & CountOdbitok07 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok07 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok07 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok07 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok07 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok07 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_7>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "08" Then
                    CountOdbitok08 = CountOdbitok08 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_8 id=""" & CountOdbitok08 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok08 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok08 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok08 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok08 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok08 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_8>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "09" Then
                    CountOdbitok09 = CountOdbitok09 + 1
                    ' Codes 09, 10 and 14 add input4 (Odbitoci) to the five-input layout but still
                    ' leave out input5. This mirrors their summary elements, which have x4 but no
                    ' x5.
                    xmlstring = xmlstring & "<pdd_gi_3_9 id=""" & CountOdbitok09 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok09 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_9>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "10" Then
                    CountOdbitok10 = CountOdbitok10 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_10 id=""" & CountOdbitok10 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok10 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_10>" & vbNewLine

                ElseIf DTgi.Rows(b)(0) = "11" Then
                    CountOdbitok11 = CountOdbitok11 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_11 id=""" & CountOdbitok11 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok11 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok11 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok11 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok11 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok11 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_11>" & vbNewLine

                ElseIf DTgi.Rows(b)(0) = "12" Then
                    CountOdbitok12 = CountOdbitok12 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_12 id=""" & CountOdbitok12 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok12 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok12 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok12 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok12 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok12 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_12>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "13" Then
                    CountOdbitok13 = CountOdbitok13 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_13 id=""" & CountOdbitok13 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok13 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok13 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok13 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok13 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok13 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_13>" & vbNewLine


                ElseIf DTgi.Rows(b)(0) = "14" Then
                    CountOdbitok14 = CountOdbitok14 + 1
                    xmlstring = xmlstring & "<pdd_gi_3_14 id=""" & CountOdbitok14 & """>" & vbNewLine
                    xmlstring = xmlstring & "     <input1 colname=""" & "I1" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(1) & "</input1>" & vbNewLine
                    xmlstring = xmlstring & "     <input2 colname=""" & "I2" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(2) & "</input2>" & vbNewLine
                    xmlstring = xmlstring & "     <input3 colname=""" & "I3" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(3) & "</input3>" & vbNewLine
                    xmlstring = xmlstring & "     <input4 colname=""" & "I4" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(4) & "</input4>" & vbNewLine
                    xmlstring = xmlstring & "     <input6 colname=""" & "I6" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(6) & "</input6>" & vbNewLine
                    xmlstring = xmlstring & "     <input7 colname=""" & "I7" & """" & " rowname=" & Chr(34) & CountOdbitok14 - 1 & Chr(34) & ">" & DTgi.Rows(b)(7) & "</input7>" & vbNewLine
                    xmlstring = xmlstring & "</pdd_gi_3_14>" & vbNewLine

                End If
            Next

            ' The footer is fixed apart from sostavuvac_edb, which takes the value of
            ' UJP_EDBG_Knig. The closing root tag ends the document.
            xmlstring = xmlstring & "     <sostavuvac_ime></sostavuvac_ime>" & vbNewLine
            xmlstring = xmlstring & "     <sostavuvac_prezime></sostavuvac_prezime>" & vbNewLine
            xmlstring = xmlstring & "     <sostavuvac_datum></sostavuvac_datum>" & vbNewLine
            xmlstring = xmlstring & "     <sostavuvac_edb>" & UJP_EDBG_Knig & "</sostavuvac_edb>" & vbNewLine
            xmlstring = xmlstring & "     <sostavuvac_svojstvo></sostavuvac_svojstvo>" & vbNewLine
            xmlstring = xmlstring & "     <odgovoren_ime></odgovoren_ime>" & vbNewLine
            xmlstring = xmlstring & "     <odgovoren_prezime></odgovoren_prezime>" & vbNewLine
            xmlstring = xmlstring & "     <datumpriem></datumpriem>" & vbNewLine
            xmlstring = xmlstring & "     <odgovoren_edb></odgovoren_edb>" & vbNewLine
            xmlstring = xmlstring & "     <pecat></pecat>" & vbNewLine
            xmlstring = xmlstring & "     <odgovoren_svojstvo></odgovoren_svojstvo>" & vbNewLine
            xmlstring = xmlstring & "     <zabeleska></zabeleska>" & vbNewLine
            xmlstring = xmlstring & "</pdd_gi_2012>" & vbNewLine

            Dim sFile As String
            ' The file name is built from the chosen folder and t_Subjekt.Text, so a subject of
            ' ABC gives PDDGI_ABC.xml in that folder. Characters not allowed in file names make
            ' the StreamWriter constructor throw. Exporting the same subject again into the same
            ' folder replaces the earlier file.
            sFile = folderas & "\PDDGI_" & t_Subjekt.Text & ".xml"

            ' Passing False for append creates the file or truncates an existing one.
            ' Encoding.UTF8 writes a byte-order mark before the text. The writer is created before
            ' the Try block, so if the constructor fails there is nothing to close.
            Dim stream As New IO.StreamWriter(sFile, False, System.Text.Encoding.UTF8)
            Try
            ' The StreamWriter constructor has already created the file, so this check passes in
            ' the normal path and the whole string is written in one call.
            If System.IO.File.Exists(sFile) Then
                stream.Write(xmlstring)
            End If
            Finally
                ' Closing flushes the buffered text to disk and releases the file handle. Without
                ' this call, part of the document could stay unwritten and the file could remain
                ' locked.
                stream.Close()
            End Try
        End If

    End Sub

End Class
