' Looks up display names and IDs in the MySQL database named by My.Settings.DBConnStr, writes and
' deletes rows of mat_promet, builds empty DataTable shapes, maps VAT rates and size numbers to
' codes, and checks whether the previous working year's database can be reached. Each database
' helper opens its own connection, runs one parameterised or integer-built query and reads at most
' one value, so there is no shared connection or required call order. The name and ID lookups turn
' failures into an empty string (or Nothing in Kthe_Kond_Grupen), while the three mat_promet
' writers rethrow so callers see them. Prg_Fin_Subanalitika decides whether an account code is
' looked up in the chart of accounts or against clients' sub-accounts, and
' A_Egziston_Prethodna_Godina_Baza is the one routine that sets module state (SqlStr_Prethodna).
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Module Funkcionet_Perbashketa

#Region "FUNKCIONET E FISKALIZIMIT DHE FATURIMIT"

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen Emrin dhe Mbiemrin e Userin nga ID e UserName
    ' Parametrat: UserID       -  ID e Userit prej "prg_user-it"
    ' Output: Emri Mbiemri Userit
    '-----------------------------------------------------------------------------------
    Friend Function Kthe_Emrin_Mbiemrin_Username(ByVal UserID As Integer) As String
        ' The result starts as "" and the Catch is empty, so a failed connection or query returns
        ' "" to the caller instead of raising.
        Kthe_Emrin_Mbiemrin_Username = ""

        Try
            Using mysqlconn2 As New MySql.Data.MySqlClient.MySqlConnection
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dt As New DataTable

            mysqlconn2.ConnectionString = My.Settings.DBConnStr
            mysqlconn2.Open()

            ' UserID is an Integer, so the concatenated SQL can only contain digits here; for
            ' example, 7 gives "... WHERE prg_user.User_ID = 7".
            Dim sql As String = "SELECT prg_user.User_Emri, prg_user.User_Mbiemri FROM prg_user WHERE prg_user.User_ID = " & UserID

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sql, mysqlconn2)
            da.Fill(dt)
            mysqlconn2.Close()

            If dt.Rows.Count = 0 Then
                Kthe_Emrin_Mbiemrin_Username = ""
            Else
                ' Column 0 and column 1 are joined with one space, so a user whose name is "Emri"
                ' and surname "Mbiemri" yields "Emri Mbiemri"; a found row whose NotNull results
                ' are both "" yields " ", not "".
                Kthe_Emrin_Mbiemrin_Username = NotNull(dt.Rows(0).Item(0), "") & " " & NotNull(dt.Rows(0).Item(1), "")
            End If

            mysqlconn2.Close()
            End Using

        Catch ex As Exception

        End Try
    End Function


    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen emrin e Kontos
    '-----------------------------------------------------------------------------------
    Friend Function Kthe_Emrin_Konto(ByVal konto As String) As String

        Dim sqls As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        ' Every path out of this function leaves "" unless a single matching row was read, because
        ' the Catch below is empty.
        Kthe_Emrin_Konto = ""

        Dim dtb As New DataTable

        Try
            Dim Conn2 As New MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySqlCommand

            dtb.Clear()
            Dim adapterK As New MySqlDataAdapter(sqls, Conn2)
            adapterK.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adapterK.Fill(dtb)

            Conn2.Close()

            ' Only exactly one matching row counts as a hit; zero rows or several rows with the
            ' same Anal_konto both return "".
            If dtb.Rows.Count = 1 Then
                ' Item(0) is an Object converted implicitly to String; a NULL Anal_Emri cannot
                ' convert, throws, and ends in the empty Catch with the earlier "" still as the
                ' result.
                Kthe_Emrin_Konto = dtb.Rows(0).Item(0)
            Else
                Kthe_Emrin_Konto = ""
            End If
        Catch ex As Exception
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen emrin e SubKontos
    '-----------------------------------------------------------------------------------
    Friend Function Kthe_Emrin_Sub_Konto(ByVal Kontoja As String) As String

        ' Rows with an empty Klient_Konto_Sub never match, and grouping on the matched column
        ' folds every client sharing that sub-account into one row, so any match gives Rows.Count
        ' = 1 and MySQL picks which client's name is returned.
        Dim sqls As String = "SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub <> '' AND Klient_Konto_Sub = @Kontoja GROUP BY klient.Klient_Konto_Sub"

        Dim dtb As New System.Data.DataTable

        Try
            Dim Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            dtb.Clear()
            Dim adapterK As New MySql.Data.MySqlClient.MySqlDataAdapter(sqls, Conn2)
            adapterK.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            adapterK.Fill(dtb)

            Conn2.Close()

            If dtb.Rows.Count = 1 Then
                Kthe_Emrin_Sub_Konto = dtb.Rows(0).Item(0)
            Else
                Kthe_Emrin_Sub_Konto = ""
            End If

        Catch ex As Exception
            ' Setting "" here means the result is defined on every path, since it is not
            ' initialised before the Try.
            Kthe_Emrin_Sub_Konto = ""
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Fshirja e regjistreve te mat_promet bazuar ne te dhenat e hyrjes
    '-----------------------------------------------------------------------------------
    Public Sub Promet_Delete_Old(ByVal Promet_FID_GUI As String, ByVal ProdMesto As String)
        ' Both conditions must hold, so rows with the same FID but a different ProdMesto are left
        ' untouched, and a call that matches nothing deletes nothing without error.
        Dim sql As String = " DELETE FROM mat_promet WHERE MatProm_FID=@FID and  MatProm_ProdMesto = @ProdMesto"
        Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Using dbConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            dbConn2.Open()

            With cmd2
                .CommandText = sql
                .Connection = dbConn2
                .Parameters.AddWithValue("@FID", Promet_FID_GUI)
                .Parameters.AddWithValue("@ProdMesto", ProdMesto)
                .ExecuteNonQuery()
            End With

            dbConn2.Close()
            End Using
        Catch ex As Exception
            ' Throw without an argument rethrows with the original stack trace, so database errors
            ' reach the caller.
            Throw
        End Try
    End Sub
    '-----------------------------------------------------------------------------------

    Public Sub Promet_Delete_BYID_Old(ByVal Promet_ID As String)
        ' The ID comes in as a String and is bound as a text parameter, leaving MySQL to compare
        ' it with the MatProm_ID column.
        Dim sql As String = " DELETE FROM mat_promet WHERE MatProm_ID= @ID"
        Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Using dbConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            dbConn2.Open()
            With cmd2
                .CommandText = sql
                .Connection = dbConn2
                .Parameters.AddWithValue("@ID", Promet_ID)
                .ExecuteNonQuery()
            End With

            dbConn2.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    '-----------------------------------------------------------------------------------
    ' Qellimi: Te shkruaj ne mat_promet
    '-----------------------------------------------------------------------------------
    Public Sub Promet_Incizo(ByVal MatProm_TipDok As String, ByVal MatProm_ProdMesto As String, ByVal MatProm_Klient As String, ByVal MatProm_VidPlac As String, ByVal MatProm_DataEvd As Date, ByVal MatProm_IntBr As Integer, ByVal MatProm_Opis As String, ByVal MatProm_DP As String, ByVal MatProm_Dolzi As Double, ByVal MatProm_Pobaruva As Double, ByVal MatProm_FID As String, ByVal MatProm_User As Integer, ByVal MatProm_DateTime As Date, ByVal MatPromDena As Integer, ByVal komercialist As String, ByVal Klient_ID As Integer)

        ' Each call inserts exactly one mat_promet row on its own connection and rethrows any
        ' error, so a caller inserting several rows gets no transaction across them.
        Try
            Using dbConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand

            Dim sql As String

            sql = "INSERT INTO mat_promet " & _
                       "( MatProm_TipDok,MatProm_ProdMesto,MatProm_VidPlac,MatProm_DataEvd,MatProm_IntBr, " &
                       " MatProm_Opis,MatProm_Dolzi,MatProm_Pobaruva,MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP, MatProm_Dena, MatProm_Komercialist, MatProm_Klient_ID " & _
                       " ) " & _
                       " VALUES ( " & _
                       " @MatProm_TipDok,@MatProm_ProdMesto,@MatProm_VidPlac,@MatProm_DataEvd,@MatProm_IntBr, " &
                       " @MatProm_Opis,@MatProm_Dolzi,@MatProm_Pobaruva,@MatProm_FID, @MatProm_User, @MatProm_DateTime, @MatProm_Klient, @MatProm_DP, @MatProm_Dena , @MatProm_Komercialist, @MatProm_Klient_ID " & _
                       " ) "

            dbConn2.Open()

            With cmd2
                .CommandText = sql
                .Connection = dbConn2

                .Parameters.AddWithValue("@MatProm_TipDok", MatProm_TipDok)
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_VidPlac", MatProm_VidPlac)

                ' The date is sent as text in the "yyyy-MM-dd HH:mm:ss" pattern, with 24-hour
                ' hours, so the stored value does not depend on the Windows regional date format,
                ' and any fractional seconds are dropped.
                .Parameters.AddWithValue("@MatProm_DataEvd", Format(MatProm_DataEvd, "yyyy-MM-dd HH:mm:ss"))

                .Parameters.AddWithValue("@MatProm_IntBr", MatProm_IntBr)
                .Parameters.AddWithValue("@MatProm_Opis", MatProm_Opis)
                .Parameters.AddWithValue("@MatProm_Dolzi", MatProm_Dolzi)
                .Parameters.AddWithValue("@MatProm_Pobaruva", MatProm_Pobaruva)
                .Parameters.AddWithValue("@MatProm_FID", MatProm_FID)
                .Parameters.AddWithValue("@MatProm_User", MatProm_User)
                ' MatProm_DateTime goes through the same text formatting as MatProm_DataEvd, so it
                ' keeps whole seconds only.
                .Parameters.AddWithValue("@MatProm_DateTime", Format(MatProm_DateTime, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@MatProm_Klient", MatProm_Klient)
                .Parameters.AddWithValue("@MatProm_DP", MatProm_DP)
                ' The argument MatPromDena, without the underscore, feeds the MatProm_Dena column.
                .Parameters.AddWithValue("@MatProm_Dena", MatPromDena)
                .Parameters.AddWithValue("@MatProm_Komercialist", komercialist)
                .Parameters.AddWithValue("@MatProm_Klient_ID", Klient_ID)

                .ExecuteNonQuery()
            End With

            dbConn2.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try

    End Sub

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen strukturen e tabeles se mallit
    '-----------------------------------------------------------------------------------
    Friend Function Kthe_Tovaren_Tabelen() As DataTable

        ' Only the columns are defined and the table comes back empty; callers fill rows matching
        ' these names and types, where Art_Sasia is a Double and Datum a DateTime.
        Dim tabela As New DataTable

        tabela.Columns.Add("Art_ID", GetType(String))
        tabela.Columns.Add("Art_Emri", GetType(String))
        tabela.Columns.Add("Art_Edmera", GetType(String))
        tabela.Columns.Add("Art_Sasia", GetType(Double))
        tabela.Columns.Add("OE", GetType(String))
        tabela.Columns.Add("Klient", GetType(String))
        tabela.Columns.Add("Datum", GetType(DateTime))

        Return tabela
    End Function


    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen Emrin e Konto-klientit
    '-----------------------------------------------------------------------------------
    Friend Function Nama_Emrin_Konto_Klient(ByVal konto As String) As String

        Dim sqls As String

        ' With Prg_Fin_Subanalitika = 0 the code is resolved against the chart of accounts; with
        ' any other value it is treated as a client sub-account and the client's name is returned.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqls = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Else
            sqls = " SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @konto;"
        End If

        Dim dtb As New DataTable

        Try
            Dim Conn2 As New MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySqlCommand

            dtb.Clear()
            Dim adapterK As New MySqlDataAdapter(sqls, Conn2)
            adapterK.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adapterK.Fill(dtb)

            Conn2.Close()

            ' As in Kthe_Emrin_Konto, a name is returned only for exactly one row, so several
            ' clients on one sub-account give "".
            If dtb.Rows.Count = 1 Then
                Nama_Emrin_Konto_Klient = dtb.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto_Klient = ""
            End If
        Catch ex As Exception
            Nama_Emrin_Konto_Klient = ""
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen ID Klientit bazuar ne Momentin nese eshte ne konto, apo ne subkonto
    '-----------------------------------------------------------------------------------
    Friend Function Nama_Klient_ID(ByVal konto As String) As String

        Dim sqls As String

        ' When sub-analytics is off the match is on Klient_Konto; when it is on, the match is on
        ' Klient_Konto_Sub, the same switch used in Nama_Emrin_Konto_Klient.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqls = " SELECT Klient_ID FROM klient WHERE klient.Klient_Konto = @konto;"
        Else
            sqls = " SELECT Klient_ID FROM klient WHERE klient.Klient_Konto_Sub = @konto;"
        End If

        Dim dtb As New System.Data.DataTable

        Try
            Dim Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            dtb.Clear()
            Dim adapterK As New MySql.Data.MySqlClient.MySqlDataAdapter(sqls, Conn2)
            adapterK.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adapterK.Fill(dtb)

            Conn2.Close()

            If dtb.Rows.Count = 1 Then
                Nama_Klient_ID = dtb.Rows(0).Item(0)
            Else
                Nama_Klient_ID = ""
            End If
        Catch ex As Exception
            Nama_Klient_ID = ""
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen emrin e Kontos OE-se
    '-----------------------------------------------------------------------------------
    Friend Function Nama_Emrin_Konto_OE(ByVal konto As String) As String

        Dim sqls As String = "SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune Where njesia_pune.NjesiaPune_Konto = @konto;"

        Dim dtb As New System.Data.DataTable

        Try
            Dim Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            dtb.Clear()
            Dim adapterK As New MySql.Data.MySqlClient.MySqlDataAdapter(sqls, Conn2)
            adapterK.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adapterK.Fill(dtb)

            Conn2.Close()

            ' A work unit name is returned only when exactly one njesia_pune row carries that
            ' account; a NULL name fails conversion and the Catch gives "".
            If dtb.Rows.Count = 1 Then
                Nama_Emrin_Konto_OE = dtb.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto_OE = ""
            End If

        Catch ex As Exception
            Nama_Emrin_Konto_OE = ""
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Kthen Kodin sipas Fiskalizites per Printerin ACCENT PF55
    '-----------------------------------------------------------------------------------
    Friend Function Fiskall_ACCENT_PF55_KtheTVSH(ByVal TVSH As Double) As String

        ' Only when Firma_EdbMK is 1 is the rate mapped: 18 gives "1", 5 gives "2", 0 gives "3"
        ' and 10 gives "5". The integers are converted to the String result. Any other setting
        ' value gives "4" whatever the rate.
        If My.Settings.Firma_EdbMK = 1 Then

            ' Select Case on a Double needs an exact match, so 18.0 matches but a rate such as
            ' 17.99 or 7 matches no case and the function returns Nothing.
            Select Case TVSH
                Case 18
                    Fiskall_ACCENT_PF55_KtheTVSH = 1
                Case 5
                    Fiskall_ACCENT_PF55_KtheTVSH = 2
                Case 0
                    Fiskall_ACCENT_PF55_KtheTVSH = 3
                Case 10
                    Fiskall_ACCENT_PF55_KtheTVSH = 5
            End Select
        Else
            Fiskall_ACCENT_PF55_KtheTVSH = 4
        End If


    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen emrin e Grupit te Artikullit nga ID e Grupit 
    ' Parametrat: IDja    - ID e Grupit
    '-----------------------------------------------------------------------------------
    Public Function Kthe_Kond_Grupen(ByVal IDja As Integer) As String

        Try
            Using Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            Conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            ' IDja is an Integer, so the SQL text holds only digits, for example "... WHERE
            ' artgrup.ArtGrup_ID = 12".
            Dim sql As String = " SELECT artgrup.ArtGrup_Emri FROM artgrup WHERE artgrup.ArtGrup_ID = " & IDja

            dt.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sql, Conn2)
            da.Fill(dt)

            Conn2.Close()

            ' No default is set before the outer Try, so if opening or filling fails, the function
            ' returns Nothing and the error is only written to the debug output.
            Try
                If dt.Rows.Count = 1 Then
                    Kthe_Kond_Grupen = dt.Rows(0).Item(0)
                Else
                    Kthe_Kond_Grupen = ""
                End If

            Catch ex As Exception
            End Try
            End Using

        Catch ex As Exception
            Debug.Print(ex.ToString)
        End Try
    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen emrin e Madhesise ne Shkronje
    '-----------------------------------------------------------------------------------
    Public Function Butik_Kthe_Madhesin_Shkronja(ByVal Numri As String) As String

        ' Even size numbers from "200" to "214" map to letters in steps of two; any other text,
        ' for example "38" or "216", falls through and is returned unchanged.
        Select Case Numri
            Case "200"
                Return "XS"
            Case "202"
                Return "S"
            Case "204"
                Return "M"
            Case "206"
                Return "L"
            Case "208"
                Return "XL"
            Case "210"
                Return "XXL"
            Case "212"
                Return "3XL"
            Case "214"
                Return "4XL"
        End Select

        Return Numri
    End Function

    '-----------------------------------------------------------------------------------
    ' Qellimi: Kthen Tabelen e Artikullit
    '-----------------------------------------------------------------------------------
    Public Function Kthe_Art_Tabelen() As DataTable

        ' Unlike Kthe_Tovaren_Tabelen, Art_Sasia is an Integer here, so fractional quantities
        ' cannot be stored in this table.
        Dim tabela As New DataTable

        tabela.Columns.Add("Art_ID", GetType(String))
        tabela.Columns.Add("Art_NrIntern", GetType(String))
        tabela.Columns.Add("Art_Emri", GetType(String))
        tabela.Columns.Add("Art_Sasia", GetType(Integer))
        tabela.Columns.Add("Art_Cmimi", GetType(Double))
        tabela.Columns.Add("Art_Model", GetType(String))

        Return tabela
    End Function

    Public Function _DataMin_Out() As Date
        ' The string has the form "01.01.<current year>". Since day and month are both 01, CDate
        ' gives the first day of the current year whether the culture reads day-first or
        ' month-first.
        _DataMin_Out = CDate("01.01." & Now.Year)
    End Function


    '-----------------------------------------------------------------------------------
    ' Qellimi: Kontrollon nese egziston baza e vitit parardhes
    '-----------------------------------------------------------------------------------
    Public Function A_Egziston_Prethodna_Godina_Baza() As Boolean

        Dim sql As String
        Dim mysqlconn As MySqlConnection
        Dim LenKaraktere As Integer, PrethDBName2 As String

        ' The first five characters of Prg_Database are dropped and the remainder is kept. A name
        ' shorter than five characters makes Substring throw here, outside the Try, so the
        ' exception reaches the caller.
        LenKaraktere = My.Settings.Prg_Database.Length
        LenKaraktere = LenKaraktere - 5
        PrethDBName2 = My.Settings.Prg_Database.Substring(5, LenKaraktere)

        ' Subtraction binds tighter than &, so the year is decremented before concatenation. With
        ' a working year of N and a database "xxxx_rest", the target database is "(N-1)_rest" on
        ' fixed port 3306, with the same server and credentials.
        sql = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred;database=" & My.Settings.Prg_Rabotna_Godina - 1 & "_" & PrethDBName2 & ";"

        Try
            mysqlconn = New MySqlConnection(sql)
            ' Opening the connection is the whole test: a missing database, rejected credentials
            ' or an unreachable server all land in the Catch and give False.
            mysqlconn.Open()
            mysqlconn.Close()
            A_Egziston_Prethodna_Godina_Baza = True
            ' The working connection string is kept in SqlStr_Prethodna for later use and is
            ' cleared to "" on failure, so a stale string from an earlier successful check is not
            ' left behind.
            SqlStr_Prethodna = sql
        Catch myerror As Exception
            A_Egziston_Prethodna_Godina_Baza = False
            SqlStr_Prethodna = ""
        End Try

    End Function

    Public Function Fin_Kthe_Emrin_Analitika(ByVal Analitika As String) As String
        Fin_Kthe_Emrin_Analitika = ""
        Dim sql As String
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable

        sql = "SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @Analitika;"

        Try
            Dim conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sql, conn2)
            da.SelectCommand.Parameters.AddWithValue("@Analitika", Analitika)
            da.Fill(dt)
            conn2.Close()

            ' The first row is taken with no count check, so several matches return the first one
            ' MySQL gives, while no match makes Rows(0) throw and leaves the initial "".
            Fin_Kthe_Emrin_Analitika = NotNull(dt.Rows(0).Item(0), "")
        Catch ex As Exception
        End Try
    End Function

    Public Function Fin_Kthe_Emrin_SubAnalitika(ByVal Subanalitika As String) As String
        Fin_Kthe_Emrin_SubAnalitika = ""
        Dim sql As String
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable

        ' LIKE treats % and _ in the argument as wildcards, so a plain code behaves like an
        ' equality test, while a pattern matching many clients returns the first row's name.
        sql = "SELECT Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub LIKE @Subanalitika;"

        Try
            Dim Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn2.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sql, Conn2)
            da.SelectCommand.Parameters.AddWithValue("@Subanalitika", Subanalitika)
            da.Fill(dt)
            Conn2.Close()

            ' As in Fin_Kthe_Emrin_Analitika, an empty result throws on Rows(0) and the empty
            ' Catch leaves "" as the answer.
            Fin_Kthe_Emrin_SubAnalitika = NotNull(dt.Rows(0).Item(0), "")

        Catch ex As Exception
        End Try


    End Function
#End Region

End Module
