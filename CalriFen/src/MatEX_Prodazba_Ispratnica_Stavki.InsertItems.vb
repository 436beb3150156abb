' Writes document line items to the database and, on save, validates the form, runs the item save
' and, for one document type, rewrites the ledger postings. Each insert method adds one row to its
' own table on a fresh connection, binds every column by name, and shows then rethrows any error.
' The click handler reads the three Par_ properties, which must be set before the button is
' pressed, to choose how old postings are deleted and new ones written. Option Compare Text makes
' String comparisons with = in this file text comparisons instead of binary ones.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Document type code compared in the click handler. Only one value leads to postings being
    ''' deleted and rewritten; any other value closes the form right after the item save.
    ''' </summary>
    Public Property Par_TipDok As String
    ''' <summary>
    ''' Identifier of the earlier postings, passed to Delete_Promet_Out before the new postings are
    ''' written under PrintFID.
    ''' </summary>
    Public Property Par_OldFID As String
    ''' <summary>
    ''' Only the value 1 selects the branch that deletes and posts with an empty first account. 0,
    ''' the Integer default when never set, and any other value take the branch that uses
    ''' txt_PR1_konto.
    ''' </summary>
    Public Property Par_MultiOE As Integer

    ''' <summary>
    ''' Inserts one line item into mat_stavki_Out on its own connection. Each call is a separate
    ''' statement with no shared transaction. Any exception is shown in a message box and then
    ''' passed on to the caller.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, ByVal Out_Rok As Integer, ByVal Out_DatumDO As DateTime, ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, ByVal art_Paket As Double, ByVal Out_Valuta As String, ByVal Out_Kurs As Double, ByVal Out_Dev_Cena As Double, ByVal Out_Dev_Iznos As Double, ByVal Out_Komercialist As String, ByVal Out_OpisIsp As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As Integer, ByVal Multioe As Integer, ByVal SubKupuvac As String, ByVal Nab_Cena_BezDDV As Double, ByVal Nab_Cena_SoDDV As Double)

        ' Wraps the whole insert so that a failure while opening, binding or executing reaches the
        ' same message box and rethrow.
        Try

            ' A new connection per call means no transaction spans several items: if the third of
            ' five lines fails, the first two rows stay written.
            Using connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim commandDatabase As New MySqlCommand

            ' The column list and the VALUES list must keep the same count and order. MySql.Data
            ' binds the @ names, so each placeholder needs exactly one AddWithValue with the same
            ' name, and the order of the AddWithValue calls below does not matter.
            Dim commandRecords As String = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO,  Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv,  Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen,  Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, " & _
            " Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub, Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Nab_Cena_SoDDV   ) " & _
            " VALUES (  @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO,  @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv,  @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen,  @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga,  @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Opis, @Mat_Stavki_Out_Art_Opis, @Mat_Stavki_Out_GUI , " & _
            " @Mat_Stavki_Out_PaketKol, @Mat_Stavki_Out_Dev_Valuta, @Mat_Stavki_Out_Dev_Kurs, @Mat_Stavki_Out_Dev_Cena, @Mat_Stavki_Out_Dev_Iznos, @Mat_Stavki_Out_Komercialist, @Mat_Stavki_Out_Opis_Faktura, @Mat_Stavki_Out_Col_Rok, @Mat_Stavki_Out_Col_Serija, @Mat_Stavki_Out_Kupuvac_ID, @Mat_Stavki_Out_MultiOE, @Mat_Stavki_Out_KlientSub, @Mat_Stavki_Out_Nab_Cena_BezDDV, @Mat_Stavki_Out_Nab_Cena_SoDDV  ) "

            ' Opened only after the SQL text is built; the Using block disposes the connection
            ' even when ExecuteNonQuery throws.
            connection.Open()

            With commandDatabase
                .CommandText = commandRecords
                .Connection = connection

                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' The date is sent as text: the date part is fixed and dataora is appended as
                ' further format codes. With dataora "HH:mm:ss" the value carries both date and
                ' time, taken from Out_Datum.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' The due date is sent as date-only text, so any time of day in Out_DatumDO is
                ' dropped.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))

                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantity goes in as the raw Double, without the NUmDec2 call that the price
                ' fields get.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                ' Price, discount and amount fields pass through NUmDec2 with 5 before binding;
                ' the quantity above and the currency fields further down do not.
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 5))
                ' Usluga is a Double here, so AddWithValue sends a floating value; the
                ' delivery-note insert takes it as an Integer.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                ' The record timestamp is bound as a DateTime, unlike Datum and DatumDO, which are
                ' formatted to text above.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                ' Opisi goes to the Opis column, while Out_OpisIsp goes to Opis_Faktura further
                ' down. The parameter names do not match the column names, so the two are easy to
                ' swap.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PaketKol", art_Paket)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Kurs", Out_Kurs)
                ' Currency price and amount are bound as passed, while the delivery-note insert
                ' runs the same two values through NUmDec2 with 5.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", Out_Dev_Cena)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", Out_Dev_Iznos)

                ' These four text columns go through NotNull with an empty-string default; the
                ' other strings, such as SubKupuvac and GUI, are bound as given.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Out_OpisIsp, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Out_Col_Serija, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Kupuvac_ID)

                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", Multioe)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Nab_Cena_SoDDV)
                ' Runs the single INSERT. The returned row count is not used, so success is known
                ' only by the absence of an exception.
                .ExecuteNonQuery()

            End With

            connection.Close()
            End Using

        Catch ex As Exception
            ' Shows the full exception text, stack trace included. The bare Throw then passes the
            ' same exception on unchanged, so callers can still catch it and stop their own work.
            MsgBox(ex.ToString)
            Throw

        End Try

    End Sub
    ''' <summary>
    ''' Inserts one line into mat_stavki_isprat_out on its own connection, with the same
    ''' show-and-rethrow handling as Insert_Incizo_Stavki. Unlike that method, it carries
    ''' Out_Select, the IspBr number, Out_Fakt, and the customer name, address and place copied into
    ''' each row, but it takes no Rok or DatumDO.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, ByVal Out_BrDok As Integer, ByVal Out_IspBr As String, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double, ByVal Out_ProdIznosBezDDV As Double, ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double, ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal Out_Fakt As Integer, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, ByVal artpaket As Double, ByVal Out_Valuta As String, ByVal out_kurs As Double, ByVal out_dev_Cena As Double, ByVal out_dev_Iznos As Double, ByVal KupEmri As String, ByVal kupAdresa As String, ByVal KupMesto As String, ByVal Out_Komercialist As String, ByVal OutIspOpis As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As String, ByVal Multiooe As Integer, ByVal Clen32 As Byte, ByVal SubKupuvac As String, ByVal Nab_Cena_BezDDV As Double, ByVal Nab_Cena_SoDDV As Double)
        Try

            Using connection As New MySqlConnection(My.Settings.DBConnStr)

            Dim commandDatabase As New MySqlCommand

            ' Same rule as the other insert: column names, placeholders and the named parameters
            ' below must match one for one. Col_Serija comes before Col_Rok here, which works
            ' because binding is by name.
            Dim commandRecords As String = "INSERT INTO mat_stavki_isprat_out ( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr,Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen,  Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka,  Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI ," & _
            " Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija , Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Kupuvac_ID, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_KlientSub, Mat_Isprat_Out_Nab_Cena_BezDDV, Mat_Isprat_Out_Nab_Cena_SoDDV  ) " & _
            " VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr,  @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen,  @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka,  @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_Opis, @Mat_Isprat_Out_Opis_Art_Opis, @Mat_Isprat_Out_GUI , " & _
            " @Mat_Isprat_Out_PaketKol, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kupuvac_Ime, @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_Opis_Faktura, @Mat_Isprat_Out_Col_Serija , @Mat_Isprat_Out_Col_Rok, @Mat_Isprat_Out_Kupuvac_ID, @Mat_Isprat_Out_MultiOE, @Mat_Isprat_Out_Clen32, @Mat_Isprat_Out_KlientSub, @Mat_Isprat_Out_Nab_Cena_BezDDV, @Mat_Isprat_Out_Nab_Cena_SoDDV  ) "

            connection.Open()

            With commandDatabase
                .CommandText = commandRecords
                .Connection = connection

                ' Out_Select is bound as an Integer and is first in the column list.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' Uses the same date-plus-dataora text format as the mat_stavki_Out insert, so
                ' both tables receive identical Datum text for identical inputs.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatPos", NUmDec2(Out_RabatPos, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatDen", NUmDec2(Out_RabatDen, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaBezDDV", NUmDec2(Out_ProdCenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaSoDDV", NUmDec2(Out_ProdCenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosBezDDV", NUmDec2(Out_ProdIznosBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosSoDDV", NUmDec2(Out_ProdIznosSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_PresmDDV", NUmDec2(Out_PresmDDV, 5))
                ' Usluga is an Integer in this method, so a fractional value cannot reach this
                ' column from here.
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
                ' Unlike the other insert, the currency price and amount here pass through NUmDec2
                ' with 5; the exchange rate above does not.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Cena", NUmDec2(out_dev_Cena, 5))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Iznos", NUmDec2(out_dev_Iznos, 5))
                ' Customer name, address and place are stored on every line, so each row keeps the
                ' values that were passed at insert time.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", KupEmri)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", kupAdresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", KupMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", NotNull(OutIspOpis, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Rok", NotNull(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Serija", NotNull(Out_Col_Serija, ""))
                ' Kupuvac_ID is a String here but an Integer in Insert_Incizo_Stavki, so
                ' AddWithValue sends a text parameter to this column.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_ID", Kupuvac_ID)

                .Parameters.AddWithValue("@Mat_Isprat_Out_MultiOE", Multiooe)
                ' Clen32 arrives as a Byte, which limits it to 0 through 255, while the other
                ' insert takes an Integer.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Clen32", Clen32)
                .Parameters.AddWithValue("@Mat_Isprat_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Nab_Cena_BezDDV", Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Nab_Cena_SoDDV", Nab_Cena_SoDDV)
                .ExecuteNonQuery()


            End With

            connection.Close()
            End Using

        Catch ex As Exception
            ' Same show-then-rethrow handling as the first insert. A caller that also shows the
            ' exception will display it a second time.
            MsgBox(ex.ToString)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Save handler. It validates the form and runs the item save. For one document type, it then
    ''' deletes the postings under Par_OldFID and writes a pair of new ones under PrintFID. Finally,
    ''' it closes the form.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        ' When Kontrollo returns False, the handler stops here with a warning box in three
        ' languages; nothing is written and the form stays open.
        If Not Kontrollo() Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        ' The wait cursor is reset at ExitResave, or when the save fails below. The validation exit
        ' above returns before it is set.
        UseWaitCursor = True
        ' Runs after validation passes and before the ledger postings are rewritten.
        ' A failed line stops the save here with its message, before any posting, and the form
        ' stays open.
        Try
            Incizo_BTN_F9()
        Catch ex As Exception
            UseWaitCursor = False
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Only this document type rewrites postings. For every other value the code falls through
        ' to ExitResave, and the form closes after the item save alone.
        If Par_TipDok = "663660" Then
            ' The two branches differ only in the first account argument. It is an empty string
            ' when Par_MultiOE is 1 and the text of txt_PR1_konto otherwise, and it is used for
            ' the delete and for both postings.
            If Par_MultiOE = 1 Then
                ' Deletion runs before the zero check, so a document whose total is now 0 ends
                ' with its old postings removed and no new ones written.
                Delete_Promet_Out(Par_OldFID, "")
                If VV_Vkupno.Value = 0 Then GoTo ExitResave

                ' First of two postings for the same total, VV_Vkupno. It places the amount in the
                ' first of the two amount arguments, with 0 in the second. Its text gets " pl.K"
                ' appended, so for txt_Faktura_BR "15" it reads "Ispr.: 15 pl.K".
                Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                ' The counterpart uses the fixed code "102660" and swaps the amounts to 0 then
                ' VV_Vkupno, so a total of 1200 appears once in each position. Both postings share
                ' PrintFID, the user id and _datatime.
                Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
            Else
                ' Same as the branch above, except that txt_PR1_konto is passed as the second
                ' argument to Delete_Promet_Out along with Par_OldFID.
                Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                If VV_Vkupno.Value = 0 Then GoTo ExitResave

                Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
            End If
        End If

' Reached by both zero-total jumps, by the end of either posting branch, and directly for any
' other document type.
ExitResave:
        UseWaitCursor = False
        ' Closes the form on every path that gets here. Only the validation failure and the
        ' item-save failure above leave it open.
        Me.Close()
    End Sub
End Class
