' Shared database routines for exchange rates in the kurs table, stock quantities in art_zaliha,
' line rows in mat_stavki_isprat_out and price rows in art_oe. Each routine opens its own
' MySqlConnection from My.Settings.DBConnStr, runs one statement or query, and closes the
' connection, so no connection or transaction spans two calls. Most routines catch errors and only
' show them in a message box, so their callers carry on as if the call succeeded.
' _Insert_Incizo_Stavki_Ispratnica rethrows, and Kontrollo_a_egziston_Art_MultiOE has no handler,
' so their errors reach the caller. Option Compare Text makes VB string comparisons in this file
' case-insensitive, including the FID check before a delete.
Option Compare Text

Imports System.Management.ManagementObjectSearcher
Imports MySql.Data.MySqlClient
Imports System.Resources


Partial Module Funkcionet_Perbashketa
    ''' <summary>
    ''' Returns the currency and rate of the newest kurs row as an Object array: index 0 is the
    ''' currency and index 1 is the rate. When no usable row is found, it returns a fixed fallback
    ''' pair instead.
    ''' </summary>
    Public Function Kthe_Kursin() As System.Array

        Dim SQLstring As String
        Dim SQLAdapter As MySqlDataAdapter
        Dim SQLConnection As MySqlConnection
        Dim SQLCommand As MySqlCommand
        Dim result As DataTable
        Dim Kursi() As Object
        Dim _kursiParaf As Double

        ' The subquery picks the latest Kurs_data. If several rows share that date, all of them
        ' come back, and only the first row is read below; the query sets no order among them.
        SQLstring = "SELECT Kurs_Valuta, Kurs_Kursi FROM kurs WHERE Kurs_data = (select max(kurs.Kurs_data) FROM kurs)"
        result = New DataTable

        Try
            SQLConnection = New MySqlConnection(My.Settings.DBConnStr)
            SQLConnection.Open()
            SQLCommand = New MySqlCommand
            result.Clear()
            SQLAdapter = New MySqlDataAdapter(SQLstring, SQLConnection)
            SQLAdapter.Fill(result)
            SQLConnection.Close()

        Catch ex As Exception
            ' After a failed open or fill, result is still the empty DataTable created above, so
            ' the code below falls through to the fallback pair.
            MsgBox(ex.ToString)
        End Try
        ' ReDim with upper bound 2 makes indices 0 to 2. Only 0 and 1 are filled, so index 2 stays
        ' Nothing.
        ReDim Kursi(2)

        ' Fallback cases are an empty table or a NULL currency in the first row. For example, an
        ' empty kurs table gives {"EUR", "61.5", Nothing}. In the fallback the rate is a string;
        ' otherwise it is whatever type the Kurs_Kursi column yields.
        If result.Rows.Count = 0 OrElse IsDBNull(result.Rows.Item(0).Item(0)) Then
            Kursi(0) = "EUR"
            Kursi(1) = "61.5"
        Else
            Kursi(0) = result.Rows.Item(0).Item(0)
            Kursi(1) = result.Rows.Item(0).Item(1)
        End If

        Return Kursi
    End Function
    ''' <summary>
    ''' Adds one rate row. If _Data is later than every stored Kurs_data, Kthe_Kursin will return
    ''' this row from then on.
    ''' </summary>
    Public Sub _Incizo_Kurs(_Kurs As Double, _Valuta As String, _Data As Date)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            sqlstr = "INSERT INTO kurs ( Kurs_Valuta, Kurs_Kursi, Kurs_data   ) " _
                & " VALUES (  @Kurs_Valuta, @Kurs_Kursi, @Kurs_data  ) "


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@Kurs_Valuta", _Valuta)
                .Parameters.AddWithValue("@Kurs_Kursi", _Kurs)
                ' The date is sent as text in "yyyy-MM-dd HH:mm:ss" form, with a 24-hour clock,
                ' rather than as a Date parameter.
                .Parameters.AddWithValue("@Kurs_data", Format(_Data, "yyyy-MM-dd HH:mm:ss"))
                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Lowers Zaliha_Kol for every art_zaliha row that matches both the point-of-sale and the code.
    ''' If no row matches, nothing changes and no error is raised.
    ''' </summary>
    Public Sub _Update_Art_Zaliha_minus(_Prmesto As String, _Shifra As String, _Kolicina As Double)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            ' The quantity is placed into the SQL text through NUmDec2(_Kolicina, 2), while the
            ' two keys are bound as parameters. For example, a stock of 10 and a _Kolicina of 3
            ' leave 7.
            sqlstr = "UPDate art_zaliha set art_zaliha.Zaliha_Kol = (art_zaliha.Zaliha_Kol - " & NUmDec2(_Kolicina, 2) & ") " & _
                "Where art_zaliha.Zaliha_PrMesto = @Zaliha_PrMesto AND art_zaliha.Zaliha_Sifra = @Zaliha_Sifra"


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@Zaliha_PrMesto", _Prmesto)
                .Parameters.AddWithValue("@Zaliha_Sifra", _Shifra)
                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of _Update_Art_Zaliha_minus: it adds instead of subtracting. Calling minus and then
    ''' plus with the same quantity and keys leaves Zaliha_Kol unchanged.
    ''' </summary>
    Public Sub _Update_Art_Zaliha_plus(_Prmesto As String, _Shifra As String, _Kolicina As Double)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            sqlstr = "UPDate art_zaliha set art_zaliha.Zaliha_Kol = (art_zaliha.Zaliha_Kol + " & NUmDec2(_Kolicina, 2) & ") " & _
                "Where art_zaliha.Zaliha_PrMesto = @Zaliha_PrMesto AND art_zaliha.Zaliha_Sifra = @Zaliha_Sifra"


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@Zaliha_PrMesto", _Prmesto)
                .Parameters.AddWithValue("@Zaliha_Sifra", _Shifra)
                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one line row into mat_stavki_isprat_out, with every column taken from a parameter.
    ''' Out_FID is the key that _Delete_Isprat_Out later uses to remove all rows written under it,
    ''' and mom_zal is stored in Mat_Isprat_Out_Plan_Cena.
    ''' </summary>
    Public Sub _Insert_Incizo_Stavki_Ispratnica(Out_Select As Integer, Out_ProdMesto As String, Out_Kupuvac As String, Out_TipDok As String, Out_Datum As Date, Out_BrDok As Integer, Out_IspBr As String, Out_Rbr As Integer, Out_Sifra As String, Out_Naziv As String, Out_EdMera As String, Out_Kolicina As Double, Out_CenaBezDDV As Double, Out_CenaSoDDV As Double, Out_RabatPos As Double, Out_RabatDen As Double, Out_ProdCenaBezDDV As Double, Out_ProdCenaSoDDV As Double, Out_ProdIznosBezDDV As Double, Out_ProdIznosSoDDV As Double, Out_PresmDDV As Double, Out_Usluga As Integer, Out_DDVStapka As Double, Out_FID As String, Out_User As Integer, Out_DateTimeRec As Date, Out_Fakt As Integer, dataora As String, Opisi As String, Art_Opis As String, GUI As String, artpaket As Double, Out_Valuta As String, out_kurs As Double, out_dev_Cena As Double, out_dev_Iznos As Double, KupEmri As String, kupAdresa As String, KupMesto As String, Out_Komercialist As String, OutIspOpis As String, Out_Col_Serija As String, Out_Col_Rok As String, Kupuvac_ID As String, Multiooe As Integer, DatumDO As Date, mom_zal As Double)


        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            sqlstr = "INSERT INTO mat_stavki_isprat_out ( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr,Mat_Isprat_Out_Rbr, " & _
                " Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, " & _
                "Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, " & _
                " Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                " Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI , Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija , Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Kupuvac_ID, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Plan_Cena  ) " & _
                " VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr, " & _
                " @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, " & _
                "@Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen, " & _
                " @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka, " & _
                " @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_Opis, @Mat_Isprat_Out_Opis_Art_Opis, @Mat_Isprat_Out_GUI , @Mat_Isprat_Out_PaketKol, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kupuvac_Ime, @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_Opis_Faktura, @Mat_Isprat_Out_Col_Serija , @Mat_Isprat_Out_Col_Rok, @Mat_Isprat_Out_Kupuvac_ID, @Mat_Isprat_Out_MultiOE, @Mat_Isprat_Out_DatumDO, @Mat_Isprat_Out_Plan_Cena  ) "


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                ' Parameters are matched by name, not position. The order of the AddWithValue
                ' calls therefore does not need to follow the column list; Col_Rok, for instance,
                ' is added before Col_Serija.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' Datum and DatumDO are sent as formatted text, while Out_DateTimeRec is passed as
                ' a Date value.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", Out_Kolicina)
                ' All price, discount, amount and VAT-amount values pass through NUmDec2 with 5
                ' before binding. Quantity, package quantity, rate and VAT rate are bound as
                ' given.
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
                ' These four optional strings go through NotNull with "" as the default, so a null
                ' argument is stored as an empty string.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(Of String)(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", NotNull(Of String)(OutIspOpis, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Rok", NotNull(Of String)(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Serija", NotNull(Of String)(Out_Col_Serija, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_ID", Kupuvac_ID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_MultiOE", Multiooe)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DatumDO", Format(DatumDO, "yyyy-MM-dd HH:mm:ss"))
                ' Plan_Cena uses NUmDec2 with 4, unlike the price fields above, which use 5.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Plan_Cena", NUmDec2(mom_zal, 4))

                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            ' Errors go on to the caller, whose line Catch shows them and ends the save.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every mat_stavki_isprat_out row that carries the given FID. This can be many line
    ''' rows at once.
    ''' </summary>
    Public Sub _Delete_Isprat_Out(IspratFID As String)
        ' With a String, = Nothing is true for Nothing and for "", so both tests exit on an empty
        ' or null FID. Without this guard, an empty FID would delete all rows whose FID is empty.
        If IspratFID = "" Or IspratFID = Nothing Then
            Exit Sub
        End If

        Dim sqlstr As String
        Dim sqlcmd As New MySqlCommand
        sqlstr = " DELETE FROM mat_stavki_isprat_out " & _
           " WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites OE, code and price of the single art_oe row with this artoe_ID. The price is
    ''' bound as the string it arrives as.
    ''' </summary>
    Public Sub MultiOE_Art_update_ByID(_ID As Integer, _OE As String, _Shifra As String, _Cena As String)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            ' An unknown _ID matches no row, so the update changes nothing and raises no error.
            sqlstr = "UPDATE art_oe SET  artoe_OE=@artoe_OE, artoe_SHIFRA=@artoe_SHIFRA, artoe_CENA=@artoe_CENA " & _
            " WHERE artoe_ID=@artoe_ID;"


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@artoe_ID", _ID)
                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)

                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            ' The "2" appended after the exception text is the same in all three art_oe writers,
            ' so the message does not show which of them failed.
            MsgBox(ex.ToString & "2")
        End Try
    End Sub
    ''' <summary>
    ''' Sets the price on every art_oe row that matches both OE and code. Unlike the update by ID,
    ''' it never changes the key columns.
    ''' </summary>
    Public Sub MultiOE_Art_update_CENA_ByOeShifra(_OE As String, _Shifra As String, _Cena As String)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            sqlstr = "UPDATE art_oe SET  artoe_CENA=@artoe_CENA " & _
            " WHERE artoe_OE=@artoe_OE AND artoe_SHIFRA=@artoe_SHIFRA;"


            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)

                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString & "2")
        End Try
    End Sub
    ''' <summary>
    ''' Adds an art_oe row without checking for an existing pair. Kontrollo_a_egziston_Art_MultiOE
    ''' reports whether the pair already exists, which lets a caller choose between this insert and
    ''' MultiOE_Art_update_CENA_ByOeShifra.
    ''' </summary>
    Public Sub MultiOE_Art_Insert(_OE As String, _Shifra As String, _Cena As String)
        Try


            Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim sqlstr As String

            sqlstr = "INSERT INTO art_oe ( artoe_OE, artoe_SHIFRA, artoe_CENA  ) " & _
                 " VALUES (  @artoe_OE, @artoe_SHIFRA, @artoe_CENA  ); "
            sqlconn.Open()
            With sqlcmd
                .CommandText = sqlstr
                .Connection = sqlconn

                .Parameters.AddWithValue("@artoe_OE", _OE)
                .Parameters.AddWithValue("@artoe_SHIFRA", _Shifra)
                .Parameters.AddWithValue("@artoe_CENA", _Cena)

                .ExecuteNonQuery()
            End With
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString & "2")
        End Try
    End Sub
    ''' <summary>
    ''' Reports whether any art_oe row matches both code and OE. Only the row count is used; the
    ''' selected artoe_CENA value is ignored. There is no Try block, so connection or query errors
    ''' go to the caller.
    ''' </summary>
    Public Function Kontrollo_a_egziston_Art_MultiOE(ByVal shifra As String, ByVal oeja As String) As Boolean

        Dim sqlconn As New MySqlConnection(My.Settings.DBConnStr)
        Dim adapter As MySqlDataAdapter
        Dim dt As New DataTable
        sqlconn.Open()
        Dim sqlstring As String = "select art_oe.artoe_CENA from art_oe " & _
                                  "WHERE art_oe.artoe_SHIFRA = @artoe_SHIFRA AND art_oe.artoe_OE = @artoe_OE;"
        Dim sqlcmd = New MySqlCommand(sqlstring, sqlconn)
        sqlcmd.Parameters.AddWithValue("@artoe_SHIFRA", shifra)
        sqlcmd.Parameters.AddWithValue("@artoe_OE", oeja)
        adapter = New MySqlDataAdapter(sqlcmd)
        adapter.Fill(dt)
        sqlconn.Close()
        ' One or more matches give True, so duplicate pairs still count as existing. Matching
        ' follows the database collation, not Option Compare Text.
        If dt.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function



End Module
