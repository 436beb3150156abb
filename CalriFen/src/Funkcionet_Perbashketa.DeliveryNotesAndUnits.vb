' Stores and reads MySQL rows for delivery-note lines, per-unit article prices in art_oe,
' remembered settings values, tax types and till deletion logs, and checks that the server
' answers. Each method opens its own connection from My.Settings, runs one parameterized command
' or a lookup followed by an insert, and closes it, so no state is kept between calls.
' Kontrollo_a_egziston_Art_MultiOE tests the same unit and code pair that
' MultiOE_Art_update_CENA_ByOeShifra matches on, which lets a caller choose between that update
' and MultiOE_Art_Insert. Error handling differs by method: some rethrow, some show a message box,
' some swallow the error, and some let it escape.
Option Compare Text

Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient

Imports System.Security.Cryptography
Imports System.Math
Imports IniParser
Imports GemBox
Imports GemBox.Email


Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Writes one line of a delivery note as a single row. The caller passes every value, including
    ''' customer name, address and place, so the row keeps them as they were when it was saved.
    ''' Money values go through NUmDec2 with 5 places and the stock-price value mom_zal goes through
    ''' it with 4. Errors are rethrown, so no row is added and the caller's handler decides what
    ''' happens next.
    ''' </summary>
    Public Sub _Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_BrDok As Integer, ByVal Out_IspBr As String, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double, ByVal Out_ProdIznosBezDDV As Double, ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double, ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal Out_Fakt As Integer, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, ByVal artpaket As Double, ByVal Out_Valuta As String, ByVal out_kurs As Double, ByVal out_dev_Cena As Double, ByVal out_dev_Iznos As Double, ByVal KupEmri As String, ByVal kupAdresa As String, ByVal KupMesto As String, ByVal Out_Komercialist As String, ByVal OutIspOpis As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As String, ByVal Multiooe As Integer, ByVal DatumDO As Date, ByVal mom_zal As Double)
        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            ' The column list and the VALUES list must name the same fields in the same order.
            ' Parameters are bound by name, so the order of the AddWithValue calls below does not
            ' matter; for example, Col_Rok is added before Col_Serija although the columns list
            ' them the other way round.
            Dim sql As String = "INSERT INTO mat_stavki_isprat_out ( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr,Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen,  Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka,  Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI , Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija , Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Kupuvac_ID, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Plan_Cena  )" & " " &
                                " VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr,  @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen,  @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka,  @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_Opis, @Mat_Isprat_Out_Opis_Art_Opis, @Mat_Isprat_Out_GUI , @Mat_Isprat_Out_PaketKol, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kupuvac_Ime, @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_Opis_Faktura, @Mat_Isprat_Out_Col_Serija , @Mat_Isprat_Out_Col_Rok, @Mat_Isprat_Out_Kupuvac_ID, @Mat_Isprat_Out_MultiOE, @Mat_Isprat_Out_DatumDO, @Mat_Isprat_Out_Plan_Cena  ) "

            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)

                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' The document date goes in as formatted text with the time included, while
                ' DateTimeRec below goes in as a DateTime value. DatumDO is formatted the same way
                ' as this date.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)

                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)

                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", Out_Kolicina)

                ' Unit prices before and after VAT are both passed through NUmDec2 with 5 places,
                ' the same as the discount and total fields that follow.
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 5))

                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatPos", NUmDec2(Out_RabatPos, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatDen", NUmDec2(Out_RabatDen, 5))

                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaBezDDV", NUmDec2(Out_ProdCenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaSoDDV", NUmDec2(Out_ProdCenaSoDDV, 5))

                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosBezDDV", NUmDec2(Out_ProdIznosBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosSoDDV", NUmDec2(Out_ProdIznosSoDDV, 5))

                .Parameters.AddWithValue("@Mat_Isprat_Out_PresmDDV", NUmDec2(Out_PresmDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DDVStapka", Out_DDVStapka)

                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", Out_Fakt)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Isprat_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Isprat_Out_PaketKol", artpaket)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kurs", out_kurs)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Cena", NUmDec2(out_dev_Cena, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Iznos", NUmDec2(out_dev_Iznos, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", KupEmri)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", kupAdresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", KupMesto)
                ' These four optional text fields pass through NotNull with an empty-string
                ' fallback, unlike the customer fields above, which are bound exactly as received.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", NotNull(OutIspOpis, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Rok", NotNull(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Serija", NotNull(Out_Col_Serija, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_ID", Kupuvac_ID)

                .Parameters.AddWithValue("@Mat_Isprat_Out_MultiOE", Multiooe)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DatumDO", Format(DatumDO, "yyyy-MM-dd HH:mm:ss"))

                ' The column is Plan_Cena, but the value comes from the mom_zal argument with 4
                ' places instead of the 5 used for the other prices.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Plan_Cena", NUmDec2(mom_zal, 4))

                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            ' Errors go on to the caller, whose line Catch shows them and ends the save.
            Throw
        End Try
    End Sub

    Public Sub _Delete_Isprat_Out(ByVal IspratFID As String)
        ' The guard stops the delete when the FID is blank. Without it, a DELETE with an empty FID
        ' would remove every line stored with an empty FID. In VB a Nothing string compares equal
        ' to "", so the first test already covers Nothing as well.
        If IspratFID = "" Or IspratFID = Nothing Then
            Exit Sub
        End If

        ' Removes every line that shares the FID in one statement, not just a single line.
        Dim sql As String = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Dim comm As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            ' The error is only shown here and is not rethrown, so the caller carries on as if the
            ' delete had worked.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the unit, code and price of a single art_oe row identified by its ID. The price
    ''' is passed as a string, so turning it into the column's type is left to MySQL.
    ''' </summary>
    Public Sub MultiOE_Art_update_ByID(ByVal _ID As Integer, ByVal _OE As String, ByVal _Shifra As String, ByVal _Cena As String)

        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)

            Dim comm As New MySqlCommand
            Dim sql As String = "UPDATE art_oe SET  artoe_OE=@artoe_OE, artoe_SHIFRA=@artoe_SHIFRA, artoe_CENA=@artoe_CENA  WHERE artoe_ID=@artoe_ID;"

            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@artoe_ID", _ID)
                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            ' The "2" added to the message is the same marker used by the other art_oe methods, so
            ' the text alone does not tell which of them failed.
            MsgBox(ex.ToString + "2")
        End Try

    End Sub

    ''' <summary>
    ''' Changes the price on every row that matches both the unit and the code. If no row matches,
    ''' the statement changes nothing and raises no error, so a missing pair has to be added with
    ''' MultiOE_Art_Insert.
    ''' </summary>
    Public Sub MultiOE_Art_update_CENA_ByOeShifra(ByVal _OE As String, ByVal _Shifra As String, ByVal _Cena As String)

        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)

            Dim comm As New MySqlCommand
            Dim sql As String = "UPDATE art_oe SET  artoe_CENA=@artoe_CENA  WHERE artoe_OE=@artoe_OE AND artoe_SHIFRA=@artoe_SHIFRA;"

            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn

                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString + "2")
        End Try

    End Sub

    ''' <summary>
    ''' Adds a new unit, code and price row without checking whether the pair already exists.
    ''' Kontrollo_a_egziston_Art_MultiOE is the lookup that can be run first.
    ''' </summary>
    Public Sub MultiOE_Art_Insert(ByVal _OE As String, ByVal _Shifra As String, ByVal _Cena As String)

        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            Dim sql As String = "INSERT INTO art_oe ( artoe_OE, artoe_SHIFRA, artoe_CENA  )  VALUES (  @artoe_OE, @artoe_SHIFRA, @artoe_CENA  ); "
            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString + "2")
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when at least one art_oe row has this code and this unit, and False when there
    ''' are none. The price column is selected but never read; only the row count matters.
    ''' </summary>
    Public Function Kontrollo_a_egziston_Art_MultiOE(ByVal shifra As String, ByVal oeja As String) As Boolean
        Dim conn As New MySqlConnection(My.Settings.DBConnStr) 'Conn-ja
        Dim dt As New DataTable

        ' This function has no Try block, so a failed connection or query reaches the caller as an
        ' exception instead of returning False.
        conn.Open()

        Dim str As String = "select art_oe.artoe_CENA from art_oe WHERE art_oe.artoe_SHIFRA = @shifra AND art_oe.artoe_OE = @oeja;"

        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter(str, conn)
        ' If() turns a Nothing argument into "", so the parameter always holds a string.
        da.SelectCommand.Parameters.AddWithValue("@shifra", If(shifra, ""))
        da.SelectCommand.Parameters.AddWithValue("@oeja", If(oeja, ""))

        da.Fill(dt)
        conn.Close()

        If dt.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Adds a value to a cmd_setting column only if that exact value is not already stored there.
    ''' Both arguments are trimmed first, so " A " and "A" are treated as the same entry both in the
    ''' check and in the insert.
    ''' </summary>
    Sub mbush_cmb_settings(ByVal tabela As String, ByVal vlera As String)
        Try
            tabela = Trim(tabela)
            vlera = Trim(vlera)
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            Dim dt As New DataTable
            conn.Open()

            ' A column name cannot be sent as a parameter, so tabela is written into the SQL text
            ' and only the value is bound. If tabela does not name a cmd_setting column, the query
            ' fails and the empty Catch below hides the error.
            Dim str As String = "SELECT " & tabela & " FROM cmd_setting WHERE " & tabela & "=@vlera GROUP BY " & tabela & ";"
            Dim comm As New MySqlCommand
            Dim da As New MySqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@vlera", vlera)
            da.Fill(dt)
            conn.Close()

            ' Finding a row means the value is already stored, so the method returns without
            ' inserting anything.
            If dt.Rows.Count > 0 Then
                Exit Sub

            Else
                str = "INSERT INTO cmd_setting  (" & tabela & ") VALUES (@vlera);"
                comm = New MySqlCommand

                ' The same connection object, closed after the lookup, is opened again for the
                ' insert.
                conn.Open()
                With comm
                    .CommandText = str
                    .Connection = conn
                    .Parameters.AddWithValue("@vlera", vlera)
                    .ExecuteNonQuery()
                End With
                conn.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns tax types in a table whose columns always exist and are typed: Tatimi as Double and
    ''' TatimiEmri as String. Both are set up before the Try. On any error the table comes back
    ''' empty, or holding the rows copied so far, rather than the method throwing.
    ''' </summary>
    Public Function DT_Tatime() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Tatimi", GetType(Double))
        dt.Columns.Add("TatimiEmri", GetType(String))

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            Dim dtt As New DataTable
            conn.Open()

            Dim str As String = "SELECT  Tatim_Perqin, Tatim_Emri FROM llojtatimesh;"
            Dim comm As New MySqlCommand
            Dim da As New MySqlDataAdapter(str, conn)

            da.Fill(dtt)
            conn.Close()

            If dtt.Rows.Count > 0 Then

                For r As Integer = 0 To dtt.Rows.Count - 1
                    ' Values are read by position, so item 0 is Tatim_Perqin and item 1 is
                    ' Tatim_Emri, in the order of the SELECT. Changing the column order in the
                    ' query would change what goes into each column.
                    dt.Rows.Add(dtt.Rows(r).Item(0), dtt.Rows(r).Item(1))
                Next
            End If

            Return dt
        Catch ex As Exception
        End Try
        Return dt
    End Function


    ''' <summary>
    ''' Logs an item deleted at the till. Quantity and price go through NUmDec2 with 3 places, and
    ''' any error is passed on to the caller, whose key handler shows it and keeps the item.
    ''' </summary>
    Sub _Incizo_Kasa_del_Art(ByVal KasaArtDel_OE As String, ByVal KasaArtDel_User As Integer, ByVal KasaArtDel_Kasa As Integer, ByVal KasaArtDel_BrDok As Integer, ByVal KasaArtDel_Datum As Date, ByVal KasaArtDel_Rbr As Integer, ByVal KasaArtDel_Sifra As String, ByVal KasaArtDel_Kolicina As Double, ByVal KasaArtDel_Cena As Double)

        Try
            Dim conn As MySqlConnection
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            Dim sql As String = "INSERT INTO mat_kasadel (KasaArtDel_OE, KasaArtDel_User, KasaArtDel_Kasa, KasaArtDel_BrDok, KasaArtDel_Datum, KasaArtDel_Rbr, KasaArtDel_Sifra, KasaArtDel_Kolicina, KasaArtDel_Cena) " &
                                " VALUES (@KasaArtDel_OE, @KasaArtDel_User, @KasaArtDel_Kasa, @KasaArtDel_BrDok, @KasaArtDel_Datum, @KasaArtDel_Rbr, @KasaArtDel_Sifra, @KasaArtDel_Kolicina, @KasaArtDel_Cena);"

            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@KasaArtDel_OE", KasaArtDel_OE)

                .Parameters.AddWithValue("@KasaArtDel_User", KasaArtDel_User)
                .Parameters.AddWithValue("@KasaArtDel_Kasa", KasaArtDel_Kasa)
                .Parameters.AddWithValue("@KasaArtDel_BrDok", KasaArtDel_BrDok)
                ' The date is bound as a Date value, not as formatted text as in the delivery-line
                ' insert.
                .Parameters.AddWithValue("@KasaArtDel_Datum", KasaArtDel_Datum)

                .Parameters.AddWithValue("@KasaArtDel_Rbr", KasaArtDel_Rbr)
                .Parameters.AddWithValue("@KasaArtDel_Sifra", KasaArtDel_Sifra)
                .Parameters.AddWithValue("@KasaArtDel_Kolicina", NUmDec2(KasaArtDel_Kolicina, 3))
                .Parameters.AddWithValue("@KasaArtDel_Cena", NUmDec2(KasaArtDel_Cena, 3))
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds its own connection string from the separate server, user, password and database
    ''' settings instead of DBConnStr, with the port fixed at 3306 and SSL preferred. The connection
    ''' is opened and closed straight away to test that it works.
    ''' </summary>
    Public Function Kontrollo_Server_OK() As Boolean

        Dim conn As New MySqlConnection
        conn.ConnectionString = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
        ' Only a MySqlException thrown while opening leads to False. Any other exception reaches
        ' the caller, and so does an error raised when the connection string is set, because that
        ' line comes before the Try.
        Try
            conn.Open()
            conn.Close()
            Return True
        Catch Ex As MySqlException
            Return False
        End Try

    End Function


End Module
