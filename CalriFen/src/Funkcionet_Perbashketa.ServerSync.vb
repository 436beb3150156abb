' Moves the till line items of one sales point from mat_stavki_out_kasa into mat_stavki_out,
' writes single document lines into mat_stavki_Out through a separately configured server
' connection, and empties mat_stavki_out. The copy and the truncate both connect with the
' DBConnStr setting. The single-line insert builds its own connection string from the Prg_*
' settings, so it can reach a different server or database. Each routine opens a fresh connection,
' runs one command and shows any exception in a message box without rethrowing, so a caller cannot
' tell success from failure. Option Compare Text makes Visual Basic string comparisons in this
' module case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Module Funkcionet_Perbashketa


    ''' <summary>
    ''' Copies every till row whose sales point equals prmesto into mat_stavki_out and then deletes
    ''' those till rows, using one command on the DBConnStr connection. An empty prmesto still runs
    ''' both statements and touches only rows whose sales point matches it.
    ''' </summary>
    Public Sub Kopjo_Nezatvoreni_Stavki_Kasa(ByVal prmesto As String)

        Dim query As String
        ' The INSERT must come before the DELETE in the batch, because the DELETE removes the very
        ' rows the SELECT reads. Columns the till table lacks are derived here: Rok and Clen32
        ' become 0, DatumDO and DatumKasa repeat Datum, and BrFakt is TipDok and BrDok joined by
        ' "/". PresDDV is gross minus net. For example, with Kolicina 2, IznosSoDDV 236, Rabat_Den
        ' 20 and DDVStapka 18, ProCenaSoDDV is 236/2 = 118.0000 and ProCenaBezDDV is 118/1.18 =
        ' 100.0000. CenaSoDDV adds back the discount per unit: 118 + 20/2 = 128.0000. CenaBezDDV
        ' is 128/1.18 = 108.4746. A zero Kolicina makes these divisions yield NULL in MySQL unless
        ' the server's SQL mode turns division by zero into an error.
        query = " INSERT INTO mat_stavki_out (  Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac,  Mat_Stavki_Out_TipDok,  Mat_Stavki_Out_Datum,  Mat_Stavki_Out_Rok,  Mat_Stavki_Out_DatumDO,  Mat_Stavki_Out_BrDok,  Mat_Stavki_Out_BrFakt,  Mat_Stavki_Out_Clen32,  Mat_Stavki_Out_Rbr,  Mat_Stavki_Out_Sifra,  Mat_Stavki_Out_Naziv,  Mat_Stavki_Out_EdMera,  Mat_Stavki_Out_Kolicina,  Mat_Stavki_Out_CenaBezDDV,  Mat_Stavki_Out_CenaSoDDV,  Mat_Stavki_Out_RabatPos,  Mat_Stavki_Out_RabatDen,  Mat_Stavki_Out_ProCenaBezDDV,  Mat_Stavki_Out_ProCenaSoDDV,  Mat_Stavki_Out_IznosBezDDV,  Mat_Stavki_Out_IznosSoDDV,  Mat_Stavki_Out_PresDDV,  Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka,  Mat_Stavki_Out_FID,  Mat_Stavki_Out_User,  Mat_Stavki_Out_DateTimeRec,  Mat_Stavki_Out_BrKasa,   Mat_Stavki_Out_Save,  Mat_Stavki_Out_Storno,  Mat_Stavki_Out_Nacin,  Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_artMK, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_Art_Opis )   SELECT  Mat_Stavki_Out_Kasa_ProdMesto,  Mat_Stavki_Out_Kasa_Kupuvac,  Mat_Stavki_Out_Kasa_TipDok,  Mat_Stavki_Out_Kasa_Datum,  0 AS Rok,  Mat_Stavki_Out_Kasa_Datum,  Mat_Stavki_Out_Kasa_BrDok,  CONCAT( Mat_Stavki_Out_Kasa_TipDok, '/', Mat_Stavki_Out_Kasa_BrDok) AS BrFakt,  0 AS Clen32,  mat_stavki_out_kasa_Rbr,  mat_stavki_out_kasa_Sifra,  mat_stavki_out_kasa_Naziv,  mat_stavki_out_kasa_EdMera,  mat_stavki_out_kasa_Kolicina,  ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ),4), ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ),4),  Mat_Stavki_Out_Kasa_Rabat_Posto, Mat_Stavki_Out_Kasa_Rabat_Den, ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina )  ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ),4), ROUND(( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ),4),  Mat_Stavki_Out_Kasa_IznosBezDDV,  Mat_Stavki_Out_Kasa_IznosSoDDV,  Mat_Stavki_Out_Kasa_IznosSoDDV - Mat_Stavki_Out_Kasa_IznosBezDDV AS PresDDV,  mat_stavki_out_kasa_Usluga,  mat_stavki_out_kasa_DDVStapka,  Mat_Stavki_Out_Kasa_FID,  mat_stavki_out_Kasa_User,  mat_stavki_out_DateTimeRec,  mat_stavki_out_Kasa_BrKasa,  mat_stavki_out_Kasa_Save,  mat_stavki_out_Kasa_Storno,  mat_stavki_out_Kasa_Nacin,   Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_MK, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis FROM  mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @prmesto ; " & _
        " DELETE FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @prmesto ;"

        Dim SQLcommand As New MySqlCommand
        ' The variable is declared outside Try and starts as Nothing, so Finally can tell whether
        ' a connection object was ever created.
        Dim SQLconnection As MySqlConnection = Nothing
        Try
            SQLconnection = New MySqlConnection(My.Settings.DBConnStr)
            SQLconnection.Open()
            With SQLcommand
                .CommandText = query
                .Connection = SQLconnection
                ' The single @prmesto parameter binds both occurrences in the batch, so the INSERT
                ' and the DELETE select the same sales point.
                .Parameters.AddWithValue("@prmesto", prmesto)
                ' Both statements go to the server in one ExecuteNonQuery call. No explicit
                ' transaction wraps them here.
                .ExecuteNonQuery()
            End With
            SQLconnection.Close()
        Catch ex As Exception
            ' Any exception, from opening the connection or from either statement, is shown in
            ' full and swallowed. Execution then continues in Finally.
            MsgBox(ex.ToString)
        Finally
            ' Dispose runs whether or not the command failed. The Nothing check covers the case
            ' where the connection constructor itself threw.
            If SQLconnection IsNot Nothing Then SQLconnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one row into mat_stavki_Out, mapping each argument to one column. Every value is
    ''' bound as a named parameter, so the text values never become part of the SQL string. Some
    ''' arguments are close in name but go to different columns: KlientiID fills
    ''' Mat_Stavki_Out_KlientID, while Klient_ID fills Mat_Stavki_Out_Kupuvac_ID.
    ''' </summary>
    Public Sub Insert_Stavki_Out_Server(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, ByVal Out_Rok As Integer, ByVal Out_DatumDO As DateTime, ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal Opisi As String, ByVal ArtOpis As String, ByVal GUI As String, ByVal analitic As String, ByVal PaketKol As Double, ByVal Mat_Stavki_Out_Kir_Firma As String, ByVal Mat_Stavki_Out_Kir_Adresa As String, ByVal Mat_Stavki_Out_Kir_Mesto As String, ByVal Mat_Stavki_Out_Firma_Ziro As String, ByVal Mat_Stavki_Out_Firma_Deponent As String, ByVal Mat_Stavki_Out_Firma_DeponentKir As String, ByVal Mat_Stavki_Out_Klient_Kir As String, ByVal Mat_Stavki_Out_Klient_Kir_Adresa As String, ByVal Mat_Stavki_Out_Klient_Kir_Mesto As String, ByVal Mat_Stavki_Out_PP30_CelDoznaka As String, ByVal Mat_Stavki_Out_PP30_Iznos As String, ByVal Mat_Stavki_Out_Klient_Emri As String, ByVal Mat_Stavki_Out_Klient_Adresa As String, ByVal Mat_Stavki_Out_Klient_Mesto As String, ByVal Potpisnik As String, ByVal Mesec As Integer, ByVal godina As Integer, ByVal KlientiID As Integer, ByVal komercialist As String, ByVal Out_FakturaOPIS As String, ByVal DevCena As Double, ByVal DevIznos As Double, ByVal DevKurs As Double, ByVal DevValuta As String, ByVal Out_Serija As String, ByVal Out_RokUpot As String, ByVal plan_Cena As Double, ByVal plan_Iznos As Double, ByVal Klient_ID As Integer, ByVal MultiOE As Integer, ByVal SubKupuvac As String, ByVal Mat_Stavki_Out_Nab_Cena_BezDDV As Double, ByVal Mat_Stavki_Out_Nab_Cena_SoDDV As Double)

        Try

            ' The connection string is assembled from the Prg_Server, Prg_Username, Prg_Password
            ' and Prg_Database settings rather than DBConnStr. It fixes port 3306, uses SSL when
            ' the server offers it, and sets respect binary flags=false, which changes how the
            ' connector maps binary-flagged columns when reading.
            Dim source As String = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
            ' The Using block disposes the connection even when ExecuteNonQuery throws. The Catch
            ' below sits outside it, so the connection is already released by the time the message
            ' box appears.
            Using SQLconnection As New MySqlConnection(source)

            Dim SQLcommand As New MySqlCommand
            Dim query As String

            ' The column list and the VALUES list are positional. A column added to, removed from
            ' or reordered in one list must change at the same position in the other, or values
            ' land in the wrong columns or the statement fails.
            query = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, " & _
            "Mat_Stavki_Out_Kupuvac, " & _
            "Mat_Stavki_Out_TipDok, " & _
            "Mat_Stavki_Out_Datum, " & _
            "Mat_Stavki_Out_Rok, " & _
            "Mat_Stavki_Out_DatumDO, " & _
            " Mat_Stavki_Out_BrDok, " & _
            "Mat_Stavki_Out_BrFakt, " & _
            "Mat_Stavki_Out_Clen32, " & _
            "Mat_Stavki_Out_Rbr, " & _
            "Mat_Stavki_Out_Sifra, " & _
            "Mat_Stavki_Out_Naziv, " & _
            " Mat_Stavki_Out_EdMera, " & _
            "Mat_Stavki_Out_Kolicina, " & _
            "Mat_Stavki_Out_CenaBezDDV, " & _
            "Mat_Stavki_Out_CenaSoDDV, " & _
            "Mat_Stavki_Out_RabatPos, " & _
            "Mat_Stavki_Out_RabatDen, " & _
            " Mat_Stavki_Out_ProCenaBezDDV, " & _
            "Mat_Stavki_Out_ProCenaSoDDV, " & _
            "Mat_Stavki_Out_IznosBezDDV, " & _
            "Mat_Stavki_Out_IznosSoDDV, " & _
            "Mat_Stavki_Out_PresDDV, " & _
            "Mat_Stavki_Out_Usluga, " & _
            " Mat_Stavki_Out_DDVStapka, " & _
            "Mat_Stavki_Out_FID, " & _
            "Mat_Stavki_Out_User, " & _
            "Mat_Stavki_Out_DateTimeRec, " & _
            "Mat_Stavki_Out_Opis, " & _
            "Mat_Stavki_Out_Art_Opis, " & _
            "Mat_Stavki_Out_GUI, " & _
            "Mat_Stavki_Out_Analitic, " & _
            "Mat_Stavki_Out_PaketKol, " & _
            " Mat_Stavki_Out_Kir_Firma, " & _
            "Mat_Stavki_Out_Kir_Adresa, " & _
            "Mat_Stavki_Out_Kir_Mesto, " & _
            "Mat_Stavki_Out_Firma_Ziro, " & _
            "Mat_Stavki_Out_Firma_Deponent, " & _
            "Mat_Stavki_Out_Firma_DeponentKir, " & _
            "Mat_Stavki_Out_Klient_Kir, " & _
            "Mat_Stavki_Out_Klient_Kir_Adresa, " & _
            "Mat_Stavki_Out_Klient_Kir_Mesto, " & _
            "Mat_Stavki_Out_PP30_CelDoznaka, " & _
            "Mat_Stavki_Out_PP30_Iznos, " & _
            "Mat_Stavki_Out_Klient_Emri, " & _
            "Mat_Stavki_Out_Klient_Adresa, " & _
            "Mat_Stavki_Out_Klient_Mesto, " & _
            "Mat_Stavki_Out_Potpisnik, " & _
            "Mat_Stavki_Out_Mesec, " & _
            "Mat_Stavki_Out_Godina, " & _
            "Mat_Stavki_Out_KlientID , " & _
            "Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, " & _
            " Mat_Stavki_Out_Valuta, " & _
            "Mat_Stavki_Out_Kurs, " & _
            "Mat_Stavki_Out_Dev_Cena, " & _
            "Mat_Stavki_Out_Dev_Iznos, " & _
            "Mat_Stavki_Out_Col_Serija, " & _
            "Mat_Stavki_Out_Col_Rok, " & _
            "Mat_Stavki_Out_Plan_Cena, " & _
            "Mat_Stavki_Out_Plan_Iznos, " & _
            "Mat_Stavki_Out_Kupuvac_ID, " & _
            "Mat_Stavki_Out_MultiOE, " & _
            "Mat_Stavki_Out_KlientSub, " & _
            "Mat_Stavki_Out_Nab_Cena_BezDDV, " & _
            "Mat_Stavki_Out_Nab_Cena_SoDDV " & _
            " ) " & _
            "VALUES ( " & _
            " @Mat_Stavki_Out_ProdMesto, " & _
            "@Mat_Stavki_Out_Kupuvac, " & _
            "@Mat_Stavki_Out_TipDok, " & _
            "@Mat_Stavki_Out_Datum, " & _
            "@Mat_Stavki_Out_Rok, " & _
            "@Mat_Stavki_Out_DatumDO, " & _
            " @Mat_Stavki_Out_BrDok, " & _
            "@Mat_Stavki_Out_BrFakt, " & _
            "@Mat_Stavki_Out_Clen32, " & _
            "@Mat_Stavki_Out_Rbr, " & _
            "@Mat_Stavki_Out_Sifra, " & _
            "@Mat_Stavki_Out_Naziv, " & _
            " @Mat_Stavki_Out_EdMera, " & _
            "@Mat_Stavki_Out_Kolicina, " & _
            "@Mat_Stavki_Out_CenaBezDDV, " & _
            "@Mat_Stavki_Out_CenaSoDDV, " & _
            "@Mat_Stavki_Out_RabatPos, " & _
            "@Mat_Stavki_Out_RabatDen, " & _
            " @Mat_Stavki_Out_ProCenaBezDDV, " & _
            "@Mat_Stavki_Out_ProCenaSoDDV, " & _
            "@Mat_Stavki_Out_IznosBezDDV, " & _
            "@Mat_Stavki_Out_IznosSoDDV, " & _
            "@Mat_Stavki_Out_PresDDV, " & _
            "@Mat_Stavki_Out_Usluga, " & _
            " @Mat_Stavki_Out_DDVStapka, " & _
            "@Mat_Stavki_Out_FID, " & _
            "@Mat_Stavki_Out_User, " & _
            "@Mat_Stavki_Out_DateTimeRec, " & _
            "@Mat_Stavki_Out_Opis, " & _
            "@Mat_Stavki_Out_Art_Opis, " & _
            "@Mat_Stavki_Out_GUI, " & _
            "@Mat_Stavki_Out_Analitic, " & _
            "@Mat_Stavki_Out_PaketKol, " & _
            " @Mat_Stavki_Out_Kir_Firma, " & _
            "@Mat_Stavki_Out_Kir_Adresa, " & _
            "@Mat_Stavki_Out_Kir_Mesto, " & _
            "@Mat_Stavki_Out_Firma_Ziro, " & _
            "@Mat_Stavki_Out_Firma_Deponent, " & _
            "@Mat_Stavki_Out_Firma_DeponentKir, " & _
            "@Mat_Stavki_Out_Klient_Kir, " & _
            "@Mat_Stavki_Out_Klient_Kir_Adresa, " & _
            "@Mat_Stavki_Out_Klient_Kir_Mesto, " & _
            "@Mat_Stavki_Out_PP30_CelDoznaka, " & _
            "@Mat_Stavki_Out_PP30_Iznos, " & _
            "@Mat_Stavki_Out_Klient_Emri, " & _
            "@Mat_Stavki_Out_Klient_Adresa, " & _
            "@Mat_Stavki_Out_Klient_Mesto, " & _
            "@Mat_Stavki_Out_Potpisnik, " & _
            "@Mat_Stavki_Out_Mesec, " & _
            "@Mat_Stavki_Out_Godina, " & _
            "@Mat_Stavki_Out_KlientID , " & _
            "@Mat_Stavki_Out_Komercialist, @Mat_Stavki_Out_Opis_Faktura, " & _
            " @Mat_Stavki_Out_Valuta, " & _
            "@Mat_Stavki_Out_Kurs, " & _
            "@Mat_Stavki_Out_Dev_Cena, " & _
            "@Mat_Stavki_Out_Dev_Iznos, " & _
            "@Mat_Stavki_Out_Col_Serija, " & _
            "@Mat_Stavki_Out_Col_Rok, " & _
            "@Mat_Stavki_Out_Plan_Cena, " & _
            "@Mat_Stavki_Out_Plan_Iznos, " & _
            "@Mat_Stavki_Out_Kupuvac_ID, " & _
            "@Mat_Stavki_Out_MultiOE, " & _
            "@Mat_Stavki_Out_KlientSub, " & _
            "@Mat_Stavki_Out_Nab_Cena_BezDDV, " & _
            "@Mat_Stavki_Out_Nab_Cena_SoDDV " & _
            " ) "

            SQLconnection.Open()
            With SQLcommand
                .CommandText = query
                .Connection = SQLconnection
                ' Parameters are matched by name, not by position. This is why DevValuta, DevKurs,
                ' DevCena and DevIznos can be added in an order that differs from the method
                ' signature.
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Out_Datum)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' Only DatumDO is sent as a formatted text value with 24-hour time. Datum and
                ' DateTimeRec are passed as DateTime values and converted by the connector.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantity, prices, discounts, amounts and VAT difference pass through NUmDec2
                ' with 4 as the second argument before binding.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", NUmDec2(Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 4))
                ' Usluga, DDVStapka, PaketKol, DevKurs and both Nab_Cena values are bound exactly
                ' as received, without NUmDec2.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", ArtOpis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Analitic", analitic)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PaketKol", PaketKol)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Firma", Mat_Stavki_Out_Kir_Firma)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Adresa", Mat_Stavki_Out_Kir_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Mesto", Mat_Stavki_Out_Kir_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_Ziro", Mat_Stavki_Out_Firma_Ziro)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_Deponent", Mat_Stavki_Out_Firma_Deponent)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_DeponentKir", Mat_Stavki_Out_Firma_DeponentKir)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir", Mat_Stavki_Out_Klient_Kir)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir_Adresa", Mat_Stavki_Out_Klient_Kir_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir_Mesto", Mat_Stavki_Out_Klient_Kir_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PP30_CelDoznaka", Mat_Stavki_Out_PP30_CelDoznaka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PP30_Iznos", Mat_Stavki_Out_PP30_Iznos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Emri", Mat_Stavki_Out_Klient_Emri)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Adresa", Mat_Stavki_Out_Klient_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Mesto", Mat_Stavki_Out_Klient_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Potpisnik", Potpisnik)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Mesec", Mesec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Godina", godina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientID", KlientiID)
                ' Only komercialist, Out_FakturaOPIS, Out_Serija and Out_RokUpot are wrapped in
                ' NotNull with an empty-string second argument. The other text arguments are bound
                ' as passed.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Out_FakturaOPIS, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Valuta", DevValuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kurs", DevKurs)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", NUmDec2(DevCena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", NUmDec2(DevIznos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Out_Serija, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Out_RokUpot, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Cena", NUmDec2(plan_Cena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Iznos", NUmDec2(plan_Iznos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Klient_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", MultiOE)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Mat_Stavki_Out_Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Mat_Stavki_Out_Nab_Cena_SoDDV)
                ' The row is written as soon as this executes, with no transaction of its own. A
                ' caller sending several lines gets partial results if a later call fails.
                .ExecuteNonQuery()
            End With
            SQLconnection.Close()
            End Using
        Catch ex As Exception
            ' Errors, including a bad connection string or an unreachable server, are shown in
            ' full and not rethrown.
            MsgBox(ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Removes every row from mat_stavki_out on the DBConnStr connection, whatever the sales point.
    ''' </summary>
    Public Sub Shpraze_Mat_stavki_Out_Local()
        Dim query As String
        ' In MySQL, TRUNCATE empties the whole table, commits implicitly, cannot be rolled back
        ' and resets any AUTO_INCREMENT counter. Rows that Kopjo_Nezatvoreni_Stavki_Kasa moved
        ' here are lost as well. Because that routine already deleted them from the till table, no
        ' copy of them remains on this connection.
        query = "TRUNCATE TABLE mat_stavki_out;"
        Dim SQLcommand As New MySqlCommand
        Dim SQLconnection As MySqlConnection = Nothing
        Try
            SQLconnection = New MySqlConnection(My.Settings.DBConnStr)
            SQLconnection.Open()
            With SQLcommand
                .CommandText = query
                .Connection = SQLconnection
                .ExecuteNonQuery()
            End With
            SQLconnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)

        Finally
            ' The connection is disposed in Finally, so it is released even when the truncate
            ' fails. The Nothing check covers a failure in the constructor.
            If SQLconnection IsNot Nothing Then SQLconnection.Dispose()
        End Try
    End Sub


End Module
