' Database helpers for stock, cash-register and ledger work. They insert sale lines and financial
' posting lines, and compute the next document number, weighted average purchase and selling
' prices from stock movement rows, and the last day of a month. They also rebuild and fill a label
' item table, check for tables, add columns and back up the user settings file. Each routine opens
' its own MySQL connection, runs a single statement and closes it, so they share no state; the
' only required order is that Krijo_Art_Tiket_Bazen creates art_tiket before items are inserted
' into it. The writing routines, the document-number lookup and the backup swallow their errors,
' while the table checks and the price queries let query errors reach the caller; Option Compare
' Text makes string = comparisons in this file case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Xml.Serialization
Imports System.Configuration
Imports System.Data.OleDb

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Writes one sale line of a cash-register document as a single row of mat_stavki_out_kasa.
    ''' Each call uses its own connection, so the lines of one receipt are separate inserts with no
    ''' shared transaction: if a later line fails, earlier lines stay written. Any exception, from
    ''' the connection, the insert or a constraint, is swallowed, and the caller gets no sign that
    ''' the row is missing.
    ''' </summary>
    Friend Sub incizo_Kasa_Stavki(ByVal ProdMesto As String, _
                                        ByVal Kupuvac As String, _
                                       ByVal TipDok As String, _
                                       ByVal BrKasa As Double, _
                                       ByVal User As Double, _
                                       ByVal BrDok As Double, _
                                       ByVal Datum As Date, _
                                      ByVal Rbr As Double, _
                                      ByVal Sifra As String, _
                                      ByVal Naziv As String, _
                                      ByVal EdMera As String, _
                                      ByVal Kolicina As Double, _
                                      ByVal ProCenaBezDDV As Double, _
                                      ByVal ProCenaSoDDV As Double, _
                                      ByVal IznosBezDDV As Double, _
                                      ByVal IznosSoDDV As Double, _
                                      ByVal Usluga As Byte, _
                                      ByVal DDVStapka As Double, _
                                      ByVal Save As Byte, _
                                      ByVal DateTimeRec As Date, _
                                      ByVal Storno As Byte, _
                                      ByVal MK As Byte, _
                                      ByVal Nacin As Byte, _
                                      ByVal RabPosto As Double, _
                                      ByVal RabDen As Double, _
                                      ByVal Kasa_FID As String, _
                                      ByVal KupuvacID As Integer)

        Try
            Dim cn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As MySqlCommand = New MySqlCommand
            Dim SqlStr As String
            ' The column list and the VALUES list are matched by position, while the parameters
            ' below are matched by name. A new column needs its placeholder at the same position
            ' and an AddWithValue call with exactly that placeholder name.
            SqlStr = "INSERT INTO mat_stavki_out_kasa ( " & _
                                            "Mat_Stavki_Out_Kasa_ProdMesto, " & _
                                            "Mat_Stavki_Out_Kasa_Kupuvac, " & _
                                            "Mat_Stavki_Out_Kasa_TipDok, " & _
                                            "Mat_Stavki_Out_Kasa_BrKasa, " & _
                                            "Mat_Stavki_Out_Kasa_User, " & _
                                            "Mat_Stavki_Out_Kasa_BrDok, " & _
                                            "Mat_Stavki_Out_Kasa_Datum, " & _
                                            "Mat_Stavki_Out_Kasa_Rbr, " & _
                                            "Mat_Stavki_Out_Kasa_Sifra, " & _
                                            "Mat_Stavki_Out_Kasa_Naziv, " & _
                                            "Mat_Stavki_Out_Kasa_EdMera, " & _
                                            " " & _
                                            "Mat_Stavki_Out_Kasa_Kolicina, " & _
                                            "Mat_Stavki_Out_Kasa_ProCenaBezDDV, " & _
                                            "Mat_Stavki_Out_Kasa_ProCenaSoDDV, " & _
                                            "Mat_Stavki_Out_Kasa_IznosBezDDV, " & _
                                            "Mat_Stavki_Out_Kasa_IznosSoDDV, " & _
                                            "Mat_Stavki_Out_Kasa_Usluga, " & _
                                            "Mat_Stavki_Out_Kasa_DDVStapka, " & _
                                            "Mat_Stavki_Out_Kasa_Save, " & _
                                            "Mat_Stavki_Out_DateTimeRec, " & _
                                            "Mat_Stavki_Out_Kasa_Storno, " & _
                                            "Mat_Stavki_Out_Kasa_MK, " & _
                                            "Mat_Stavki_Out_Kasa_Nacin, " & _
                                            "Mat_Stavki_Out_Kasa_Rabat_Posto, " & _
                                            "Mat_Stavki_Out_Kasa_Rabat_Den, " & _
                                            "Mat_Stavki_Out_Kasa_FID, " & _
                                            "Mat_Stavki_Out_Kasa_Kupuvac_ID " & _
                                  "  ) " & _
                                  " VALUES ( " & _
                                  " @Mat_Stavki_Out_Kasa_ProdMesto, " & _
                                  "@Mat_Stavki_Out_Kasa_Kupuvac, " & _
                                  "@Mat_Stavki_Out_Kasa_TipDok, " & _
                                  "@Mat_Stavki_Out_Kasa_BrKasa, " & _
                                  "@Mat_Stavki_Out_Kasa_User, " & _
                                  "@Mat_Stavki_Out_Kasa_BrDok, " & _
                                  "@Mat_Stavki_Out_Kasa_Datum, " & _
                                  "@Mat_Stavki_Out_Kasa_Rbr, " & _
                                  "@Mat_Stavki_Out_Kasa_Sifra, " & _
                                  "@Mat_Stavki_Out_Kasa_Naziv, " & _
                                  "@Mat_Stavki_Out_Kasa_EdMera, " & _
                                  " " & _
                                  "@Mat_Stavki_Out_Kasa_Kolicina, " & _
                                  "@Mat_Stavki_Out_Kasa_ProCenaBezDDV, " & _
                                  "@Mat_Stavki_Out_Kasa_ProCenaSoDDV, " & _
                                  "@Mat_Stavki_Out_Kasa_IznosBezDDV, " & _
                                  "@Mat_Stavki_Out_Kasa_IznosSoDDV, " & _
                                  "@Mat_Stavki_Out_Kasa_Usluga, " & _
                                  "@Mat_Stavki_Out_Kasa_DDVStapka, " & _
                                  "@Mat_Stavki_Out_Kasa_Save, " & _
                                  "@Mat_Stavki_Out_DateTimeRec, " & _
                                  "@Mat_Stavki_Out_Kasa_Storno, " & _
                                  "@Mat_Stavki_Out_Kasa_MK, " & _
                                  "@Mat_Stavki_Out_Kasa_Nacin, " & _
                                  "@Mat_Stavki_Out_Kasa_Rabat_Posto, " & _
                                  "@Mat_Stavki_Out_Kasa_Rabat_Den, " & _
                                  "@Mat_Stavki_Out_Kasa_FID, " & _
                                  "@Mat_Stavki_Out_Kasa_Kupuvac_ID " & _
                                  " ) " & _
                                  ";"
            cn.Open()
            With cmd
                .CommandText = SqlStr
                .Connection = cn
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac", Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_TipDok", TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrKasa", BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_User", User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrDok", BrDok)
                ' The document date is sent as formatted text rather than a Date, so the server
                ' parses the string into the column; the time of day is kept.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Datum", Format(Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rbr", Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Sifra", Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Naziv", Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_EdMera", EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kolicina", Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaBezDDV", ProCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaSoDDV", ProCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosBezDDV", IznosBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosSoDDV", IznosSoDDV)

                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Usluga", Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_DDVStapka", DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Save", Save)

                ' The record timestamp is the local clock at the moment of insertion, in the same
                ' text format as Datum.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Format(Now(), "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Storno", Storno)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_MK", MK)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Nacin", Nacin)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Posto", RabPosto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Den", RabDen)

                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_FID", Kasa_FID)


                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac_ID", KupuvacID)

                .ExecuteNonQuery()
            End With

            cn.Close()

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Writes one posting line of a financial order into fin_stav. The amount goes into the debit
    ''' or credit column according to DP, while Fin_Stav_Iznos always holds the full amount and
    ''' Fin_Stav_DP keeps the flag itself. Like the sale-line insert, it uses its own connection and
    ''' swallows every exception.
    ''' </summary>
    Friend Sub Krijo_stavka_Nalog(ByVal tipnal As Integer, _
                                       ByVal tipnalemri As String, _
                                      ByVal brnal As Integer, _
                                     ByVal datumnal As Date, _
                                     ByVal datumevd As Date, _
                                     ByVal konto As String, _
                                    ByVal Opis As String, _
                                    ByVal iznos As Double, _
                                    ByVal DP As String, _
                                    ByVal Fidi As String)

        Try

            Dim cn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As MySqlCommand = New MySqlCommand
            Dim SqlStr As String
            SqlStr = "INSERT INTO fin_stav ( Fin_Stav_tip_nal_ID, " & _
                                           "Fin_Stav_tip_nal_emri, " & _
                                            " Fin_Stav_Br_nalog, " & _
                                            "Fin_Stav_Nr_rend, " & _
                                            "Fin_Stav_Datum_nal, " & _
                                            " Fin_Stav_Datum_evid, " & _
                                            "Fin_Stav_KonPlan_Anal_ID, " & _
                                            "Fin_Stav_Opis, " & _
                                            "Fin_Stav_Dolzi, " & _
                                            "Fin_Stav_Pobaruva, " & _
                                            "Fin_Stav_Iznos, " & _
                                            " Fin_Stav_DP, " & _
                                            "Fin_Stav_pershkrim, " & _
                                            "Fin_Stav_User_ID, " & _
                                            "Fin_Stav_Datetime " & _
                                  "  ) " & _
                                  " VALUES ( " & _
                                   " @Fin_Stav_tip_nal_ID, " & _
                                  "@Fin_Stav_tip_nal_emri, " & _
                                  " @Fin_Stav_Br_nalog, " & _
                                  "@Fin_Stav_Nr_rend, " & _
                                  "@Fin_Stav_Datum_nal, " & _
                                  " @Fin_Stav_Datum_evid, " & _
                                  "@Fin_Stav_KonPlan_Anal_ID, " & _
                                  "@Fin_Stav_Opis, " & _
                                  "@Fin_Stav_Dolzi, " & _
                                  "@Fin_Stav_Pobaruva, " & _
                                  "@Fin_Stav_Iznos, " & _
                                  " @Fin_Stav_DP, " & _
                                  "@Fin_Stav_pershkrim, " & _
                                  "@Fin_Stav_User_ID, " & _
                                  "@Fin_Stav_Datetime " & _
 "  ) "

            Dim dolzi As Double
            Dim pobaruva As Double
            ' Because of Option Compare Text, lowercase d and p select the same branches. Any
            ' other DP value leaves both dolzi and pobaruva at the Double default of 0, so the
            ' amount then appears only in Fin_Stav_Iznos. Example: iznos 150 with DP = P gives
            ' dolzi 0 and pobaruva 150.
            If DP = "D" Then
                dolzi = iznos
                pobaruva = 0
            ElseIf DP = "P" Then
                dolzi = 0
                pobaruva = iznos
            End If

            cn.Open()
            With cmd
                .CommandText = SqlStr
                .Connection = cn
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)

                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)

                ' The line number within the order is always written as 0 here.
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", dolzi)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", pobaruva)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                ' The user id comes from the application settings, not from the caller.
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only the date part of the current clock is stored as the entry time.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now(), "yyyy-MM-dd"))
                .ExecuteNonQuery()

            End With

            cn.Close()


        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Returns the next document number for a document type at a sales point. It takes the highest
    ''' Mat_FinDok_BrDok among rows whose type and Mat_FinDok_KontoPr1 match, then adds one.
    ''' Example: existing numbers 7, 12 and 41 give 42. The number is only computed here and is not
    ''' written to the table.
    ''' </summary>
    Friend Function Krijo_FinDok_BrojDok_IN(ByVal tipdok As String, ByVal ProdMesto As String) As Integer
        Dim SqlStr As String
        ' An aggregate MAX without GROUP BY yields exactly one row even when nothing matches, and
        ' that row then holds NULL. The ORDER BY has no effect on the single row.
        SqlStr = "SELECT MAX( mat_findok.Mat_FinDok_BrDok) FROM mat_findok WHERE mat_findok.Mat_FinDok_TipDok = @TipDok AND mat_findok.Mat_FinDok_KontoPr1 = @ProdMesto ORDER BY mat_findok.Mat_FinDok_BrDok DESC;"
        Dim dsTabela As DataTable = New DataTable
        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr) 'CONNECTION STR
            cn.Open() ' open connection
            Dim cmd As MySqlCommand = New MySqlCommand 'COMMAND function
            dsTabela.Clear() 'Clear dataset (table) before filing
            Dim da As New MySqlDataAdapter(SqlStr, cn)
            da.SelectCommand.Parameters.AddWithValue("@TipDok", tipdok)
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
            ' If the query fails, the error is swallowed and dsTabela stays empty, which leads to
            ' the Else branch and a result of 1.
            da.Fill(dsTabela)
            cn.Close() 'END disconnect from DB
        Catch ex As Exception 'for all errors
        End Try

        Dim currentid As Integer = 0
        ' After a successful query the row count is 1, so this branch runs even for a type with no
        ' documents yet. The NULL maximum then goes through NotNull with 0 as its fallback before
        ' the increment.
        If dsTabela.Rows.Count > 0 Then
            currentid = Funkcionet_Perbashketa.NotNull(dsTabela.Rows(0).Item(0), 0)
            Return currentid + 1
        Else
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Returns the last calendar day of MyDate's month at midnight, dropping any time of day.
    ''' DaysInMonth handles month length and leap years, so a February date gives day 29 in a leap
    ''' year and day 28 otherwise.
    ''' </summary>
    Friend Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim lastDay As Integer
        lastDay = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim EndOfMonthDate As New DateTime(MyDate.Year, MyDate.Month, lastDay)
        Return EndOfMonthDate
    End Function

    ''' <summary>
    ''' Adds one item row to art_tiket, which must already exist. Only the five given columns are
    ''' written, and the blob, description and model columns take their defaults. The table limits
    ''' Sifra to 6 characters and Barcode to 15, so longer values are cut or rejected depending on
    ''' the server's SQL mode. A rejection is swallowed like any other error.
    ''' </summary>
    Friend Sub Incizo_Tiket_Artikujt(ByVal artSifra As String, ByVal artErmi As String, ByVal artCmimi As Double, ByVal artBarcode As String, ByVal artSasia As Integer)
        Dim SQLstr As String
        SQLstr = " INSERT INTO art_tiket (ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Sasia) " & _
               "VALUES ( @ArtTik_Sifra, @ArtTik_Emri, @ArtTik_Cmimi, @ArtTik_Barcode, @ArtTik_Sasia )"
        Dim cmd As New MySqlCommand

        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            With cmd
                .CommandText = SQLstr
                .Connection = cn
                .Parameters.AddWithValue("@ArtTik_Sifra", artSifra)
                .Parameters.AddWithValue("@ArtTik_Emri", artErmi)
                .Parameters.AddWithValue("@ArtTik_Cmimi", artCmimi)
                .Parameters.AddWithValue("@ArtTik_Barcode", artBarcode)
                .Parameters.AddWithValue("@ArtTik_Sasia", artSasia)
                .ExecuteNonQuery()
            End With
            cn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds art_tiket from scratch: the existing table and every row in it are dropped before
    ''' the empty table is created again. The DROP and CREATE statements run as one batch in a
    ''' single command, and a failure in either is swallowed.
    ''' </summary>
    Friend Sub Krijo_Art_Tiket_Bazen()
        Dim SQLstr As String
        SQLstr = "DROP TABLE IF EXISTS `art_tiket`; " & _
                      "CREATE TABLE `art_tiket` ( " & _
                      "  `ArtTik_Sifra` varchar(6) DEFAULT '', " & _
                      "  `ArtTik_Emri` varchar(150) DEFAULT '', " & _
                      "  `ArtTik_Cmimi` double DEFAULT '0', " & _
                      "  `ArtTik_Barcode` varchar(15) DEFAULT '', " & _
                      "  `ArtTik_Sasia` int(11) DEFAULT '0', " & _
                      "  `ArtTik_Deka1` blob, " & _
                      "  `ArtTik_Deka2` blob, " & _
                      "  `ArtTik_Deka3` blob, " & _
                      "  `ArtTik_Deka4` blob, " & _
                      "  `ArtTik_Pershkrim` varchar(255) DEFAULT NULL," & _
                      " `ArtTik_Model` varchar(50) DEFAULT '' " & _
                      ") ENGINE=InnoDB DEFAULT CHARSET=utf8;"

        Dim cmd As New MySqlCommand

        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            With cmd
                .CommandText = SQLstr
                .Connection = cn
                .ExecuteNonQuery()
            End With
            cn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Calls the server's stored procedure AddColumnUnlessExists with the database name, table
    ''' name, column name and column definition, all passed as text. The parameter names must match
    ''' the procedure's own parameter names, because stored-procedure parameters are bound by name.
    ''' Errors are swallowed.
    ''' </summary>
    Friend Sub Krijo_Kolona_Ne_Table(ByVal _DBName As String, ByVal _TableName As String, ByVal _FieldName As String, ByVal _FieldDef As String)

        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As MySqlCommand = New MySqlCommand

            cn.Open()

            cmd.Connection = cn
            cmd.CommandText = "AddColumnUnlessExists"
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("@dbName", _DBName)
            ' Input is already the default direction for a parameter, so these Direction settings
            ' leave the call unchanged.
            cmd.Parameters("@dbName").Direction = ParameterDirection.Input
            cmd.Parameters.AddWithValue("@tableName", _TableName)
            cmd.Parameters("@tableName").Direction = ParameterDirection.Input
            cmd.Parameters.AddWithValue("@fieldName", _FieldName)
            cmd.Parameters("@fieldName").Direction = ParameterDirection.Input
            cmd.Parameters.AddWithValue("@fieldDef", _FieldDef)
            cmd.Parameters("@fieldDef").Direction = ParameterDirection.Input

            cmd.ExecuteNonQuery()

            cn.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reports whether a table exists in the database of DBConnStr. SHOW TABLES LIKE treats the
    ''' name as a pattern, so % and _ in it act as wildcards, and a name containing _ can match
    ''' other tables too. True is returned only when exactly one table matches. There is no Try
    ''' here, so connection or query errors reach the caller.
    ''' </summary>
    Friend Function Kontrollo_Egziston_Tabela(ByVal emriTabeles As String) As Boolean
        Dim cn As MySqlConnection = New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dsTabela As DataTable = New DataTable
        cn.ConnectionString = My.Settings.DBConnStr

        Dim SqlStr As String 'SQL string
        SqlStr = "show tables like @emriTabeles;"
        cn.Open() ' open connection

        da = New MySqlDataAdapter(SqlStr, cn)
        da.SelectCommand.Parameters.AddWithValue("@emriTabeles", emriTabeles)
        da.Fill(dsTabela)

        cn.Close() 'END disconnect from DB
        If dsTabela.Rows.Count = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Looks in the jalvelix_system database, using the Prg_* settings on port 3306 and not DBConnStr.
    ''' Unlike Kontrollo_Egziston_Tabela, any number of matches above zero returns True.
    ''' </summary>
    Friend Function Kontrollo_Egziston_Tabela_neJalvelix_System(ByVal emriTabeles As String) As Boolean
        Dim cn As MySqlConnection = New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dsTabela As DataTable = New DataTable
        ' The connection string is assembled from the Prg_ settings. SslMode=Preferred uses
        ' encryption when the server offers it and connects without encryption otherwise.
        cn.ConnectionString = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & _
            ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred;database=jalvelix_system;"
        Dim SqlStr As String 'SQL string
        SqlStr = "show tables like @emriTabeles;"
        cn.Open() ' open connection

        da = New MySqlDataAdapter(SqlStr, cn)
        da.SelectCommand.Parameters.AddWithValue("@emriTabeles", emriTabeles)
        da.Fill(dsTabela)

        cn.Close() 'END disconnect from DB
        If dsTabela.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns the weighted average purchase price without VAT of one item, for sales points whose
    ''' code starts with ProdMesto, over incoming rows of year Godina. Each grouped row adds NUmDec2
    ''' of quantity times price at 2 places to the value total, and adds its quantity to the
    ''' quantity total. The quotient then goes through NUmDec2 at 4 places. Example: 10 units at
    ''' 2.50 and 5 at 3.10 give 25.00 + 15.50 = 40.50, divided by 15 = 2.7.
    ''' </summary>
    Public Function Prosecna_Nabavna_Cena(ByVal Sifraart As String, ByVal ProdMesto As String, ByVal Godina As Integer) As Double
        Dim cn As MySqlConnection = New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dsTabela As DataTable = New DataTable
        cn.ConnectionString = My.Settings.DBConnStr


        dsTabela.Clear() 'Clear dataset (table) before filing
        Dim SqlStr As String
        ' Quantities are summed per date and price, so one day's purchases at different prices
        ' each count at their own price. The year check compares YEAR() with Godina as text.
        SqlStr = "SELECT Mat_ST_IN_Datum AS datum, Sum(Mat_ST_IN_Kol) AS Vlez, Mat_ST_IN_KEdinCenBezDDV AS NabCena, Mat_ST_IN_KEdinCenaSoDDV " & _
        "FROM mat_stavki_in " & _
        "WHERE  Mat_ST_IN_Sifra = @Sifraart AND Mat_ST_IN_Pr1 LIKE CONCAT(@ProdMesto, '%') AND YEAR(Mat_ST_IN_Datum) = '" & _
        Godina & "' " & _
        "GROUP BY mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV " & _
        "ORDER BY mat_stavki_in.Mat_ST_IN_DataTimeRec"


        ' Try with Finally and no Catch: the connection is closed either way, and a query error
        ' still reaches the caller.
        Try
        cn.Open() ' open connection
        da = New MySqlDataAdapter(SqlStr, cn)
        da.SelectCommand.Parameters.AddWithValue("@Sifraart", Sifraart)
        da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
        da.Fill(dsTabela)
        Finally
        cn.Close() 'END disconnect from DB
        End Try

        Dim Vkupno_Nab_Cena As Double = 0
        Dim Vkupno_Vlez_Cena As Double = 0
        Dim Nabavna_Cena As Double = 0
        Dim ProsekCena As String = ""
        Dim Nabavka As String = ProdMesto
        Dim Vkupno_Vlez_Kol As Double = 0
        Dim SekojPostoRec As Double = 0
        Dim Vkupen_Nab_Vlez As Double = 0
        Dim prod_Nab_Cena As Double = 0
        Dim Vkupna As Double = 0

        ' Substring(0, 3) throws when ProdMesto is shorter than three characters, before any
        ' branch runs. The 663 branch and the final Else compute the same sum. The middle branch
        ' only short-cuts an empty result to 0, which the 663 branch also reaches through 0 / 0.
        If ProdMesto.Substring(0, 3) = "663" Then
            For i As Integer = 0 To dsTabela.Rows.Count - 1 Step 1
                ' Item(1) is the summed quantity and Item(2) the unit price without VAT. Both
                ' arrive as Object and are multiplied through late binding.
                Vkupno_Nab_Cena += NUmDec2(dsTabela.Rows(i).Item(1) * dsTabela.Rows(i).Item(2), 2)
                Vkupno_Vlez_Kol = Vkupno_Vlez_Kol + dsTabela.Rows(i).Item(1)
            Next
            Try
                ' Double division by a zero quantity does not throw: 0 / 0 gives NaN, and a
                ' non-zero total over 0 gives an infinity. The quotient is turned into text in
                ' ProsekCena and compared against the names of those values; a match sets the
                ' price to 0 and jumps straight to the return.
                ProsekCena = Vkupno_Nab_Cena / Vkupno_Vlez_Kol
                If ProsekCena = "NaN" Or ProsekCena = "Infinity" Or ProsekCena = "-Infinity" Or ProsekCena = "-NaN" Then
                    prod_Nab_Cena = 0
                    GoTo Prekini
                End If
                prod_Nab_Cena = (Vkupno_Nab_Cena / Vkupno_Vlez_Kol)
            Catch ex As Exception

            End Try
        ElseIf (dsTabela.Rows.Count = 0) Then
            prod_Nab_Cena = 0
        Else
            ' Same accumulation as the 663 branch, for any other sales point code that has at
            ' least one row.
            For i As Integer = 0 To dsTabela.Rows.Count - 1 Step 1
                Vkupno_Nab_Cena = Vkupno_Nab_Cena + NUmDec2(dsTabela.Rows(i).Item(1) * dsTabela.Rows(i).Item(2), 2)
                Vkupno_Vlez_Kol = Vkupno_Vlez_Kol + dsTabela.Rows(i).Item(1)
            Next
            Try
                ProsekCena = Vkupno_Nab_Cena / Vkupno_Vlez_Kol
                If ProsekCena = "NaN" Or ProsekCena = "Infinity" Or ProsekCena = "-Infinity" Or ProsekCena = "-NaN" Then
                    prod_Nab_Cena = 0
                    GoTo Prekini
                End If
                prod_Nab_Cena = (Vkupno_Nab_Cena / Vkupno_Vlez_Kol)
            Catch ex As Exception

            End Try
        End If


