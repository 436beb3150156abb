' Writes one document line to MySQL, either to the invoice line table mat_stavki_Out or to the
' dispatch-note line table mat_stavki_isprat_out, and wires the save button to _Sinimi. Both
' insert methods work the same way. Each opens a connection from My.Settings.DBConnStr, builds one
' parameterised INSERT whose placeholders mirror the column names, binds every argument, executes,
' and closes. They share no fields: each value arrives as an argument, so the caller decides line
' numbering and the order of calls. Neither method starts a transaction of its own, so each line a
' caller writes is a separate statement.
Imports MySql.Data.MySqlClient
Imports System.Math
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one outgoing invoice line to mat_stavki_Out. It opens its own connection for each
    ''' call. Any error is shown in a message box and then passed on to the caller.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_Rok As Integer, ByVal Out_DatumDO As Date, ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, ByVal art_Paket As Double, ByVal Out_Valuta As String, ByVal Out_Kurs As Double, ByVal Out_Dev_Cena As Double, ByVal Out_Dev_Iznos As Double, ByVal Out_Komercialist As String, ByVal Out_OpisIsp As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As Integer, ByVal Multioe As Integer, ByVal SubKupuvac As String, ByVal Nab_Cena_BezDDV As Double, ByVal Nab_Cena_SoDDV As Double)
        ' The Try also covers creating and opening the connection. A bad connection string or an
        ' unreachable server therefore takes the same message-box-and-rethrow path as a failed
        ' INSERT.
        Try
            ' End Using disposes the connection whether the insert succeeds or throws. An
            ' exception skips the explicit Close below, but disposal still releases the
            ' connection.
            Using MyKonekcijaString As New MySqlConnection(My.Settings.DBConnStr)

            ' A fresh command is built on every call, so no parameters are left over from an
            ' earlier line.
            Dim MyCommand As New MySqlCommand
            Dim MyQuery As String

            ' There are 45 columns and 45 placeholders, each placeholder being the column name
            ' prefixed with @. When a column is added, it needs an entry in both lists and a
            ' matching AddWithValue below. Otherwise the statement fails with a column-count
            ' mismatch or an unbound parameter.
            MyQuery = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " & _
                        " Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " & _
                        " Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " & _
                        " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " & _
                        " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, " & _
                        " Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Komercialist," & _
                        " Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub, " & _
                        "Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Nab_Cena_SoDDV  " & _
                        " )  VALUES ( " & _
                        " @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " & _
                        " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv, " & _
                        " @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen, " & _
                        " @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " & _
                        " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Opis, @Mat_Stavki_Out_Art_Opis, @Mat_Stavki_Out_GUI , @Mat_Stavki_Out_PaketKol, @Mat_Stavki_Out_Dev_Valuta, @Mat_Stavki_Out_Dev_Kurs, @Mat_Stavki_Out_Dev_Cena, @Mat_Stavki_Out_Dev_Iznos, @Mat_Stavki_Out_Komercialist, @Mat_Stavki_Out_Opis_Faktura, @Mat_Stavki_Out_Col_Rok, @Mat_Stavki_Out_Col_Serija, @Mat_Stavki_Out_Kupuvac_ID, @Mat_Stavki_Out_MultiOE, @Mat_Stavki_Out_KlientSub, @Mat_Stavki_Out_Nab_Cena_BezDDV, @Mat_Stavki_Out_Nab_Cena_SoDDV  ) "

            'Open Connection
            MyKonekcijaString.Open()

            'Command 
            With MyCommand
                .CommandText = MyQuery
                .Connection = MyKonekcijaString
                ' Parameters bind by name, so these AddWithValue calls need not follow the column
                ' order. Each placeholder needs exactly one entry. AddWithValue takes the database
                ' type from the .NET type of the value, so strings, Integers, Doubles and Dates
                ' each go to the driver as that type.
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' Out_Datum is sent as formatted text, not as a Date. dataora is joined into the
                ' format pattern itself, so its characters are read as format specifiers. For
                ' example, with dataora "HH:mm:ss" the pattern becomes "yyyy-MM-dd HH:mm:ss" and
                ' the value keeps the time of day of Out_Datum.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format((Out_Datum), "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' This pattern has no time part, so any time carried by Out_DatumDO is dropped
                ' before it reaches the database.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format((Out_DatumDO), "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                ' The nine price, discount, amount and tax values from here to PresDDV pass
                ' through NUmDec2 with 5 as the second argument. Out_Kolicina above and the
                ' currency and cost values below are bound exactly as received.
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 5))
                ' Out_Usluga is a Double in this method and an Integer in the dispatch-note
                ' insert. Both it and the tax rate are bound without NUmDec2.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                ' Unlike the two dates above, Out_DateTimeRec is bound as a Date value rather than
                ' formatted text, so the driver receives its full date and time.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                ' The argument Opisi fills column Mat_Stavki_Out_Opis. Further down, art_Paket
                ' fills Mat_Stavki_Out_PaketKol, so argument names and column names do not always
                ' match.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PaketKol", art_Paket)
                ' All four foreign-currency values are bound unchanged here. The dispatch-note
                ' insert passes its currency price and amount through NUmDec2 instead.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Kurs", Out_Kurs)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", Out_Dev_Cena)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", Out_Dev_Iznos)
                ' These four optional texts go through NotNull(Of String) with "" as the second
                ' argument. Every other String argument, SubKupuvac included, is bound exactly as
                ' received. Out_OpisIsp lands in column Mat_Stavki_Out_Opis_Faktura.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(Of String)(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Of String)(Out_OpisIsp, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Of String)(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Of String)(Out_Col_Serija, ""))
                ' Kupuvac_ID is an Integer here. The dispatch-note insert takes it as a String for
                ' its own table.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Kupuvac_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", Multioe)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientSub", SubKupuvac)
                ' Both Nab_Cena values are bound without NUmDec2, unlike the sale prices above.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Nab_Cena_SoDDV)

                ' ExecuteNonQuery writes the single row, and its affected-row count is discarded.
                ' The caller learns of success only because no exception reaches it.
                .ExecuteNonQuery()
            End With

            'Close Connection
            MyKonekcijaString.Close()
            End Using

        Catch myerror As Exception
            ' The full exception text, including the stack trace, is shown. The error then goes on
            ' to the caller.
            MsgBox(myerror.ToString)
            ' A bare Throw rethrows the caught exception itself with its original stack trace. The
            ' caller can therefore still tell where the MySQL call failed after the message box
            ' closes.
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Writes one dispatch-note line to mat_stavki_isprat_out following the same pattern as
    ''' Insert_Incizo_Stavki: one connection per call, one parameterised INSERT, and a message box
    ''' then rethrow on error. Compared with the invoice insert, it adds Out_Select, the text number
    ''' Out_IspBr, Out_Fakt and three Kup text values, and it drops Rok and DatumDO. Clen32 is
    ''' received as a Byte and Out_Usluga as an Integer, and the caller must supply values in these
    ''' types.
    ''' </summary>
    Sub Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_BrDok As Integer, ByVal Out_IspBr As String, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double, ByVal Out_ProdIznosBezDDV As Double, ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double, ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal Out_Fakt As Integer, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, ByVal artpaket As Double, ByVal Out_Valuta As String, ByVal out_kurs As Double, ByVal out_dev_Cena As Double, ByVal out_dev_Iznos As Double, ByVal KupEmri As String, ByVal kupAdresa As String, ByVal KupMesto As String, ByVal Out_Komercialist As String, ByVal OutIspOpis As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As String, ByVal Multiooe As Integer, ByVal Clen32 As Byte, ByVal SubKupuvac As String, ByVal Nab_Cena_BezDDV As Double, ByVal Nab_Cena_SoDDV As Double)
        ' As in the invoice insert, the Try covers opening the connection as well as the INSERT.
        Try
            ' The connection is disposed at End Using even when the insert throws and the Close
            ' below is skipped.
            Using MyKonekcijaString As New MySqlConnection(My.Settings.DBConnStr)

            ' Built fresh per call, so parameters from a previous line never carry over.
            Dim MyCommand As New MySqlCommand
            Dim MyQuery As String

            ' There are 48 columns and 48 placeholders, paired by name. Col_Serija comes before
            ' Col_Rok in both lists here, the reverse of the invoice table. This is harmless
            ' because binding is by name, not position.
            MyQuery = "INSERT INTO mat_stavki_isprat_out ( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr," & _
                              "Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, " & _
                              " Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                              " Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI , Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija , Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Kupuvac_ID, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_KlientSub, Mat_Isprat_Out_Nab_Cena_BezDDV, Mat_Isprat_Out_Nab_Cena_SoDDV  )  VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, @Mat_Isprat_Out_IspBr," & _
                              "@Mat_Isprat_Out_Rbr,  @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen, " & _
                              " @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka, " & _
                              " @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_Opis, @Mat_Isprat_Out_Opis_Art_Opis, @Mat_Isprat_Out_GUI , @Mat_Isprat_Out_PaketKol, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kupuvac_Ime, @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_Opis_Faktura, @Mat_Isprat_Out_Col_Serija , @Mat_Isprat_Out_Col_Rok, @Mat_Isprat_Out_Kupuvac_ID, @Mat_Isprat_Out_MultiOE, @Mat_Isprat_Out_Clen32, @Mat_Isprat_Out_KlientSub, @Mat_Isprat_Out_Nab_Cena_BezDDV, @Mat_Isprat_Out_Nab_Cena_SoDDV  ) "

            'Open Connection
            MyKonekcijaString.Open()

            'Command 
            With MyCommand
                .CommandText = MyQuery
                .Connection = MyKonekcijaString
                ' Out_Select goes into the first column as an Integer. Every placeholder in the
                ' query above has exactly one entry in this block.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' The same rule as the invoice insert applies: dataora becomes part of the format
                ' pattern, so it decides which time parts of Out_Datum are kept in the text sent.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format((Out_Datum), "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                ' Out_IspBr is bound as a String, while Out_BrDok above is an Integer.
                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", Out_Kolicina)
                ' The nine price, discount, amount and tax values up to PresmDDV pass through
                ' NUmDec2 with 5 as the second argument. Out_Kolicina is bound unchanged.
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
                ' Out_DateTimeRec is bound as a Date, not as formatted text.
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Out_DateTimeRec)
                ' Out_Fakt is stored in Mat_Isprat_Out_Faktura as an Integer.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", Out_Fakt)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Isprat_Out_GUI", GUI)
                ' artpaket fills Mat_Isprat_Out_PaketKol, and out_kurs below is bound unchanged.
                .Parameters.AddWithValue("@Mat_Isprat_Out_PaketKol", artpaket)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kurs", out_kurs)
                ' Here the currency price and amount go through NUmDec2 with 5, whereas the
                ' invoice insert binds them unchanged. A line written to both tables can therefore
                ' hold differently processed currency values.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Cena", NUmDec2(out_dev_Cena, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Iznos", NUmDec2(out_dev_Iznos, 5))
                ' The three Kup texts are bound exactly as received, without NotNull, unlike the
                ' four optional texts further down.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", KupEmri)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", kupAdresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", KupMesto)
                ' Out_Komercialist, OutIspOpis, Out_Col_Rok and Out_Col_Serija pass through
                ' NotNull(Of String) with "" as the second argument. OutIspOpis fills
                ' Mat_Isprat_Out_Opis_Faktura.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(Of String)(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", NotNull(Of String)(OutIspOpis, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Rok", NotNull(Of String)(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Serija", NotNull(Of String)(Out_Col_Serija, ""))
                ' Kupuvac_ID is a String in this method, so AddWithValue sends it as text, not as
                ' a number.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_ID", Kupuvac_ID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_MultiOE", Multiooe)
                ' Clen32 arrives as a Byte, and AddWithValue takes the parameter type from it. The
                ' invoice insert receives the matching value as an Integer.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Clen32", Clen32)
                .Parameters.AddWithValue("@Mat_Isprat_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Nab_Cena_BezDDV", Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Nab_Cena_SoDDV", Nab_Cena_SoDDV)

                ' Writes the one row. The affected-row count is not used, so success shows only as
                ' the absence of an exception.
                .ExecuteNonQuery()
            End With

            'Close Connection
            MyKonekcijaString.Close()
            End Using

        Catch myerror As Exception
            ' Reported and passed on the same way as in the invoice insert.
            MsgBox(myerror.ToString)
            ' The bare Throw keeps the original stack trace for the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Handles Btn_Snimi.Click, ignores sender and e, and passes control to _Sinimi. Neither insert
    ''' method is called directly from this handler.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Snimi.Click
        _Sinimi()
    End Sub

End Class
