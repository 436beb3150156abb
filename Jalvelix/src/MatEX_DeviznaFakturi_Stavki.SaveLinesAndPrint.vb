' Writes, deletes, reloads and prints the line items in mat_stavki_out for one document, which is
' identified by an FID and a document number. Insert_Incizo_Stavki stores one line per call on its
' own connection and rethrows any error. The two delete methods and the grid loader instead show
' errors in a message box and return normally. Update_Mbushe_DG clears DG and refills it from the
' stored rows, and it also sets the header fields. Btn_Snimi_Click and Btn_Print_Click both run
' Kontrollo and then Incizo_BTN_F9, which does the saving; Print then opens two modal print forms
' keyed by PrintFID and the document number.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors

Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Inserts one row into mat_stavki_Out from the arguments, opening and disposing its own
    ''' connection. No transaction is opened here, so when a caller loops over the lines, rows
    ''' inserted before a failing line stay in the table. The parity argument goes to the
    ''' Mat_Stavki_Out_Col_Rok column. Opis_Art goes to Art_Opis and opis_Faktura goes to
    ''' Opis_Faktura; the parameter names decide this, not the argument order.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki(ByVal Mat_Stavki_Out_ProdMesto As String, _
                                     ByVal Mat_Stavki_Out_Kupuvac As String, _
                                     ByVal Mat_Stavki_Out_TipDok As String, _
                                     ByVal Mat_Stavki_Out_Datum As Date, _
                                     ByVal Mat_Stavki_Out_BrDok As Integer, _
                                     ByVal Mat_Stavki_Out_BrFakt As String, _
                                     ByVal Mat_Stavki_Out_Rbr As Integer, _
                                     ByVal Mat_Stavki_Out_Sifra As String, _
                                     ByVal Mat_Stavki_Out_Naziv As String, _
                                     ByVal Mat_Stavki_Out_Dev_ArtEmri As String, _
                                     ByVal Mat_Stavki_Out_EdMera As String, _
                                     ByVal Mat_Stavki_Out_Kolicina As Double, _
                                     ByVal Mat_Stavki_Out_CenaBezDDV As Double, _
                                     ByVal Mat_Stavki_Out_RabatPos As Double, _
                                     ByVal Mat_Stavki_Out_RabatDen As Double, _
                                     ByVal Mat_Stavki_Out_ProCenaBezDDV As Double, _
                                     ByVal Mat_Stavki_Out_Dev_Cena As Double, _
                                     ByVal Mat_Stavki_Out_IznosBezDDV As Double, _
                                     ByVal Mat_Stavki_Out_Dev_Iznos As Double, _
                                     ByVal Mat_Stavki_Out_DDVStapka As Double, _
                                     ByVal Mat_Stavki_Out_Opis As String, _
                                     ByVal Mat_Stavki_Out_Dev_Valuta As String, _
                                     ByVal Mat_Stavki_Out_Dev_Kurs As Double, _
                                     ByVal Mat_Stavki_Out_Klient_Emri As String, _
                                     ByVal Mat_Stavki_Out_Klient_Adresa As String, _
                                     ByVal Mat_Stavki_Out_Klient_Mesto As String, _
                                     ByVal Mat_Stavki_Out_FID As String, _
                                     ByVal Mat_Stavki_Out_User As Integer, _
                                     ByVal Mat_Stavki_Out_DateTimeRec As System.DateTime, _
                                     ByVal Mat_Stavki_Out_BrKasa As Integer, _
                                     ByVal Mat_Stavki_Out_Save As Integer, _
                                     ByVal Mat_Stavki_Out_Usluga As Integer, _
                                     ByVal Mat_Stavki_Out_Storno As Integer, _
                                     ByVal Mat_Stavki_Out_Nacin As Integer, _
                                     ByVal dataora As String, _
                                     ByVal mat_Neto As Double, _
                                     ByVal mat_Bruto As Double, _
                                     ByVal Mat_Paleti As Double, _
                                     ByVal brtablica As String, _
                                     ByVal Opis_Art As String, _
                                     ByVal opis_Faktura As String, _
                                     ByVal parity As String, _
                                     ByVal dev_transporter As String, _
                                     ByVal dev_Vkup_Kol As Double, _
                                     ByVal Mat_Stavki_Out_Nab_Cena_BezDDV As Double, _
                                     ByVal Nab_CEna_So_DDV As Double)

        ' A new connection for every call, created before the Try so that the Finally block can
        ' always dispose it.
        Dim MySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try

            Dim MySqlCommand As New MySqlCommand
            ' The column list and the VALUES list pair up by position, and every @name here needs
            ' a matching AddWithValue below. Adding a column means adding it in three places: the
            ' column list, the VALUES list and the parameters.
            Dim Sqlquery As String = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, " & _
                                                                            "Mat_Stavki_Out_Kupuvac, " & _
                                                                            "Mat_Stavki_Out_TipDok, " & _
                                                                            "Mat_Stavki_Out_Datum, " & _
                                                                            "Mat_Stavki_Out_BrDok, " & _
                                                                            "Mat_Stavki_Out_BrFakt, " & _
                                                                            "Mat_Stavki_Out_Rbr, " & _
                                                                            "Mat_Stavki_Out_Sifra, " & _
                                                                            "Mat_Stavki_Out_Naziv, " & _
                                                                            "Mat_Stavki_Out_Dev_ArtEmri, " & _
                                                                            "Mat_Stavki_Out_EdMera, " & _
                                                                            "Mat_Stavki_Out_Kolicina, " & _
                                                                            "Mat_Stavki_Out_CenaBezDDV, " & _
                                                                            "Mat_Stavki_Out_RabatPos, " & _
                                                                            "Mat_Stavki_Out_RabatDen, " & _
                                                                            "Mat_Stavki_Out_ProCenaBezDDV, " & _
                                                                            "Mat_Stavki_Out_Dev_Cena, " & _
                                                                            "Mat_Stavki_Out_IznosBezDDV,  " & _
                                                                            "Mat_Stavki_Out_Dev_Iznos, " & _
                                                                            "Mat_Stavki_Out_DDVStapka, " & _
                                                                            "Mat_Stavki_Out_Opis, " & _
                                                                            "Mat_Stavki_Out_Dev_Valuta, " & _
                                                                            "Mat_Stavki_Out_Dev_Kurs, " & _
                                                                            "Mat_Stavki_Out_Klient_Emri, " & _
                                                                            "Mat_Stavki_Out_Klient_Adresa, " & _
                                                                            "Mat_Stavki_Out_Klient_Mesto, " & _
                                                                            "Mat_Stavki_Out_FID, " & _
                                                                            "Mat_Stavki_Out_User, " & _
                                                                            "Mat_Stavki_Out_DateTimeRec,  " & _
                                                                            "Mat_Stavki_Out_BrKasa, " & _
                                                                            "Mat_Stavki_Out_Save, " & _
                                                                            "Mat_Stavki_Out_Usluga, " & _
                                                                            "Mat_Stavki_Out_Storno, " & _
                                                                            "Mat_Stavki_Out_Nacin, " & _
                                                                            "Mat_Stavki_Out_Dev_NetoKgr, " & _
                                                                            "Mat_Stavki_Out_Dev_BrutoKgr, " & _
                                                                            "Mat_Stavki_Out_Dev_NrPelet, " & _
                                                                            "Mat_Stavki_Out_Dev_Brtablica, " & _
                                                                            "Mat_Stavki_Out_Opis_Faktura, " & _
                                                                            "Mat_Stavki_Out_Art_Opis, " & _
                                                                            "Mat_Stavki_Out_Col_Rok, " & _
                                                                            "Mat_Stavki_Out_Transporter, " & _
                                                                            "Mat_Stavki_Out_Dev_Vkup_Kol, " & _
                                                                            "Mat_Stavki_Out_Nab_Cena_BezDDV, " & _
                                                                            "Mat_Stavki_Out_Nab_Cena_SoDDV, " & _
                                                                            "Mat_Stavki_Out_Valuta, " & _
                                                                            "Mat_Stavki_Out_Kurs  " & _
                                                                            ")  " & _
                                         "VALUES (  @Mat_Stavki_Out_ProdMesto, " & _
                                                   "@Mat_Stavki_Out_Kupuvac, " & _
                                                   "@Mat_Stavki_Out_TipDok, " & _
                                                   "@Mat_Stavki_Out_Datum, " & _
                                                   "@Mat_Stavki_Out_BrDok, " & _
                                                   "@Mat_Stavki_Out_BrFakt, " & _
                                                   "@Mat_Stavki_Out_Rbr, " & _
                                                   "@Mat_Stavki_Out_Sifra, " & _
                                                   "@Mat_Stavki_Out_Naziv, " & _
                                                   "@Mat_Stavki_Out_Dev_ArtEmri, " & _
                                                   "@Mat_Stavki_Out_EdMera, " & _
                                                   "@Mat_Stavki_Out_Kolicina, " & _
                                                   "@Mat_Stavki_Out_CenaBezDDV, " & _
                                                   "@Mat_Stavki_Out_RabatPos, " & _
                                                   "@Mat_Stavki_Out_RabatDen, " & _
                                                   "@Mat_Stavki_Out_ProCenaBezDDV, " & _
                                                   "@Mat_Stavki_Out_Dev_Cena, " & _
                                                   "@Mat_Stavki_Out_IznosBezDDV,  " & _
                                                   "@Mat_Stavki_Out_Dev_Iznos, " & _
                                                   "@Mat_Stavki_Out_DDVStapka, " & _
                                                   "@Mat_Stavki_Out_Opis, " & _
                                                   "@Mat_Stavki_Out_Dev_Valuta, " & _
                                                   "@Mat_Stavki_Out_Dev_Kurs, " & _
                                                   "@Mat_Stavki_Out_Klient_Emri, " & _
                                                   "@Mat_Stavki_Out_Klient_Adresa, " & _
                                                   "@Mat_Stavki_Out_Klient_Mesto, " & _
                                                   "@Mat_Stavki_Out_FID, " & _
                                                   "@Mat_Stavki_Out_User, " & _
                                                   "@Mat_Stavki_Out_DateTimeRec,  " & _
                                                   "@Mat_Stavki_Out_BrKasa, " & _
                                                   "@Mat_Stavki_Out_Save, " & _
                                                   "@Mat_Stavki_Out_Usluga, " & _
                                                   "@Mat_Stavki_Out_Storno, " & _
                                                   "@Mat_Stavki_Out_Nacin, " & _
                                                   "@Mat_Stavki_Out_Dev_NetoKgr, " & _
                                                   "@Mat_Stavki_Out_Dev_BrutoKgr, " & _
                                                   "@Mat_Stavki_Out_Dev_NrPelet, " & _
                                                   "@Mat_Stavki_Out_Dev_Brtablica, " & _
                                                   "@Mat_Stavki_Out_Opis_Faktura, " & _
                                                   "@Mat_Stavki_Out_Art_Opis, " & _
                                                   "@Mat_Stavki_Out_Col_Rok, " & _
                                                   "@Mat_Stavki_Out_Transporter, " & _
                                                   "@Mat_Stavki_Out_Dev_Vkup_Kol, " & _
                                                   "@Mat_Stavki_Out_Nab_Cena_BezDDV, " & _
                                                   "@Mat_Stavki_Out_Nab_Cena_SoDDV, " & _
                                                   "@Mat_Stavki_Out_Valuta, " & _
                                                   "@Mat_Stavki_Out_Kurs  " & _
                                    ") "

            ' The connection is opened before the parameters are attached, so a connection failure
            ' goes to the Catch and is rethrown before any parameter is built.
            MySqlConnection.Open()
            With MySqlCommand
                .CommandText = Sqlquery
                .Connection = MySqlConnection

                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Mat_Stavki_Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Mat_Stavki_Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Mat_Stavki_Out_TipDok)
                ' The date part comes only from Mat_Stavki_Out_Datum, formatted as year-month-day
                ' followed by one space, and any time it holds is dropped. The time part is the
                ' dataora text appended as is. If dataora is empty, the stored text ends with that
                ' trailing space.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Mat_Stavki_Out_Datum, "yyyy-MM-dd ") & dataora)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Mat_Stavki_Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Mat_Stavki_Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Mat_Stavki_Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Mat_Stavki_Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Mat_Stavki_Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_ArtEmri", Mat_Stavki_Out_Dev_ArtEmri)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Mat_Stavki_Out_EdMera)
                ' Quantity, prices, discounts and amounts all pass through
                ' Funkcionet_Perbashketa.NUmDec2 with 4 before storage. DDVStapka, Dev_Kurs and
                ' the pallet count below are stored exactly as passed.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_Dev_Cena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_Dev_Iznos, 4))
                ' The tax rate is not passed through NUmDec2, unlike the money and quantity values
                ' around it.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Mat_Stavki_Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Mat_Stavki_Out_Opis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Valuta", Mat_Stavki_Out_Dev_Valuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Kurs", Mat_Stavki_Out_Dev_Kurs)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Emri", Mat_Stavki_Out_Klient_Emri)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Adresa", Mat_Stavki_Out_Klient_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Mesto", Mat_Stavki_Out_Klient_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Mat_Stavki_Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Mat_Stavki_Out_User)
                ' DateTimeRec is passed as a DateTime object, while Datum above is passed as a
                ' formatted string.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Mat_Stavki_Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrKasa", Mat_Stavki_Out_BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Save", Mat_Stavki_Out_Save)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Mat_Stavki_Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Storno", Mat_Stavki_Out_Storno)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nacin", Mat_Stavki_Out_Nacin)

                ' Net and gross weight get the same NUmDec2 treatment as the amounts; Mat_Paleti
                ' on the next line does not.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_NetoKgr", Funkcionet_Perbashketa.NUmDec2(mat_Neto, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_BrutoKgr", Funkcionet_Perbashketa.NUmDec2(mat_Bruto, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_NrPelet", Mat_Paleti)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Brtablica", brtablica)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", opis_Faktura)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", Opis_Art)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", parity)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Transporter", dev_transporter)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Vkup_Kol", Funkcionet_Perbashketa.NUmDec2(dev_Vkup_Kol, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Funkcionet_Perbashketa.NUmDec2(Mat_Stavki_Out_Nab_Cena_BezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Funkcionet_Perbashketa.NUmDec2(Nab_CEna_So_DDV, 4))
                ' Parameters bind by name, so Kurs being added before Valuta here does not have to
                ' follow the column order of the INSERT.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kurs", Mat_Stavki_Out_Dev_Kurs) ' pravime valuta i kurs ista
                ' The Valuta column also receives Mat_Stavki_Out_Dev_Kurs. The
                ' Mat_Stavki_Out_Dev_Valuta argument is used only for the Dev_Valuta column.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Valuta", Mat_Stavki_Out_Dev_Kurs)

                ' The affected row count is not checked; a failed insert surfaces only as an
                ' exception.
                .ExecuteNonQuery()
            End With
            ' Closed explicitly on success. The Finally block disposes the connection on every
            ' path, including when the exception is rethrown.
            MySqlConnection.Close()
        Catch myerror As Exception
            ' The exception is passed on to Incizo_BTN_F9, whose per-line Catch shows it and stops
            ' the save at this line.
            Throw
        Finally
            ' Runs after the rethrow as well, so no connection stays open when a line fails.
            MySqlConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sent to the second print form as Par_MeSec text through CStr. Because the field is a Byte,
    ''' that text is always a whole number from 0 to 255.
    ''' </summary>
    Private _Art_Kan_Norm As Byte

    ''' <summary>
    ''' Save button: validate, save through Incizo_BTN_F9, then close the form. The form closes once
    ''' Incizo_BTN_F9 returns, without checking whether every line was stored.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Snimi.Click

        ' A False result shows the Cyrillic warning and leaves the form open without saving
        ' anything.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        Call Incizo_BTN_F9()
        Me.Close()


    End Sub
    ''' <summary>
    ''' Sets the result to True and performs no checks. Both buttons stop only when this returns
    ''' False, so any validation added here blocks both save and print.
    ''' </summary>
    Public Function Kontrollo() As Boolean

        Kontrollo = True

    End Function
    ''' <summary>
    ''' Deletes the stored lines that match the given FID. The document number is not an argument:
    ''' it is read from the form's Par_BrDok, so a caller must set Par_BrDok first. If Par_BrDok is
    ''' wrong, lines of another document with the same FID can be removed, or none at all.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)

        ' The FID is bound as a parameter, while Par_BrDok is joined into the statement text as it
        ' stands.
        Dim SQLDelete As String = " DELETE FROM mat_stavki_out " & _
                        "WHERE Mat_Stavki_Out_FID=@MatFinDok_ID " & _
                        "AND Mat_Stavki_Out_BrDok= " & Par_BrDok & " ;"

        Dim MySqlcom As New MySqlCommand
        Dim MySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try

            MySqlConnection.Open()

            With MySqlcom
                .CommandText = SQLDelete
                .Connection = MySqlConnection
                .Parameters.AddWithValue("@MatFinDok_ID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            MySqlConnection.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            MySqlConnection.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the mat_promet rows that match both the FID and the Prom_DP value; rows that match
    ''' only one of the two are kept.
    ''' </summary>
    Public Sub Delete_Promet_Old(ByVal Promet_FID As String, ByVal Prom_DP As String)
        Dim SQLDelete As String = " DELETE FROM mat_promet " & _
                        "WHERE MatProm_FID=@Promet_FID " & _
                        "and  MatProm_DP = @Prom_DP"
        Dim MySqlcom As New MySqlCommand
        Dim MySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try

            MySqlConnection.Open()

            With MySqlcom
                .CommandText = SQLDelete
                .Connection = MySqlConnection
                .Parameters.AddWithValue("@Promet_FID", Promet_FID)
                .Parameters.AddWithValue("@Prom_DP", Prom_DP)
                .ExecuteNonQuery()
            End With
            MySqlConnection.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            MySqlConnection.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' Rebuilds DG from the stored lines of one document and fills the header controls from those
    ''' same rows. The grid is cleared first, so an empty result or an error leaves DG empty or only
    ''' partly filled. brdok is an Integer joined into the SQL text; OldFID is bound as a parameter.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal OldFID As String, ByVal brdok As Integer)

        DG.Rows.Clear()

        ' Positions in this select list are what the Item(n) indexes below rely on. Index 27 is
        ' Dev_Vkup_Kol, 28 is the article's Art_TipCena from the first subquery, 29 is
        ' Mat_Stavki_Out_Nab_Cena_BezDDV, and 30 is Tatim_Perqin from the second subquery. Each
        ' subquery has to match at most one article row, otherwise MySQL rejects the whole select.
        ' It yields NULL when no article matches.
        Dim SQLSelect As String = " SELECT Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " & _
                          "Mat_Stavki_Out_Dev_ArtEmri,  Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_RabatPos,  " & _
                          "Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV,  Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_Dev_Iznos, " & _
                          "Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_NetoKgr, " & _
                          "Mat_Stavki_Out_Dev_BrutoKgr, Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, " & _
                          "Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Transporter, Mat_Stavki_Out_Dev_Vkup_Kol, " & _
                          "(SELECT art.Art_TipCena from art where Art_NrIntern = Mat_Stavki_Out_Sifra) , " & _
                          "Mat_Stavki_Out_Nab_Cena_BezDDV , " & _
                          "(Select llojtatimesh.Tatim_Perqin FROM art, llojtatimesh WHERE art.Art_NrIntern = Mat_Stavki_Out_Sifra AND Art_Tatim_ID = llojtatimesh.Tatim_ID) " & _
                          "FROM mat_stavki_out " & _
                          " WHERE mat_stavki_out.Mat_Stavki_Out_FID = @OldFID " & _
                          "AND mat_stavki_out.Mat_Stavki_Out_BrDok = " & brdok & _
                          " ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "

        Dim MySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try

            Dim dtbl As New DataTable
            MySqlConnection.Open()
            dtbl.Clear()
            Dim MySqlCommand As New MySqlCommand
            Dim adp As New MySqlDataAdapter(SQLSelect, MySqlConnection)
            adp.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)

            ' Fill brings all rows into memory; the connection is closed right after, before the
            ' grid loop makes its per-row stock calls.
            adp.Fill(dtbl)
            MySqlConnection.Close()
            If dtbl.Rows.Count > 0 Then

                For i As Integer = 0 To dtbl.Rows.Count - 1

                    ' Rows are inserted at ascending indexes into a just-cleared grid, so the grid
                    ' order equals the Rbr order from the ORDER BY.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dtbl.Rows(i).Item(2)    'Bred 
                    DG.Item(1, i).Value = dtbl.Rows(i).Item(3)    'sifra 
                    DG.Item(2, i).Value = dtbl.Rows(i).Item(4)    'Naziv
                    DG.Item(3, i).Value = dtbl.Rows(i).Item(6)    'Me 
                    DG.Item(4, i).Value = dtbl.Rows(i).Item(7)    'Kol
                    DG.Item(5, i).Value = dtbl.Rows(i).Item(8)    'CenaBezDdv
                    DG.Item(6, i).Value = dtbl.Rows(i).Item(9)    'RabatPos
                    DG.Item(7, i).Value = dtbl.Rows(i).Item(10)   'rabatDen
                    DG.Item(8, i).Value = dtbl.Rows(i).Item(11)   ' cena so rabat 
                    DG.Item(9, i).Value = dtbl.Rows(i).Item(12)   ' Farz
                    DG.Item(10, i).Value = dtbl.Rows(i).Item(13)   '  iznos 
                    DG.Item(11, i).Value = dtbl.Rows(i).Item(14)   '  iznos so farz
                    DG.Item(12, i).Value = dtbl.Rows(i).Item(15)   'DDV stapka 
                    ' The description cell is always set to empty text, even though
                    ' Mat_Stavki_Out_Opis (index 16) is selected.
                    DG.Item(13, i).Value = ""   'Opis
                    ' Column 14 gets the same price as column 5 (index 8, CenaBezDDV).
                    DG.Item(14, i).Value = dtbl.Rows(i).Item(8)    'Cena vistinska 
                    ' Calls Mat_Zaliha_Momentalno_Sifra once per line with the account text, the
                    ' article code and the cmb_DataOD value. A document with 20 lines therefore
                    ' makes 20 such calls while the grid is filling.
                    DG.Item(15, i).Value = Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, dtbl.Rows(i).Item(3), cmb_DataOD.Value) ' Zaliha momentalno 
                    ' Column 16 holds the article name from index 4 after Char_Convert_Kir_To_Lat.
                    DG.Item(16, i).Value = Char_Convert_Kir_To_Lat(dtbl.Rows(i).Item(4))

                    ' These header controls are written on every iteration, so after the loop they
                    ' hold the values of the last line by Rbr. For example, with three lines they
                    ' show the weights, pallets and texts stored on the third.
                    txt_Neto.Value = dtbl.Rows(i).Item(19) 'Mat_Stavki_Out_Dev_NetoKgr
                    txt_bruto.Value = dtbl.Rows(i).Item(20)
                    txt_brPaleti.Value = dtbl.Rows(i).Item(21)
                    ' A DBNull column becomes an empty string through ToString.
                    txt_Tablica.Text = dtbl.Rows(i).Item(22).ToString()
                    ' Column 17 gets Mat_Stavki_Out_Art_Opis (index 23).
                    DG.Item(17, i).Value = dtbl.Rows(i).Item(23)
                    txt_Opis_Faktura.Text = dtbl.Rows(i).Item(24).ToString()
                    txt_parity.Text = dtbl.Rows(i).Item(25).ToString()
                    txt_transporter.Text = dtbl.Rows(i).Item(26).ToString()

                    ' Like the header controls, _VkupnoKolicina ends up with the last line's
                    ' Dev_Vkup_Kol.
                    _VkupnoKolicina = dtbl.Rows(i).Item(27) ' Dev_Vkup_kol 
                    ' Index 29 is Mat_Stavki_Out_Nab_Cena_BezDDV in the select list.
                    DG.Item(18, i).Value = dtbl.Rows(i).Item(29) ' Cena so DDV
                    ' Index 28 is the Art_TipCena subquery result for the line's article.
                    DG.Item(19, i).Value = dtbl.Rows(i).Item(28) ' Cena bez DDV 
                    ' Index 30 is the tax percentage found through the article's Art_Tatim_ID.
                    DG.Item(20, i).Value = dtbl.Rows(i).Item(30) ' Stapka tatim 

                Next
            End If
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            MySqlConnection.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Print button: validate and save exactly as Save does, then open two print forms in turn. The
    ''' user id and level are read from My.Settings before any dialog opens and written back after
    ''' the first print form closes. Whatever the dialogs changed in those two settings is therefore
    ''' replaced with the earlier values.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click

        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        Call Incizo_BTN_F9()

        Dim PrintForm As MatEX_Prodazba_Print
        Dim PrintForm2 As MatEX_Prodazba_Print
        ' CInt throws if App_user_id holds text that is not a number; that happens after the lines
        ' were already saved.
        Dim UserId As Integer = CInt(My.Settings.App_user_id)
        Dim Nivo As Integer = My.Settings.Prg_Nivo

        ' Only in KNIG mode is the extra modal dialog shown before printing, and it must be closed
        ' before the first print form opens.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            Dim OdgovLice As New Mat_Izlezni_Fakturi_Odgov_Lice
            OdgovLice.ShowDialog()
        End If

        ' First print run uses the "DeviznaFaktura" layout with PrintFID and the document number
        ' from txt_Br_Dok. CInt needs txt_Br_Dok to hold a numeric value.
        PrintForm = New MatEX_Prodazba_Print
        PrintForm.Par_FID = PrintFID
        PrintForm.Par_BrDOk = CInt(txt_Br_Dok.Value)
        PrintForm.Par_llojPrint = "DeviznaFaktura"
        PrintForm.ShowDialog()

        ' Nivo was read from Prg_Nivo, so CByte receives a value that already fitted that setting.
        My.Settings.Prg_Nivo = CByte(Nivo)
        My.Settings.App_user_id = CStr(UserId)
        ' Closing is requested here, but the handler still runs to the end, so the second print
        ' form opens afterwards as its own modal dialog.
        Me.Close()

        ' Second print run uses the "Presmetka-Faktura" layout with document type "DFK", the same
        ' FID, and the document number copied from the first form. It also passes Par_Clen32 0, an
        ' empty email and _Art_Kan_Norm as Par_Mesec.
        PrintForm2 = New MatEX_Prodazba_Print
        PrintForm2.Par_BrDOk = PrintForm.Par_BrDOk
        PrintForm2.Par_Clen32 = 0
        PrintForm2.Par_LlojDokumenti = "DFK"
        PrintForm2.Par_FID = PrintFID
        PrintForm2.Par_llojPrint = "Presmetka-Faktura"
        PrintForm2.par_Email = ""
        PrintForm2.Par_Mesec = CStr(_Art_Kan_Norm)
        PrintForm2.ShowDialog()

    End Sub
End Class