' The early exits and the normal path both end here, so the returned price always passes through
' NUmDec2 at 4 places, the 0 cases included.
Prekini:
        Return Funkcionet_Perbashketa.NUmDec2(prod_Nab_Cena, 4)

    End Function
    ''' <summary>
    ''' Returns the weighted average selling price without VAT of one item, across outgoing rows of
    ''' sales points whose code starts with ProdMesto, with no date filter. The query unions
    ''' incoming and outgoing rows, but the loop reads only Izlez (column 2) and ProdCena (column
    ''' 5). Both are 0 on incoming rows, so only sales contribute. Example: 4 sold at 12.00 and 6 at
    ''' 10.00 give 48 + 60 = 108, divided by 10 = 10.8.
    ''' </summary>
    Public Function Prosecna_Prodazna_Cena(ByVal Sifraart As String, ByVal ProdMesto As String) As Double
        Dim cn As MySqlConnection = New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dsTabela As DataTable = New DataTable
        cn.ConnectionString = My.Settings.DBConnStr

        dsTabela.Clear() 'Clear dataset (table) before filing
        Dim SqlStr As String
        ' UNION ALL takes its column names from the first SELECT, so the outer query can read
        ' a.ProdCena even though the outgoing part leaves its price column unaliased. Outgoing
        ' rows are grouped by date and price, so one day's sales at two prices stay as separate
        ' rows.
        SqlStr = " SELECT a.datum AS datum, a.Vlez AS Vlez, a.Izlez AS Izlez, a.Sostojba AS Sostojba, a.NabCena AS NabCena, a.ProdCena as ProdCena, a.ProsCena AS ProsCena, a.Dolzi , a.Pobaruva , a.Saldo " & _
               "FROM   " & _
               "( " & _
               "( SELECT Mat_ST_IN_Datum AS datum, Sum(Mat_ST_IN_Kol) AS Vlez, 0 AS Izlez, 0 AS Sostojba, Mat_ST_IN_KEdinCenBezDDV AS NabCena, 0 as prodcena, 0 AS ProsCena, 0 as Dolzi, 0 as Pobaruva, 0 as Saldo " & _
                "FROM mat_stavki_in " & _
                "WHERE Mat_ST_IN_Sifra = @Sifraart AND Mat_ST_IN_Pr1 LIKE CONCAT(@ProdMesto, '%') " & _
                "GROUP BY mat_stavki_in.Mat_ST_IN_Datum " & _
                "ORDER BY mat_stavki_in.Mat_ST_IN_DataTimeRec " & _
              ") " & _
               "  UNION ALL   " & _
               "( SELECT mat_stavki_out.Mat_Stavki_Out_Datum AS datum, 0 AS Vlez, Sum(mat_stavki_out.Mat_Stavki_Out_Kolicina) AS Izlez, 0 AS Sostojba, 0 AS NabCena, mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, 0 AS ProsCena, 0 as Dolzi, 0 as Pobaruva, 0 as Saldo " & _
                "FROM mat_stavki_out " & _
                "WHERE Mat_Stavki_Out_Sifra = @Sifraart AND Mat_Stavki_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') " & _
                "GROUP BY mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV " & _
                " ORDER BY mat_stavki_out.Mat_Stavki_Out_DateTimeRec )" & _
                ") AS A " & _
               " ORDER BY a.datum ASC "
        Try
        cn.Open() ' open connection
        da = New MySqlDataAdapter(SqlStr, cn)
        da.SelectCommand.Parameters.AddWithValue("@Sifraart", Sifraart)
        da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
        da.Fill(dsTabela)
        Finally
        cn.Close() 'END disconnect from DB
        End Try

        Dim Vkupno_Nab_Cena As Double = 0
        Dim Vkupno_Vlez_Cena As Double = 0
        Dim Nabavna_Cena As Double = 0
        Dim ProsekCena As String = ""
        Dim Nabavka As String = ProdMesto
        Dim Vkupno_Vlez_Kol As Double = 0
        Dim SekojPostoRec As Double = 0
        Dim Vkupen_Nab_Vlez As Double = 0
        Dim prod_Nab_Cena As Double = 0
        Dim Vkupna As Double = 0
        Dim Prodazna_Cena As Double = 0

        For i As Integer = 0 To dsTabela.Rows.Count - 1 Step 1
            ' Unlike the purchase price, each quantity-times-price product is added without
            ' per-row rounding; only the final quotient is rounded.
            Vkupno_Vlez_Kol = Vkupno_Vlez_Kol + dsTabela.Rows(i).Item(2)
            Vkupno_Vlez_Cena = Vkupno_Vlez_Cena + dsTabela.Rows(i).Item(2) * dsTabela.Rows(i).Item(5)

        Next
        Try
            ' With no outgoing rows the quantity total stays 0, so the division gives 0 / 0 and
            ' the text check below returns a price of 0.
            ProsekCena = Vkupno_Vlez_Cena / Vkupno_Vlez_Kol
            If ProsekCena = "NaN" Or ProsekCena = "Infinity" Or ProsekCena = "-Infinity" Or ProsekCena = "-NaN" Then
                Prodazna_Cena = 0
                GoTo Prekini
            End If
            Prodazna_Cena = Vkupno_Vlez_Cena / Vkupno_Vlez_Kol
        Catch ex As Exception

        End Try

Prekini:
        Return Funkcionet_Perbashketa.NUmDec2(Prodazna_Cena, 4)

    End Function
    ''' <summary>
    ''' Returns the path of the per-user local user.config file that holds the application's
    ''' user-scoped settings. The path is returned whether or not the file exists yet.
    ''' </summary>
    Public Function Settings_UserConfigurationFile() As String
        Dim filepath As String = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
        Return filepath
    End Function
    ''' <summary>
    ''' Copies the user settings file to the same path with three underscores appended, replacing
    ''' any earlier copy. If the settings file has not been written yet, Copy throws and the error
    ''' is swallowed, so no backup is made.
    ''' </summary>
    Public Sub Settings_Krijo_Beckup()
        Try
            Dim lokfajl As String = Settings_UserConfigurationFile()
            Dim beckfajl As String = Settings_UserConfigurationFile() & "___"
            System.IO.File.Copy(lokfajl, beckfajl, True)
        Catch ex As Exception
        End Try
    End Sub
End Module
