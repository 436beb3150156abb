' Database routines of a Windows Forms form that talk to MySQL directly: each of the three data
' methods opens its own connection from My.Settings.DBConnStr and lets it go before returning.
' Krijo_BrojDok_Ispratnica computes the next document number for a type in mat_stavki_isprat_out,
' Delete_Isprat_Out removes the rows of that table sharing one FID, and Insert_Incizo_Stavki
' writes one line into mat_stavki_Out, flipping the sign of its amounts for type 663552. The
' methods share no fields, so they can be called in any order. Their failure handling differs: the
' numbering query shows the error and rethrows, while the delete and the insert show it and return
' normally. Option Compare Text makes string = comparisons in this file, such as the type check in
' the insert, case-insensitive.
Option Compare Text
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles
Imports MySql.Data.MySqlClient
Imports System.Math
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinMaskedEdit
Imports System.Drawing.Printing
Imports DunaComputers.Fiscal.Razvigorec
Imports DunaComputers.Fiscal.Razvigorec.Fu
Imports System.ComponentModel.DataAnnotations
Imports System.Management
Imports System.Data.OleDb
Imports ecr
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik
Imports System.Data.DataTableExtensions
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the value as text of at least two characters by putting a zero in front of anything
    ''' up to 9: 7 gives "07", 12 gives "12". CStr follows the current culture, so a fractional
    ''' value keeps that culture's decimal separator.
    ''' </summary>
    Private Function GenIspBr(ByVal vlera As Double) As String
        Dim ispbr As String = ""
        If vlera <= 9 Then
            ispbr = "0" & CStr(vlera)
        ElseIf vlera >= 10 Then
            ispbr = CStr(vlera)
        End If
        Return ispbr


    End Function
    ''' <summary>
    ''' Returns one more than the highest document number already stored for the given type, or 1
    ''' when the type has none yet. The result depends only on what is in the table when the query
    ''' runs.
    ''' </summary>
    Public Function Krijo_BrojDok_Ispratnica(ByVal tipdok As String) As Integer
        ' Every number used for the type comes back sorted largest first, so only the first row is
        ' read below.
        Dim sqlstring As String = " SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @Mat_Isprat_Out_TipDok  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
        Dim ds As DataSet
        ds = New DataSet
        Try
            Using thisConnection As New MySqlConnection(My.Settings.DBConnStr)
            thisConnection.Open()
            Dim da As MySqlDataAdapter
            Dim thisCommand As New MySqlCommand

            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, thisConnection)
            ' tipdok is bound as a parameter rather than pasted into the SQL text, so any value is
            ' matched literally.
            da.SelectCommand.Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", tipdok)

            ' Fill creates the "TABELA" table as Tables(0) even when the query returns no rows,
            ' which lets the check below see a count of zero instead of a missing table.
            da.Fill(ds, "TABELA")
            ' The Using block disposes the connection even when Fill throws and this Close is
            ' skipped.
            thisConnection.Close()
            End Using
        Catch ex As Exception '
            MsgBox(ex.ToString)
            ' Rethrowing after the message means a caller never gets a number from a failed read;
            ' without it, ds would hold no table and the Tables(0) lookup below would fail anyway.
            Throw
        End Try
        If ds.Tables(0).Rows.Count > 0 Then
            ' Example: stored numbers 12, 7 and 3 come back with 12 first, so the next number is
            ' 13. CInt rounds a non-integer value and throws on a DBNull first value.
            Return CInt(ds.Tables(0).Rows(0).Item(0)) + 1
        Else
            ' An empty result means the type has no documents yet, so numbering starts at 1.
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Deletes every mat_stavki_isprat_out row whose FID equals the argument, whether that matches
    ''' none, one or many rows; matching nothing is not treated as an error.
    ''' </summary>
    Public Sub Delete_Isprat_Out(ByVal IspratFID As String)
        Dim sqlstring As String = " DELETE FROM mat_stavki_isprat_out " & _
        " WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"

        Dim thisCommand As New MySqlCommand
        Try
            Using thisConnection As New MySqlConnection(My.Settings.DBConnStr)
            thisConnection.Open()

            With thisCommand
                .CommandText = sqlstring
                .Connection = thisConnection

                ' The FID travels as a parameter, so its text never becomes part of the SQL
                ' statement.
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)


                .ExecuteNonQuery()

            End With
            thisConnection.Close()
            End Using
        Catch ex As Exception
            ' The error is shown but not rethrown, so the caller continues as if the delete had
            ' worked and cannot tell that the rows are still there.
            MsgBox(ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Writes one line into mat_stavki_Out with one parameter per column and returns nothing; no
    ''' generated key is read back. The caller supplies every value, including the document number,
    ''' line number, FID and record timestamp.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, _
                              ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, _
                              ByVal Out_Rok As Integer, ByVal Out_DatumDO As DateTime, ByVal Out_BrDok As Integer, _
                              ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, _
                              ByVal Out_Sifra As String, ByVal Out_Naziv As String, _
                              ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, _
                              ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, _
                              ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, _
                              ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, _
                              ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, _
                              ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal dataora As String, _
                              ByVal Opisi As String, ByVal ArtOpis As String, ByVal GUI As String, _
                              ByVal analitic As String, ByVal PaketKol As Double, ByVal Mat_Stavki_Out_Kir_Firma As String, _
                              ByVal Mat_Stavki_Out_Kir_Adresa As String, ByVal Mat_Stavki_Out_Kir_Mesto As String, ByVal Mat_Stavki_Out_Firma_Ziro As String, _
                              ByVal Mat_Stavki_Out_Firma_Deponent As String, ByVal Mat_Stavki_Out_Firma_DeponentKir As String, ByVal Mat_Stavki_Out_Klient_Kir As String, _
                              ByVal Mat_Stavki_Out_Klient_Kir_Adresa As String, ByVal Mat_Stavki_Out_Klient_Kir_Mesto As String, ByVal Mat_Stavki_Out_PP30_CelDoznaka As String, _
                              ByVal Mat_Stavki_Out_PP30_Iznos As String, ByVal Mat_Stavki_Out_Klient_Emri As String, ByVal Mat_Stavki_Out_Klient_Adresa As String, ByVal Mat_Stavki_Out_Klient_Mesto As String, _
                              ByVal Potpisnik As String, ByVal Mesec As Integer, ByVal godina As Integer, ByVal KlientiID As Integer, _
                              ByVal komercialist As String, ByVal Out_FakturaOPIS As String, ByVal DevCena As Double, _
                              ByVal DevIznos As Double, ByVal DevKurs As Double, ByVal DevValuta As String, _
                              ByVal Out_Serija As String, ByVal Out_RokUpot As String, ByVal plan_Cena As Double, ByVal plan_Iznos As Double, ByVal Klient_ID As Integer, _
                              ByVal MultiOE As Integer, ByVal SubKupuvac As String, ByVal Mat_Stavki_Out_Nab_Cena_BezDDV As Double, ByVal Mat_Stavki_Out_Nab_Cena_SoDDV As Double)

        ' A customer return (663552) is entered with positive lines and kept with the opposite sign,
        ' the sign Update_Storno_Mbushe_DG turns back when it reopens the return.
        If Out_TipDok = "663552" Then
            ' Negated here: quantity, both unit prices, both discounts, both final prices, both
            ' amounts, the VAT amount and plan_Iznos. plan_Cena, DevCena, DevIznos, DevKurs,
            ' Usluga, DDVStapka, PaketKol and both Nab_Cena prices are stored exactly as passed.
            ' Example: quantity 2 at price 100 with amount 200 is stored as -2, -100 and -200. All
            ' parameters are ByVal, so the caller's variables keep their positive values.
            Out_Kolicina = -Out_Kolicina : Out_CenaBezDDV = -Out_CenaBezDDV : Out_CenaSoDDV = -Out_CenaSoDDV : Out_RabatPos = -Out_RabatPos : Out_RabatDen = -Out_RabatDen
            Out_ProCenaBezDDV = -Out_ProCenaBezDDV : Out_ProCenaSoDDV = -Out_ProCenaSoDDV : Out_IznosBezDDV = -Out_IznosBezDDV : Out_IznosSoDDV = -Out_IznosSoDDV : Out_PresDDV = -Out_PresDDV : plan_Iznos = -plan_Iznos
        End If

        Try
            Using thisConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim thisCommand As New MySqlCommand

            ' Columns and VALUES placeholders pair up by position, so a new column has to be added
            ' to both lists at the same place; the AddWithValue calls below pair with the
            ' placeholders by name, so their order is free.
            Dim sqlstring As String = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, " & _
            "Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO,  Mat_Stavki_Out_BrDok, " & _
            "Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv,  Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, " & _
            "Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen,  Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, " & _
            "Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, " & _
            "Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol,  " & _
            "Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, " & _
            "Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Klient_Emri, " & _
            "Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID , Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, " & _
            " Mat_Stavki_Out_Valuta, Mat_Stavki_Out_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Plan_Cena, Mat_Stavki_Out_Plan_Iznos, " & _
            "Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub, Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Nab_Cena_SoDDV  ) " & _
            " VALUES ( " & _
            " @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " & _
            " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv,  " & _
            "@Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen,  " & _
            "@Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga,  " & _
            "@Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Opis, @Mat_Stavki_Out_Art_Opis, @Mat_Stavki_Out_GUI, @Mat_Stavki_Out_Analitic, @Mat_Stavki_Out_PaketKol,  " & _
            "@Mat_Stavki_Out_Kir_Firma, @Mat_Stavki_Out_Kir_Adresa, @Mat_Stavki_Out_Kir_Mesto, @Mat_Stavki_Out_Firma_Ziro, @Mat_Stavki_Out_Firma_Deponent, @Mat_Stavki_Out_Firma_DeponentKir, " & _
            "@Mat_Stavki_Out_Klient_Kir, @Mat_Stavki_Out_Klient_Kir_Adresa, @Mat_Stavki_Out_Klient_Kir_Mesto, @Mat_Stavki_Out_PP30_CelDoznaka, @Mat_Stavki_Out_PP30_Iznos, @Mat_Stavki_Out_Klient_Emri, " & _
            "@Mat_Stavki_Out_Klient_Adresa, @Mat_Stavki_Out_Klient_Mesto, @Mat_Stavki_Out_Potpisnik, @Mat_Stavki_Out_Mesec, @Mat_Stavki_Out_Godina, @Mat_Stavki_Out_KlientID , @Mat_Stavki_Out_Komercialist, @Mat_Stavki_Out_Opis_Faktura,  " & _
            "@Mat_Stavki_Out_Valuta, @Mat_Stavki_Out_Kurs, @Mat_Stavki_Out_Dev_Cena, @Mat_Stavki_Out_Dev_Iznos, @Mat_Stavki_Out_Col_Serija, @Mat_Stavki_Out_Col_Rok, @Mat_Stavki_Out_Plan_Cena, @Mat_Stavki_Out_Plan_Iznos, " & _
            "@Mat_Stavki_Out_Kupuvac_ID, @Mat_Stavki_Out_MultiOE, @Mat_Stavki_Out_KlientSub, @Mat_Stavki_Out_Nab_Cena_BezDDV, @Mat_Stavki_Out_Nab_Cena_SoDDV  ) "
            ' The connection opens only after the SQL text is built and is closed by Close or, on
            ' an exception, by the Using block.
            thisConnection.Open()
            With thisCommand
                .CommandText = sqlstring
                .Connection = thisConnection
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Out_Datum)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' dataora is appended to the format pattern, not to the formatted result, so its
                ' characters are read as format specifiers against Out_DatumDO. This column is
                ' sent as text, while Out_Datum and Out_DateTimeRec go as DateTime values.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantity passes through NUmDec2 with 4, as do the prices, discounts, amounts,
                ' VAT amount, foreign-currency price and amount and both plan values below;
                ' Usluga, DDVStapka, PaketKol, DevKurs and both Nab_Cena prices are passed
                ' unchanged.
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
                ' PP30_Iznos comes in as a string and is stored as given, unlike the numeric
                ' amounts above.
                .Parameters.AddWithValue("@Mat_Stavki_Out_PP30_Iznos", Mat_Stavki_Out_PP30_Iznos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Emri", Mat_Stavki_Out_Klient_Emri)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Adresa", Mat_Stavki_Out_Klient_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Mesto", Mat_Stavki_Out_Klient_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Potpisnik", Potpisnik)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Mesec", Mesec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Godina", godina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientID", KlientiID)
                ' Only komercialist, the invoice text, the batch and the use-by value go through
                ' NotNull with a fallback; the other string parameters are sent exactly as the
                ' caller passes them.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(Of String)(komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Of String)(Out_FakturaOPIS, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Valuta", DevValuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kurs", DevKurs)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", NUmDec2(DevCena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", NUmDec2(DevIznos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Of String)(Out_Serija, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Of String)(Out_RokUpot, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Cena", NUmDec2(plan_Cena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Iznos", NUmDec2(plan_Iznos, 4))
                ' Klient_ID feeds Kupuvac_ID while KlientiID, bound earlier, feeds KlientID; these
                ' are two separate integer arguments, so a caller has to pass each one to its own
                ' column.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Klient_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", MultiOE)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Mat_Stavki_Out_Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Mat_Stavki_Out_Nab_Cena_SoDDV)

                ' One ExecuteNonQuery inserts exactly one row; nothing is checked about how many
                ' rows were affected.
                .ExecuteNonQuery()
            End With
            thisConnection.Close()
            End Using
        Catch ex As Exception '
            ' The error is shown and not rethrown, so a caller writing several lines moves on to
            ' the next one and cannot tell that this line was not stored.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
