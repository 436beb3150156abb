' Shared helpers for a MySQL-backed application. They read the program type from settings and
' produce the next document number by reading the highest stored value and adding one. They also
' round numbers, pad barcodes, write and delete rows of the mat_knig_etu ledger and the
' mat_nivelacija table, and work out an article's stock. Each database method builds its own
' connection from My.Settings.DBConnStr, runs one statement and closes it, so no connection or
' transaction is shared between calls. The Friend fields are module-wide state for the rest of the
' assembly, and none of the methods here read or write them. Option Compare Text makes every
' string comparison in the module case-insensitive, including the setting checks and the empty
' sales point test.
Option Compare Text


Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.html
Imports System.Text.RegularExpressions
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.PdfWriter

Imports System.Data.SqlClient

Imports Telerik.Reporting
Imports Telerik
Imports Telerik.Reporting.Processing

Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Module-wide SQL text. The two delete methods each declare a local of the same name, which
    ''' hides this field inside them, so they leave it untouched.
    ''' </summary>
    Friend SqlStr_Prethodna As String


    ''' <summary>
    ''' Shared DataTables that nothing in this module fills, so their contents depend entirely on
    ''' other code.
    ''' </summary>
    Friend dt_nalog_Fin_Mat_dev As System.Data.DataTable
    Friend dt_nalog_Fin_Mat As System.Data.DataTable

    ''' <summary>
    ''' The Kupuvac fields hold one customer's values for use elsewhere in the assembly.
    ''' Kupuvac_Max_Zaostanat_dolg is kept as a String, unlike the numeric Kupuvac_ID and
    ''' Kupuvac_Rabat.
    ''' </summary>
    Friend KupuvacEmri As String
    Friend KupuvacAdresa As String
    Friend KupuvacMesto As String
    Friend Kupuvac_Max_Zaostanat_dolg As String
    Friend Kupuvac_ID As Integer
    Friend Kupuvac_Rabat As Double
    Friend Kupuvac_Email As String


    ''' <summary>
    ''' Maps the Prg_llojProgrami setting to a program family. KON and KONX both give "KON", DIC and
    ''' DICX give "MAT", and any other value is returned unchanged. For example, "DICX" yields "MAT"
    ''' and "KNIG" stays "KNIG". Under Option Compare Text a lower-case "konx" matches too.
    ''' </summary>
    Friend Function kthe_lloj_programi() As String


        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            kthe_lloj_programi = "KON"
        Else
            If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Then
                kthe_lloj_programi = "MAT"
            Else
                kthe_lloj_programi = My.Settings.Prg_llojProgrami
            End If
        End If


    End Function

    ''' <summary>
    ''' Returns one more than the largest value in a column, or 1 when the table has no rows. Table
    ''' and column names are joined into the SQL text rather than passed as parameters, so they must
    ''' be valid identifiers. The query groups by the column with DESC so that row 0 is read as the
    ''' largest value; for stored values 3, 7 and 41 it reads 41 and returns 42.
    ''' </summary>
    Friend Function NumFunIFatllog(ByVal tabela As String, ByVal Colona As String) As Integer

        Dim Sqlstr As String
        Dim SqlConn As New MySql.Data.MySqlClient.MySqlConnection
        Dim SqlCmdData As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dsNarPodatoci As New System.Data.DataSet

        SqlConn.ConnectionString = My.Settings.DBConnStr
        ' The connection opens outside the Try, so a failed open reaches the caller directly,
        ' while the Finally closes the connection even when Fill throws.
        SqlConn.Open()
        Try

            Sqlstr = "SELECT " & Colona & " as NumriMax  From " & tabela & " GROUP BY " & Colona & " DESC;"
            SqlCmdData = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, SqlConn)
            SqlCmdData.Fill(dsNarPodatoci, "NumriMax")
        Finally
            SqlConn.Close()
        End Try
        ' The lookup uses "numriMax" although the table was filled as "NumriMax".
        ' DataTableCollection falls back to a case-insensitive match when only one table fits, so
        ' both names reach the same table.
        If dsNarPodatoci.Tables("numriMax").Rows.Count <= 0 Then
            NumFunIFatllog = 1
        Else
            ' Item(0) is an Object; through late binding the + 1 converts it numerically, and the
            ' result is narrowed to the Integer return type.
            NumFunIFatllog = dsNarPodatoci.Tables("NumriMax").Rows(0).Item(0) + 1
        End If


    End Function


    ''' <summary>
    ''' Returns the next number in a series scoped by filter. With nrcolvlera 1, the rows are those
    ''' whose Colona1 equals filter, and the result is the largest Colona2 plus one. With 2 the
    ''' roles swap: Colona2 is matched and Colona1 is counted. Any other nrcolvlera, or any
    ''' exception (caught and ignored), leaves the Integer default, so the function returns 0.
    ''' </summary>
    Friend Function Nr_nalogut_max(ByVal tabela As String, ByVal Colona1 As String, ByVal Colona2 As String, ByVal nrcolvlera As Integer, ByVal filter As String) As Integer
        Select Case nrcolvlera
            Case 1

                Try

                    Dim Sqlstr As String
                    Dim SqlConn As New MySql.Data.MySqlClient.MySqlConnection
                    Dim SqlCmdData As MySql.Data.MySqlClient.MySqlDataAdapter
                    Dim dsNarPodatoci As New System.Data.DataSet

                    SqlConn.ConnectionString = My.Settings.DBConnStr
                    SqlConn.Open()

                    ' GROUP BY with ORDER BY Colona2 DESC puts the highest Colona2 first. For rows
                    ' (A,5) and (A,7) with filter "A", row 0 holds 7 and the result is 8. Only
                    ' filter is a parameter; the table and column names are pasted in.
                    Sqlstr = "SELECT " & Colona1 & ", " & Colona2 & " as NumriMax  FROM(" & tabela & ")  GROUP BY " & Colona1 & ", " & Colona2 & " HAVING(((" & Colona1 & ") = @filter)) ORDER BY " & Colona2 & " DESC;"
                    SqlCmdData = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, SqlConn)
                    SqlCmdData.SelectCommand.Parameters.AddWithValue("@filter", filter)
                    SqlCmdData.Fill(dsNarPodatoci, "NumriMax")
                    SqlConn.Close()
                    If dsNarPodatoci.Tables("NumriMax").Rows.Count = 0 Then

                        Nr_nalogut_max = 1
                        Exit Function
                    Else
                        ' Item(1) is Colona2, aliased NumriMax, while Item(0) would be the filter
                        ' column itself.
                        Nr_nalogut_max = dsNarPodatoci.Tables("NumriMax").Rows(0).Item(1) + 1
                    End If


                Catch ex As Exception

                End Try


            Case 2
                Try
                    Dim Sqlstr As String
                    Dim SqlConn As New MySql.Data.MySqlClient.MySqlConnection
                    Dim SqlCmdData As MySql.Data.MySqlClient.MySqlDataAdapter
                    Dim dsNarPodatoci As New System.Data.DataSet

                    SqlConn.ConnectionString = My.Settings.DBConnStr
                    SqlConn.Open()

                    ' In this branch filter is compared with Colona2 and the ordering runs on
                    ' Colona1, so the value read back is column 0.
                    Sqlstr = "SELECT " & Colona1 & ", " & Colona2 & " as NumriMax  FROM(" & tabela & ")  GROUP BY " & Colona1 & ", " & Colona2 & " HAVING(((" & Colona2 & ") = @filter)) ORDER BY " & Colona1 & " DESC;"
                    SqlCmdData = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, SqlConn)
                    SqlCmdData.SelectCommand.Parameters.AddWithValue("@filter", filter)
                    SqlCmdData.Fill(dsNarPodatoci, "NumriMax")
                    SqlConn.Close()

                    ' With no matching rows the series starts at 1.
                    If dsNarPodatoci.Tables("NumriMax").Rows.Count = 0 Then
                        Nr_nalogut_max = 1
                    Else
                        ' Item(0) is Colona1, the counted column here. For rows (3,X) and (9,X)
                        ' with filter "X", the result is 10.
                        Nr_nalogut_max = dsNarPodatoci.Tables("NumriMax").Rows(0).Item(0) + 1
                    End If

                Catch ex As Exception


                End Try


        End Select

    End Function
    ''' <summary>
    ''' Rounds half up to a whole number by splitting a value into its floor and fraction. Int
    ''' floors toward minus infinity, so the fraction lies in [0, 1). For example, 2.5 splits into 2
    ''' and 0.5 and rounds to 3, while -2.5 splits into -3 and 0.5 and rounds to -2. The final value
    ''' passes through NUmDec2 with 0 decimals.
    ''' </summary>
    Public Function rumb(ByVal numri As Double) As Double

        Dim IntPjes As Integer
        Dim DecPjes As Decimal
        Dim RoundedDouble As Double


        Try
            ' Int returns a Double, and storing it in an Integer throws for values outside the
            ' Integer range. The Catch swallows that while RoundedDouble is still 0, so the result
            ' is NUmDec2(0, 0).
            IntPjes = Int(numri)

            ' The Double difference is converted to Decimal here. A fraction falling between
            ' 0.499999999 and 0.5 matches neither Case below, keeps its value and is left for
            ' NUmDec2 to round.
            DecPjes = numri - IntPjes
            RoundedDouble = DecPjes + IntPjes
            Select Case DecPjes
                Case 0 To 0.499999999
                    DecPjes = 0
                Case 0.5 To 0.999999999
                    DecPjes = 1
            End Select

            RoundedDouble = DecPjes + IntPjes

        Catch ex As Exception

        End Try

        rumb = NUmDec2(RoundedDouble, 0)

    End Function

    ''' <summary>
    ''' Left-pads a barcode with zeros to 13 characters; for example, "12345" gets eight zeros and
    ''' becomes "0000000012345". A string of 13 or more characters comes back unchanged, since the
    ''' loop count is then zero or negative. A Nothing argument throws at the Length check.
    ''' </summary>
    Public Function FixBarKod(ByVal String1 As String) As String
        Dim Max_Barkod_Lenght As Integer = 13
        If String1.Length <> Max_Barkod_Lenght Then
            Dim TempStr As String = String1
            For i As Integer = 1 To Max_Barkod_Lenght - String1.Length
                TempStr = "0" + TempStr
            Next
            FixBarKod = TempStr
            Exit Function
        End If
        FixBarKod = String1
    End Function
    ''' <summary>
    ''' Only when Prg_llojProgrami is "KNIG" (in any letter case) does this open the
    ''' Fin_NewLook_Stavki form modally, with form type "Mat" and the old document FID. ShowDialog
    ''' blocks until the user closes the form. For any other setting nothing happens.
    ''' </summary>
    Public Sub PrgTemp_KnigStavki(ByVal OldFIDJA As String)
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            Dim KnigForm As New Fin_NewLook_Stavki
            KnigForm.Par_LlojForme = "Mat"
            KnigForm.Par_OldFID = OldFIDJA
            KnigForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Inserts one row into mat_knig_etu. Knig_FID links the row to its document and is the key
    ''' both delete methods below remove by. tipetu goes into Mat_Knig_tip, the column that
    ''' ETU_Br_na_Etu and the typed delete filter on.
    ''' </summary>
    Public Sub PRG_Incizo_Mat_Knig_ETU(ByVal Knig_ProdMesto As String, ByVal Knig_Datum As Date, ByVal knig_TipDok As String, ByVal Knig_BrDok As Integer, ByVal Knig_BrFakt As String,
                      ByVal DatumFakt As Date, ByVal Knig_ETnabvredSoDDV As Double, ByVal Knig_ETprodvredsoDDV As Double, ByVal Knig_ETDnevenPromet As Double,
                      ByVal Knig_ETUnazivusl As String, ByVal Knig_ETUVredBezDDV As Double, ByVal Knig_ETUVredDDV As Double, ByVal Knig_ETUVredsoDDV As Double,
                      ByVal Knig_FID As String, ByVal tipetu As Byte)

        ' Any error is passed on to the caller.
        Try
            Dim ConnAD2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            Dim Sqlstr As String = "INSERT INTO mat_knig_etu ( Mat_Knig_ProdMesto, " _
             & "Mat_Knig_Datum, Mat_knig_TipDok, Mat_Knig_BrDok, Mat_Knig_BrFakt, Mat_Knig_DataFakt, Mat_Knig_ETnabvredSoDDV, " _
             & "Mat_Knig_ETprodvredsoDDV, Mat_Knig_ETDnevenPromet, Mat_Knig_ETUnazivusl, Mat_Knig_ETUVredBezDDV, Mat_Knig_ETUVredDDV, " _
             & "Mat_Knig_ETUVredsoDDV, Mat_Knig_FID, Mat_Knig_tip " _
             & " )  VALUES ( " _
             & " @Mat_Knig_ProdMesto, @Mat_Knig_Datum, @Mat_knig_TipDok, @Mat_Knig_BrDok, @Mat_Knig_BrFakt, @Mat_Knig_DataFakt, " _
             & "@Mat_Knig_ETnabvredSoDDV, @Mat_Knig_ETprodvredsoDDV, @Mat_Knig_ETDnevenPromet, @Mat_Knig_ETUnazivusl, @Mat_Knig_ETUVredBezDDV, " _
             & "@Mat_Knig_ETUVredDDV, @Mat_Knig_ETUVredsoDDV, @Mat_Knig_FID , @Mat_Knig_tip " _
             & " ) "

            Dim cmdD2 As New MySql.Data.MySqlClient.MySqlCommand
            ' Every value, including names, invoice numbers and amounts, is bound as a parameter,
            ' so none of them needs quoting in the SQL text.
            ConnAD2.Open()

            With cmdD2
                .CommandText = Sqlstr
                .Connection = ConnAD2


                .Parameters.AddWithValue("@Mat_Knig_ProdMesto", Knig_ProdMesto)
                ' Dates are sent as yyyy-MM-dd text, which MySQL reads as a date independent of
                ' the client culture; any time of day is dropped.
                .Parameters.AddWithValue("@Mat_Knig_Datum", Format(Knig_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_knig_TipDok", knig_TipDok)
                .Parameters.AddWithValue("@Mat_Knig_BrDok", Knig_BrDok)
                .Parameters.AddWithValue("@Mat_Knig_BrFakt", Knig_BrFakt)
                .Parameters.AddWithValue("@Mat_Knig_DataFakt", Format(DatumFakt, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Knig_ETnabvredSoDDV", Knig_ETnabvredSoDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETprodvredsoDDV", Knig_ETprodvredsoDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETDnevenPromet", Knig_ETDnevenPromet)
                .Parameters.AddWithValue("@Mat_Knig_ETUnazivusl", Knig_ETUnazivusl)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredBezDDV", Knig_ETUVredBezDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredDDV", Knig_ETUVredDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredsoDDV", Knig_ETUVredsoDDV)
                .Parameters.AddWithValue("@Mat_Knig_FID", Knig_FID)
                .Parameters.AddWithValue("@Mat_Knig_tip", tipetu)

                .ExecuteNonQuery()
            End With
            ConnAD2.Close()


        Catch ex As Exception
            ' Throw without an argument rethrows the exception with its original stack trace.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns the next document number for one sales point and one record type:
    ''' MAX(Mat_Knig_BrDok) plus one, or 1 when no row matches. An aggregate without GROUP BY yields
    ''' exactly one row, so Rows(0) exists and an empty match shows up as DBNull. For a maximum of
    ''' 17 the result is 18. Any exception is swallowed and the function returns 0.
    ''' </summary>
    Public Function ETU_Br_na_Etu(ByVal ProdMest As String, ByVal Vid_ET_ETU As Byte) As Integer

        ' Vid_ET_ETU is a Byte, so pasting it into the text adds only a number from 0 to 255,
        ' while the sales point goes in as a parameter.
        Dim SqlStr As String = "SELECT Max(mat_knig_etu.Mat_Knig_BrDok) FROM mat_knig_etu WHERE mat_knig_etu.Mat_Knig_ProdMesto = @ProdMest AND mat_knig_etu.Mat_Knig_tip = " & CStr(Vid_ET_ETU) & " ;"
        Dim dt As New System.Data.DataTable

        Dim skema As DataTableReader
        Dim daDonator As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ConDonator As MySql.Data.MySqlClient.MySqlConnection
        Dim cmdDonator As MySql.Data.MySqlClient.MySqlCommand
        Dim Number As Integer

        Try
            ConDonator = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConDonator.Open()
            cmdDonator = New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()

            daDonator = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlStr, ConDonator)
            daDonator.SelectCommand.Parameters.AddWithValue("@ProdMest", ProdMest)
            daDonator.Fill(dt)
            ConDonator.Close()

            If IsDBNull(dt.Rows(0).Item(0)) Then
                ETU_Br_na_Etu = 1
                Exit Function
            Else
                Number = dt.Rows(0).Item(0) + 1
                ETU_Br_na_Etu = Number
                Exit Function
            End If

        Catch ex As Exception

        Finally
            ' This Close also covers paths that left the Try through Exit Function or an
            ' exception. Closing an already closed MySqlConnection is allowed.
            If ConDonator IsNot Nothing Then ConDonator.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes every mat_knig_etu row carrying this FID, whatever its Mat_Knig_tip, which undoes
    ''' all inserts made with that Knig_FID. Errors are caught and ignored, so the caller cannot
    ''' tell whether rows were removed.
    ''' </summary>
    Public Sub PRG_Delete_Mat_Knig_ETU(ByVal OLDFistavFID As String)
        Dim SqlStr_Prethodna As String = " DELETE FROM mat_knig_etu  WHERE Mat_Knig_FID=@Mat_Knig_FID ;"

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim cnAD2 As MySql.Data.MySqlClient.MySqlConnection
        Try
            cnAD2 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnAD2.Open()
            With sqlCmd
                .CommandText = SqlStr_Prethodna
                .Connection = cnAD2
                .Parameters.AddWithValue("@Mat_Knig_FID", OLDFistavFID)
                .ExecuteNonQuery()
            End With
            cnAD2.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Works like PRG_Delete_Mat_Knig_ETU but is limited to one Mat_Knig_tip, leaving rows of other
    ''' types for the same FID in place.
    ''' </summary>
    Public Sub PRG_Delete_Mat_Knig_ETU_Sipas_Tipit(ByVal OLDFistavFID As String, ByVal Tipi As Byte)
        Dim SqlStr_Prethodna As String = " DELETE FROM mat_knig_etu  WHERE Mat_Knig_FID=@Mat_Knig_FID AND Mat_Knig_tip=@Mat_Knig_tip ;"

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim cnAD2 As MySql.Data.MySqlClient.MySqlConnection
        Try
            cnAD2 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnAD2.Open()
            With sqlCmd
                .CommandText = SqlStr_Prethodna
                .Connection = cnAD2
                .Parameters.AddWithValue("@Mat_Knig_FID", OLDFistavFID)
                .Parameters.AddWithValue("@Mat_Knig_tip", Tipi)
                .ExecuteNonQuery()
            End With
            cnAD2.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Returns the UI culture name of the calling thread, such as "en-US", so the result follows
    ''' whatever culture that thread was given.
    ''' </summary>
    Public Function _gjuha() As String

        _gjuha = System.Threading.Thread.CurrentThread.CurrentUICulture.Name

    End Function
    ''' <summary>
    ''' Writes one price-adjustment row to mat_nivelacija, and Fidja ties it to its document. Errors
    ''' are passed on to the caller as in the ledger insert.
    ''' </summary>
    Public Sub PRG_Incizo_Mat_Nivelacija(ByVal Nivel_OE As String, ByVal Nivel_Data As Date, ByVal Nivel_NivBr As Integer, ByVal Nivel_Sifra As String, _
                    ByVal Nivel_ArtNaziv As String, ByVal Nivel_S_BrKart As Integer, ByVal Nivel_S_EdMera As String, ByVal Nivel_S_Kolicina As Double, _
                    ByVal Nivel_S_CenasoDDV As Double, ByVal Nivel_S_Iznos As Double, ByVal Nivel_N_BrKart As Integer, ByVal Nivel_N_EdMera As String, _
                    ByVal Nivel_N_Kolicina As Double, ByVal Nivel_N_CenasoDDV As Double, ByVal Nivel_N_Iznos As Double, ByVal Nivel_Zadolzi As Double, _
                    ByVal Nivel_Odobri As String, ByVal DDVja As Double, ByVal Fidja As String)


        Try
            Dim ConnAD2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            Dim Sqlstr As String = "INSERT INTO mat_nivelacija ( Nivel_OE, Nivel_Data, Nivel_NivBr, Nivel_Sifra, Nivel_ArtNaziv, Nivel_S_BrKart, " _
             & "Nivel_S_EdMera, Nivel_S_Kolicina, Nivel_S_CenasoDDV, Nivel_S_Iznos, Nivel_N_BrKart, Nivel_N_EdMera, Nivel_N_Kolicina, Nivel_N_CenasoDDV, " _
             & "Nivel_N_Iznos, Nivel_Zadolzi, Nivel_Odobri, Nivel_DDV, Nivel_FID " _
             & " )  VALUES ( " _
             & "  @Nivel_OE, " _
             & " @Nivel_Data, " _
             & " @Nivel_NivBr, " _
             & " @Nivel_Sifra, " _
             & " @Nivel_ArtNaziv, " _
             & " @Nivel_S_BrKart, " _
             & " @Nivel_S_EdMera, " _
             & " @Nivel_S_Kolicina, " _
             & " @Nivel_S_CenasoDDV, " _
             & " @Nivel_S_Iznos, " _
             & " @Nivel_N_BrKart, " _
             & " @Nivel_N_EdMera, " _
             & " @Nivel_N_Kolicina, " _
             & " @Nivel_N_CenasoDDV, " _
             & " @Nivel_N_Iznos, " _
             & " @Nivel_Zadolzi, " _
             & " @Nivel_Odobri, " _
             & "@Nivel_DDV, @Nivel_FID " _
             & " ) "

            Dim cmdD2 As New MySql.Data.MySqlClient.MySqlCommand
            ConnAD2.Open()

            With cmdD2
                .CommandText = Sqlstr
                .Connection = ConnAD2
                .Parameters.AddWithValue("@Nivel_OE", Nivel_OE)
                ' The yyyy-MM-dd format drops any time of day on Nivel_Data.
                .Parameters.AddWithValue("@Nivel_Data", Format(Nivel_Data, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Nivel_NivBr", Nivel_NivBr)
                .Parameters.AddWithValue("@Nivel_Sifra", Nivel_Sifra)
                .Parameters.AddWithValue("@Nivel_ArtNaziv", Nivel_ArtNaziv)
                .Parameters.AddWithValue("@Nivel_S_BrKart", Nivel_S_BrKart)
                .Parameters.AddWithValue("@Nivel_S_EdMera", Nivel_S_EdMera)
                .Parameters.AddWithValue("@Nivel_S_Kolicina", Nivel_S_Kolicina)
                .Parameters.AddWithValue("@Nivel_S_CenasoDDV", Nivel_S_CenasoDDV)
                .Parameters.AddWithValue("@Nivel_S_Iznos", Nivel_S_Iznos)
                .Parameters.AddWithValue("@Nivel_N_BrKart", Nivel_N_BrKart)
                .Parameters.AddWithValue("@Nivel_N_EdMera", Nivel_N_EdMera)
                .Parameters.AddWithValue("@Nivel_N_Kolicina", Nivel_N_Kolicina)
                .Parameters.AddWithValue("@Nivel_N_CenasoDDV", Nivel_N_CenasoDDV)
                .Parameters.AddWithValue("@Nivel_N_Iznos", Nivel_N_Iznos)
                .Parameters.AddWithValue("@Nivel_Zadolzi", Nivel_Zadolzi)
                ' Nivel_Odobri is bound as a String while its counterpart Nivel_Zadolzi is a
                ' Double; each parameter takes the type of the value given.
                .Parameters.AddWithValue("@Nivel_Odobri", Nivel_Odobri)
                .Parameters.AddWithValue("@Nivel_DDV", DDVja)
                .Parameters.AddWithValue("@Nivel_FID", Fidja)


                .ExecuteNonQuery()
            End With
            ConnAD2.Close()
        Catch ex As Exception
            Throw
        End Try
    End Sub

    'ARTIKLI ZALIHA 
    Public Function Mat_Zaliha_Momentalno_Sifra(ByVal prodmesto As String, ByVal artSifra As String, ByVal GodinaIN As Date) As Double

        ' Computes an article's stock from the movement tables rather than reading art_zaliha. Any
        ' exception is caught and the function returns 0, the Double default. For example, 100
        ' received, 30 issued through mat_stavki_out and 5 sold through mat_stavki_out_kasa give a
        ' ZALIHA of 65.
        Dim Zaliha_Momentalen As Double
        ' Only the year of GodinaIN is used. The first two parts of the query paste it into the
        ' text as a quoted value, while the cash-register part takes it through @godina.
        Dim GodinaServerit = GodinaIN.Year()

        ' Stock is incoming minus outgoing quantity for one article, each part limited to the year
        ' of GodinaIN. The '' placeholder for QTYOUT in the first part counts as 0 when MySQL sums
        ' it.
        Dim Sqlstr As String = " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) AS QTYIN, Sum(a.QTYOUT) AS QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) AS ZALIHA " _
            & " FROM " _
        & "	( " _
        & "		SELECT Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra AS IDs, SUM(Mat_ST_IN_Kol) AS QTYIN, '' AS QTYOUT FROM mat_stavki_in " _
        & "		WHERE YEAR(Mat_ST_IN_Datum) = '" & GodinaServerit & "' " _
        & " and Mat_ST_IN_Sifra = @artSifra " _
        & "		GROUP BY Mat_ST_IN_Sifra, Mat_ST_IN_Pr1 " _
        & "		UNION ALL " _
        & "		SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0, sum(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out " _
        & "		WHERE YEAR(Mat_Stavki_Out_Datum) = '" & GodinaServerit & "' " _
        & " and Mat_Stavki_Out_Sifra = @artSifra  " _
        & "		GROUP BY Mat_Stavki_Out_Sifra, Mat_Stavki_Out_ProdMesto " _
        & "		UNION ALL  " _
        & "		SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, " _
        & "	0, Sum(Mat_Stavki_Out_Kasa_Kolicina) FROM mat_stavki_out_kasa  " _
        & "		WHERE YEAR(Mat_Stavki_Out_Kasa_Datum) = @godina " _
        & "		GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " _
        & "	) AS A " _
        & " WHERE  a.PRODMESTO LIKE @prodmesto AND a.IDs = @artSifra " _
        & " GROUP BY a.IDs "

        ' Inside the union, the cash-register part is not filtered by article; the outer WHERE on
        ' a.IDs drops other articles' rows. The outer GROUP BY is on a.IDs alone, so all matching
        ' sales points merge into one row.
        Dim dt As New System.Data.DataTable
        Dim skema As DataTableReader
        Dim daDonator As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ConDonator As MySql.Data.MySqlClient.MySqlConnection
        Dim cmdDonator As MySql.Data.MySqlClient.MySqlCommand
        Try
            ConDonator = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConDonator.Open()
            cmdDonator = New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()
            daDonator = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, ConDonator)
            daDonator.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            daDonator.SelectCommand.Parameters.AddWithValue("@godina", GodinaServerit)
            ' No % is added to a sales point, so LIKE matches only that one, and the outer query
            ' sums its rows into one. An empty sales point (the orders pass "") takes in all.
            daDonator.SelectCommand.Parameters.AddWithValue("@prodmesto", If(prodmesto = "", "%", prodmesto))
            daDonator.Fill(dt)
            ConDonator.Close()

            ' Item(0) is PRODMESTO. A DBNull there returns 0; otherwise column 4, ZALIHA, is the
            ' result. With no rows at all, no movement matched and the stock is 0.
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra = 0
                    Exit Function
                Else
                    Zaliha_Momentalen = dt.Rows(0).Item(4)
                    Mat_Zaliha_Momentalno_Sifra = Zaliha_Momentalen
                    Exit Function
                End If
            Else
                Zaliha_Momentalen = 0
                Mat_Zaliha_Momentalno_Sifra = Zaliha_Momentalen
                Exit Function
            End If
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Reads the stock value stored in art_zaliha instead of summing movements. The sales point is
    ''' compared with =, so "" matches only rows with an empty Zaliha_PrMesto, with no wildcard as
    ''' in Mat_Zaliha_Momentalno_Sifra. If several rows match, the first is used, and no rows, a
    ''' DBNull value or any exception all give 0.
    ''' </summary>
    Public Function Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(ByVal prodmesto As String, ByVal artSifra As String) As Double
        Dim Zaliha_Momentalen As Double
        Dim Sqlstr As String = " SELECT Zaliha_Kol FROM art_zaliha  WHERE Zaliha_PrMesto=@prodmesto AND Zaliha_Sifra=@artSifra;"

        Dim dt As New System.Data.DataTable
        Dim skema As DataTableReader
        Dim daDonator As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ConDonator As MySql.Data.MySqlClient.MySqlConnection
        Dim cmdDonator As MySql.Data.MySqlClient.MySqlCommand
        Try
            ConDonator = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConDonator.Open()
            cmdDonator = New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()
            daDonator = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, ConDonator)
            daDonator.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto)
            daDonator.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            daDonator.Fill(dt)
            ConDonator.Close()

            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = 0
                    Exit Function
                Else
                    Zaliha_Momentalen = dt.Rows(0).Item(0)
                    Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = Zaliha_Momentalen
                    Exit Function
                End If
            Else
                Zaliha_Momentalen = 0
                Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = Zaliha_Momentalen
                Exit Function
            End If
        Catch ex As Exception
        End Try

    End Function

    ''' <summary>
    ''' Computes stock for an article as in Mat_Zaliha_Momentalno_Sifra, with an optional
    ''' internal-warehouse filter. An interenMag of 99 means no filter; any other value limits
    ''' incoming and outgoing rows to that warehouse, while cash-register sales are never filtered
    ''' by warehouse. prodmesto goes to LIKE unchanged, so any wildcard must come from the caller.
    ''' </summary>
    Public Function Mat_Zaliha_Momentalno_Sifra_restoran(ByVal prodmesto As String, ByVal artSifra As String, ByVal GodinaIN As Date, ByVal interenMag As Integer) As Double
        Dim GodinaServerit = GodinaIN.Year()

        Dim mag As String = ""
        If interenMag = 99 Then
            mag = ""
        Else
            ' interenMag is an Integer, so only a number is pasted in. The Replace further down
            ' reuses this clause for mat_stavki_out by renaming the column: an interenMag of 3
            ' gives "AND Mat_ST_IN_IntMagacin = 3" for incoming rows and "AND
            ' Mat_Stavki_IntMagacin = 3" for outgoing rows.
            mag = " AND Mat_ST_IN_IntMagacin = " & interenMag
        End If

        ' As in Mat_Zaliha_Momentalno_Sifra, each part is limited to the year.
        Dim Sqlstr As String = " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) AS QTYIN, Sum(a.QTYOUT) AS QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) AS ZALIHA" _
        & " FROM" _
        & " ( " _
        & " SELECT Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra AS IDs, SUM(Mat_ST_IN_Kol) AS QTYIN, '' AS QTYOUT FROM mat_stavki_in  " _
        & " WHERE YEAR(Mat_ST_IN_Datum) = '" & GodinaServerit & "' " & mag _
        & " AND Mat_ST_IN_Sifra = @artSifra " _
        & " GROUP BY Mat_ST_IN_Sifra, Mat_ST_IN_Pr1  " _
        & " UNION ALL " _
        & " SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0, sum(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out  " _
        & " WHERE YEAR(Mat_Stavki_Out_Datum) = '" & GodinaServerit & "' " & Replace(mag, "Mat_ST_IN_IntMagacin", "Mat_Stavki_IntMagacin") _
        & " and Mat_Stavki_Out_Sifra = @artSifra " _
        & " GROUP BY Mat_Stavki_Out_Sifra, Mat_Stavki_Out_ProdMesto  " _
        & " UNION ALL   " _
        & " SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, " _
        & "	0, Sum(Mat_Stavki_Out_Kasa_Kolicina) FROM mat_stavki_out_kasa  " _
        & "  WHERE Mat_Stavki_Out_Kasa_Sifra = @artSifra AND YEAR(Mat_Stavki_Out_Kasa_Datum) = @godina" _
        & " GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto  " _
        & " ) AS A" _
        & " WHERE  a.PRODMESTO LIKE @prodmesto" _
        & " GROUP BY a.IDs, a.PRODMESTO" _
        & " ORDER BY a.PRODMESTO ASC "


        ' Grouping by both article and sales point, ordered by PRODMESTO, means a wildcard
        ' prodmesto can yield several rows. Only row 0, the first sales point in ascending order,
        ' is returned rather than a total across them.
        Dim dt As New System.Data.DataTable
        Dim skema As DataTableReader
        Dim daDonator As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ConDonator As MySql.Data.MySqlClient.MySqlConnection
        Dim cmdDonator As MySql.Data.MySqlClient.MySqlCommand
        Dim Zaliha_Momentalen As Double
        Try
            ConDonator = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConDonator.Open()
            cmdDonator = New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()
            daDonator = New MySql.Data.MySqlClient.MySqlDataAdapter(Sqlstr, ConDonator)
            daDonator.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            daDonator.SelectCommand.Parameters.AddWithValue("@godina", GodinaServerit)
            daDonator.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto)
            daDonator.Fill(dt)
            ConDonator.Close()

            ' As in the other stock functions, a DBNull in PRODMESTO, no rows or any exception all
            ' give 0; otherwise ZALIHA from column 4 is returned.
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra_restoran = 0
                    Exit Function
                Else
                    Zaliha_Momentalen = dt.Rows(0).Item(4)
                    Mat_Zaliha_Momentalno_Sifra_restoran = Zaliha_Momentalen
                    Exit Function
                End If
            Else
                Zaliha_Momentalen = 0
                Mat_Zaliha_Momentalno_Sifra_restoran = Zaliha_Momentalen
                Exit Function
            End If
        Catch ex As Exception

        End Try

    End Function


End Module
