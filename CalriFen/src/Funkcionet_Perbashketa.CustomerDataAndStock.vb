' Works with customer records, a per-location stock snapshot and exchange rates in MySQL. Customer
' lookup resets a set of module-level fields and fills them from one matching klient row. The two
' _Krijo methods rebuild the in-memory art_zaliha table from a year of inbound, outbound and
' cash-register movements; the two _Update methods then adjust its quantities, so they need the
' table to have been built first. Rates are written by _Incizo_Kurs, and Kthe_Kursin reads the
' rows with the newest date. Text comparison makes string tests such as the "KNIG" check
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.IO.File
Imports System.Security.Cryptography
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Management
Imports System.Data
Imports Telerik.ReportViewer.WinForms
Imports GemBox.Email
Imports GemBox.Email.Handlers


Imports Infragistics.Win.UltraWinGrid
Imports Ionic.Zip
Imports DunaComputers.Fiscal.Razvigorec
Imports DunaComputers.Fiscal
Imports MySqlBackup

Partial Module Funkcionet_Perbashketa
    ''' <summary>
    ''' Fills the module-level customer fields from the account code, trying a second lookup by
    ''' Klient_ID when the first one finds no usable customer. Callers read the fields afterwards
    ''' instead of a return value.
    ''' </summary>
    Public Sub MeriteDhenat_Kupuvac(ByVal Kontoja As String)
        Dim sqlSelect As String
        ' A setting of 0 matches on the main account column; any other value matches on the
        ' sub-account column.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlSelect = " SELECT klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_Pobaruva, Klient_ID, klient.Klient_perqindja, klient.Klient_Email FROM klient WHERE  klient.Klient_Konto = @Kontoja "
        Else
            sqlSelect = "SELECT klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, Klient_Pobaruva, Klient_ID, klient.Klient_perqindja, klient.Klient_Email FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja"
        End If
        ' The fields are reset first so that a miss, a duplicate match or an error does not leave
        ' the previous customer's data behind. After a failure they keep whatever was assigned
        ' before it.
        KupuvacEmri = ""
        KupuvacAdresa = ""
        KupuvacMesto = ""
        Kupuvac_Max_Zaostanat_dolg = 0
        Kupuvac_ID = 0
        Kupuvac_Rabat = 0
        Kupuvac_Email = ""
        Dim dt As New DataTable
        Dim MyConnection As MySqlConnection = Nothing
        Try
            Dim dataAdapter As MySqlDataAdapter
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            Dim sqlComm As New MySqlCommand
            dt.Clear()
            dataAdapter = New MySqlDataAdapter(sqlSelect, MyConnection)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            dataAdapter.Fill(dt)
            MyConnection.Close()
            ' Only an exact single match is used. Zero rows or several rows leave Kupuvac_ID at 0,
            ' which triggers the ID fallback below.
            If dt.Rows.Count = 1 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    KupuvacEmri = ""
                Else
                    KupuvacEmri = dt.Rows(0).Item(0)
                End If
                If IsDBNull(dt.Rows(0).Item(3)) Then
                    KupuvacAdresa = ""
                Else
                    KupuvacAdresa = dt.Rows(0).Item(3)
                End If
                If IsDBNull(dt.Rows(0).Item(4)) Then
                Else
                    ' The street number is appended after a space. For example, street "Main" and
                    ' number "5" give "Main 5". A null street with number "5" gives " 5".
                    KupuvacAdresa = KupuvacAdresa + " " & dt.Rows(0).Item(4)
                End If
                If IsDBNull(dt.Rows(0).Item(1)) Then
                    KupuvacMesto = ""
                Else
                    KupuvacMesto = dt.Rows(0).Item(1)
                End If
                If IsDBNull(dt.Rows(0).Item(5)) Then
                    Kupuvac_Max_Zaostanat_dolg = 0
                Else
                    Kupuvac_Max_Zaostanat_dolg = dt.Rows(0).Item(5)
                End If
                If IsDBNull(dt.Rows(0).Item(6)) Then
                    Kupuvac_ID = 0
                Else
                    Kupuvac_ID = dt.Rows(0).Item(6)
                End If
                If IsDBNull(dt.Rows(0).Item(7)) Then
                    Kupuvac_Rabat = 0
                Else
                    Kupuvac_Rabat = dt.Rows(0).Item(7)
                End If
                If IsDBNull(dt.Rows(0).Item(8)) Then
                    Kupuvac_Email = ""
                Else
                    Kupuvac_Email = dt.Rows(0).Item(8)
                End If
            End If
            ' Kupuvac_ID is still 0 if the account lookup missed or the matched row had a null or
            ' zero ID. The same text is then tried as a Klient_ID.
            If Kupuvac_ID = 0 Then
                ' Under text comparison a Nothing string equals "". An empty code therefore only
                ' resets the fields and skips the second query.
                If Kontoja = Nothing Or Kontoja = "" Then
                    KupuvacEmri = ""
                    KupuvacAdresa = ""
                    KupuvacMesto = ""
                    Kupuvac_Max_Zaostanat_dolg = 0
                    Kupuvac_ID = 0
                    Kupuvac_Rabat = 0
                    Kupuvac_Email = ""
                Else
                    sqlSelect = "SELECT Klient_Emri, Klient_Vendi, Klient_Tel, Klient_Rruga, Klient_RrugaNr, Klient_Pobaruva, Klient_ID, Klient_perqindja, Klient_Email FROM klient WHERE Klient_ID = @Kontoja"
                    ' The rows are cleared so that the count test below sees only the result of
                    ' the ID query.
                    dt.Rows.Clear()
                    MyConnection.Open()
                    dataAdapter = New MySqlDataAdapter(sqlSelect, MyConnection)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
                    dataAdapter.Fill(dt)
                    MyConnection.Close()
                    If dt.Rows.Count = 1 Then
                        If IsDBNull(dt.Rows(0).Item(0)) Then
                            KupuvacEmri = ""
                        Else
                            KupuvacEmri = dt.Rows(0).Item(0)
                        End If
                        If IsDBNull(dt.Rows(0).Item(3)) Then
                            KupuvacAdresa = ""
                        Else
                            KupuvacAdresa = dt.Rows(0).Item(3)
                        End If
                        If IsDBNull(dt.Rows(0).Item(4)) Then
                        Else
                            KupuvacAdresa = KupuvacAdresa + " " & dt.Rows(0).Item(4)
                        End If
                        If IsDBNull(dt.Rows(0).Item(1)) Then
                            KupuvacMesto = ""
                        Else
                            KupuvacMesto = dt.Rows(0).Item(1)
                        End If
                        If IsDBNull(dt.Rows(0).Item(5)) Then
                            Kupuvac_Max_Zaostanat_dolg = 0
                        Else
                            Kupuvac_Max_Zaostanat_dolg = dt.Rows(0).Item(5)
                        End If
                        If IsDBNull(dt.Rows(0).Item(6)) Then
                            Kupuvac_ID = 0
                        Else
                            Kupuvac_ID = dt.Rows(0).Item(6)
                        End If
                        If IsDBNull(dt.Rows(0).Item(7)) Then
                            Kupuvac_Rabat = 0
                        Else
                            Kupuvac_Rabat = dt.Rows(0).Item(7)
                        End If
                        If IsDBNull(dt.Rows(0).Item(8)) Then
                            Kupuvac_Email = ""
                        Else
                            Kupuvac_Email = dt.Rows(0).Item(8)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds art_zaliha with the stock of every active work unit for one year. Any rows already
    ''' in the table are discarded.
    ''' </summary>
    Public Sub _Krijo_Zaliha_Art(ByVal Prodmesto As String, ByVal datum As Date)
        Dim prGd As String = ""
        ' For the "KNIG" program type the year comes from the working-year setting. Otherwise it
        ' comes from the date's year.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            prGd = My.Settings.Prg_Rabotna_Godina
        Else
            prGd = datum.Year.ToString
        End If
        Dim MyConnection As MySqlConnection = Nothing
        Try
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim dataAdapter As MySqlDataAdapter
            Dim sqlComm As New MySqlCommand
            ' The table uses the MEMORY engine, so its rows live only in server memory. Both
            ' _Krijo methods drop and recreate it, and whichever runs last decides its contents.
            Dim sqlCmd As String = " DROP TABLE IF EXISTS `art_zaliha`;CREATE TABLE `art_zaliha` (`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT,`Zaliha_PrMesto` double DEFAULT '0',`Zaliha_Sifra` varchar(6) DEFAULT '',`Zaliha_Kol` double DEFAULT '0',PRIMARY KEY (`Zaliha_ID`)) ENGINE=MEMORY DEFAULT CHARSET=utf8; "
            MyConnection.Open()
            With sqlComm
                .CommandText = sqlCmd
                .Connection = MyConnection
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
            ' Only units whose delete flag is 0 are included. Each unit's account code becomes the
            ' location filter of one INSERT.
            Dim sqlSelect As String = "SELECT njesia_pune.NjesiaPune_Konto FROM njesia_pune WHERE NjesiaPune_delete =  0"
            Dim dt As New DataTable
            MyConnection.Open()
            dt.Clear()
            dataAdapter = New MySqlDataAdapter(sqlSelect, MyConnection)

            dataAdapter.Fill(dt)
            MyConnection.Close()
            If dt.Rows.Count > 0 Then
                For I = 0 To dt.Rows.Count - 1
                    ' Each source table is first grouped per item and location. The outer query
                    ' then sums them, giving stock = in − out − cash out. For example, 10 in, 3
                    ' out and 2 through the register leave 5. An item with only outbound rows gets
                    ' a negative quantity. UNION ALL keeps identical rows coming from different
                    ' sources, which plain UNION would merge. Rows marked as services (Usluga ≠ 0)
                    ' and rows with a null location or item are excluded.
                    sqlCmd = " INSERT into art_Zaliha (Zaliha_PrMesto, Zaliha_Sifra, Zaliha_Kol)  " &
                            "SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA FROM  ( " &
                            "SELECT Mat_ST_IN_Pr1                 AS PRODMESTO, Mat_ST_IN_Sifra           as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , 0                                 as QTYOUT " &
                            "FROM mat_stavki_in        where DATE(Mat_ST_IN_Datum)           BETWEEN @OdData AND @DoData  AND Mat_St_In_Usluga = 0           GROUP BY Mat_ST_IN_Sifra ,          Mat_ST_IN_Pr1 " &
                            " UNION ALL   " &
                            "SELECT Mat_Stavki_Out_ProdMesto      AS PRODMESTO, Mat_Stavki_Out_Sifra      as IDs, 0                   as QTYIN, sum(Mat_Stavki_Out_Kolicina)       as QTYOUT " &
                            "FROM mat_stavki_out       WHERE DATE(Mat_Stavki_Out_Datum)      BETWEEN @OdData AND @DoData  AND Mat_Stavki_Out_Usluga = 0      GROUP BY Mat_Stavki_Out_Sifra ,     Mat_Stavki_Out_ProdMesto  " &
                            " UNION ALL   " &
                            "SELECT Mat_Stavki_Out_Kasa_ProdMesto AS PRODMESTO, Mat_Stavki_Out_Kasa_Sifra as IDs, 0                   as QTYIN, Sum(Mat_Stavki_Out_Kasa_Kolicina)  as QTYOUT " &
                            "FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN @OdData AND @DoData  AND Mat_Stavki_Out_Kasa_Usluga = 0 " &
                            "GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " &
                            " ) AS a " &
                            "WHERE a.PRODMESTO = @Konto AND  a.PRODMESTO IS NOT NULL AND a.IDs IS NOT NULL GROUP BY a.PRODMESTO, a.IDs ORDER BY a.PRODMESTO , a.IDs ASC;"
                    MyConnection.Open()
                    With sqlComm
                        .CommandText = sqlCmd
                        .Connection = MyConnection
                        ' The same command object is reused for every unit, so its parameters must
                        ' be cleared before each INSERT. Otherwise adding them again would
                        ' duplicate the names.
                        .Parameters.Clear()
                        ' The range covers the whole year, for example "2024-01-01" to
                        ' "2024-12-31". Because DATE() drops the time part, movements during the
                        ' last day are still counted.
                        .Parameters.AddWithValue("@OdData", prGd & "-01-01")
                        .Parameters.AddWithValue("@DoData", prGd & "-12-31")
                        .Parameters.AddWithValue("@Konto", dt.Rows(I).Item(0) & "")
                        .ExecuteNonQuery()
                    End With
                    MyConnection.Close()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Works like _Krijo_Zaliha_Art but fills art_zaliha for the single location passed in. Rows
    ''' for all other locations disappear.
    ''' </summary>
    Public Sub _Krijo_Zaliha_Art_Sipas_Prod_mesto(ByVal Prodmesto As String, ByVal datum As Date)
        Dim prGd As String = ""
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            prGd = My.Settings.Prg_Rabotna_Godina
        Else
            prGd = datum.Year.ToString
        End If
        Dim MyConnection As New MySqlConnection(My.Settings.DBConnStr)
        Dim sqlComm As New MySqlCommand
        Dim sqlCmd As String = " DROP TABLE IF EXISTS `art_zaliha`;CREATE TABLE `art_zaliha` (`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT,`Zaliha_PrMesto` double DEFAULT '0',`Zaliha_Sifra` varchar(6) DEFAULT '',`Zaliha_Kol` double DEFAULT '0',PRIMARY KEY (`Zaliha_ID`)) ENGINE=MEMORY DEFAULT CHARSET=utf8; "
        MyConnection.Open()
        ' A failure while recreating the table disposes the connection and rethrows, so the caller
        ' gets the exception. A failure in the INSERT below is only shown in a message box.
        Try
            With sqlComm
                .CommandText = sqlCmd
                .Connection = MyConnection
                .ExecuteNonQuery()
            End With
        Catch
            MyConnection.Dispose()
            Throw
        End Try
        MyConnection.Close()
        Try
            MyConnection.Open()
            sqlCmd = " INSERT into art_Zaliha (Zaliha_PrMesto, Zaliha_Sifra, Zaliha_Kol)  " &
                        "SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA FROM  ( " &
                        "SELECT Mat_ST_IN_Pr1                 AS PRODMESTO, Mat_ST_IN_Sifra           as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , 0                                 as QTYOUT " &
                        "FROM mat_stavki_in        where DATE(Mat_ST_IN_Datum)           BETWEEN @OdData AND @DoData  AND Mat_St_In_Usluga = 0           GROUP BY Mat_ST_IN_Sifra ,          Mat_ST_IN_Pr1 " &
                        " UNION ALL   " &
                        "SELECT Mat_Stavki_Out_ProdMesto      AS PRODMESTO, Mat_Stavki_Out_Sifra      as IDs, 0                   as QTYIN, sum(Mat_Stavki_Out_Kolicina)       as QTYOUT " &
                        "FROM mat_stavki_out       WHERE DATE(Mat_Stavki_Out_Datum)      BETWEEN @OdData AND @DoData  AND Mat_Stavki_Out_Usluga = 0      GROUP BY Mat_Stavki_Out_Sifra ,     Mat_Stavki_Out_ProdMesto  " &
                        " UNION ALL   " &
                        "SELECT Mat_Stavki_Out_Kasa_ProdMesto AS PRODMESTO, Mat_Stavki_Out_Kasa_Sifra as IDs, 0                   as QTYIN, Sum(Mat_Stavki_Out_Kasa_Kolicina)  as QTYOUT " &
                        "FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN @OdData AND @DoData  AND Mat_Stavki_Out_Kasa_Usluga = 0 " &
                        "GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " &
                        " ) AS a " &
                        "WHERE a.PRODMESTO = @Prodmesto AND  a.PRODMESTO IS NOT NULL AND a.IDs IS NOT NULL GROUP BY a.PRODMESTO, a.IDs ORDER BY a.PRODMESTO , a.IDs ASC;"
            With sqlComm
                .CommandText = sqlCmd
                .Connection = MyConnection
                .Parameters.Clear()
                .Parameters.AddWithValue("@OdData", prGd & "-01-01")
                .Parameters.AddWithValue("@DoData", prGd & "-12-31")
                ' Appending "" turns a Nothing location into an empty string, so the parameter is
                ' never null.
                .Parameters.AddWithValue("@Prodmesto", Prodmesto & "")
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            MyConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Returns a three-element object array. Index 0 holds the currency and index 1 the rate taken
    ''' from the newest-dated kurs rows, and index 2 stays Nothing.
    ''' </summary>
    Public Function Kthe_Kursin() As Array
        Dim sqlSelect As String
        ' Every row sharing the latest date is returned, but only the first one read is used. When
        ' several currencies share that date, the query does not fix which one comes first.
        sqlSelect = "SELECT Kurs_Valuta, Kurs_Kursi FROM kurs WHERE Kurs_data = (select max(kurs.Kurs_data) FROM kurs)"
        Dim dt As New DataTable
        Try
            Dim MyConnection As MySqlConnection
            Dim dataAdapter As MySqlDataAdapter
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            Dim sqlComm As New MySqlCommand
            dt.Clear()
            dataAdapter = New MySqlDataAdapter(sqlSelect, MyConnection)
            dataAdapter.Fill(dt)
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Dim row = New Object(2) {}
        ' When no rows come back, including after an error shown by the message box above, or when
        ' the currency is null, a fixed currency/rate pair is returned. In that case the rate is a
        ' string, not a number.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then
            row(0) = "EUR"
            row(1) = "61.5"
        Else
            row(0) = dt.Rows(0).Item(0)
            row(1) = dt.Rows(0).Item(1)
        End If
        Return row
    End Function
    ''' <summary>
    ''' Stores one rate row. Because Kthe_Kursin picks the maximum Kurs_data, a row dated later than
    ''' all others becomes the rate it returns.
    ''' </summary>
    Public Sub _Incizo_Kurs(ByVal _Kurs As Double, ByVal _Valuta As String, ByVal _Data As Date)
        Dim MyConnection As MySqlConnection
        Dim sqlcommand As MySqlCommand
        Dim sqlCmd As String
        Try
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            sqlcommand = New MySqlCommand

            sqlCmd = "INSERT INTO kurs ( Kurs_Valuta, Kurs_Kursi, Kurs_data   ) " &
                     " VALUES (  @Kurs_Valuta, @Kurs_Kursi, @Kurs_data  ) "
            MyConnection.Open()
            With sqlcommand
                .CommandText = sqlCmd
                .Connection = MyConnection
                .Parameters.AddWithValue("@Kurs_Valuta", _Valuta)
                .Parameters.AddWithValue("@Kurs_Kursi", _Kurs)
                ' The date is sent as formatted text with the time included. Two rows on the same
                ' day but at different times therefore do not share the maximum date.
                .Parameters.AddWithValue("@Kurs_data", Format(_Data, "yyyy-MM-dd HH:mm:ss"))
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Subtracts a quantity from one item's stock at one location in art_zaliha. If no row matches,
    ''' nothing changes and no row is added. If the table has not been built in this server session,
    ''' the error is only shown in a message box.
    ''' </summary>
    Public Sub _Update_Art_Zaliha_minus(ByVal _Prmesto As String, ByVal _Shifra As String, ByVal _Kolicina As Double)
        Dim MyConnection As MySqlConnection
        Dim sqlcommand As MySqlCommand
        Dim sqlCmd As String
        Try
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            sqlcommand = New MySqlCommand
            ' The quantity is spliced into the SQL text from NUmDec2's result, while location and
            ' item code travel as parameters.
            sqlCmd = "UPDate art_zaliha set art_zaliha.Zaliha_Kol = (art_zaliha.Zaliha_Kol - " & NUmDec2(_Kolicina, 2) & ") Where art_zaliha.Zaliha_PrMesto = @Prmesto AND art_zaliha.Zaliha_Sifra = @Shifra"
            MyConnection.Open()
            With sqlcommand
                .CommandText = sqlCmd
                .Connection = MyConnection
                .Parameters.AddWithValue("@Prmesto", _Prmesto & "")
                .Parameters.AddWithValue("@Shifra", _Shifra & "")
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a quantity to one item's stock at one location in art_zaliha. It mirrors the minus
    ''' variant, with the same no-match and missing-table behaviour.
    ''' </summary>
    Public Sub _Update_Art_Zaliha_plus(ByVal _Prmesto As String, ByVal _Shifra As String, ByVal _Kolicina As Double)
        Dim MyConnection As MySqlConnection
        Dim sqlcommand As MySqlCommand
        Dim sqlCmd As String
        Try
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            sqlcommand = New MySqlCommand
            sqlCmd = "UPDate art_zaliha set art_zaliha.Zaliha_Kol = (art_zaliha.Zaliha_Kol + " & NUmDec2(_Kolicina, 2) & ") Where art_zaliha.Zaliha_PrMesto = @Prmesto AND art_zaliha.Zaliha_Sifra = @Shifra"
            MyConnection.Open()
            With sqlcommand
                .CommandText = sqlCmd
                .Connection = MyConnection
                .Parameters.AddWithValue("@Prmesto", _Prmesto & "")
                .Parameters.AddWithValue("@Shifra", _Shifra & "")
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Module
