' Posts sales-document data for the invoice items form. It writes one delivery-note line per call
' into mat_stavki_isprat_out. It also turns the grid's item rows into cash-register lines of
' document type 663102, adds a matching pair of ledger postings, and records price levelling where
' a row's stored price differs from its selling price. Krijo_BrojDok supplies the next document
' number, which Incizo_Kasa reuses for every line and both postings. The grid DG is shared state:
' column 1 holds the article code (empty marks an unused row), column 4 the quantity, column 12 an
' amount that includes the VAT percent in column 15, and the account text boxes and date picker
' give the header values. Option Compare Text makes string comparisons such as the form-type check
' ignore case.
Option Compare Text

Imports System.Data
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Deklaracii"
#End Region

#Region "INSERTI"
    Public Sub Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String,
ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_BrDok As Integer,
ByVal Out_IspBr As String, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String,
ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double,
ByVal Out_RabatDen As Double, ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double,
ByVal Out_ProdIznosBezDDV As Double, ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double,
ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer,
ByVal Out_DateTimeRec As Date, ByVal Out_Fakt As Integer, ByVal GUI As String, ByVal PaketKol As Double,
ByVal komercialist As String, ByVal DatumDo As Date, ByVal Clen32 As Byte, ByVal RokDena As Integer,
ByVal Fak_Kupuvac As String, ByVal Fak_Kupuvac_Adresa As String, ByVal Fak_Kupuvac_Mesto As String,
ByVal DevCena As Double, ByVal DevIznos As Double, ByVal DevKurs As Double, ByVal DevValuta As String, ByVal Out_Serija As String, ByVal Out_Rokupot As String, ByVal Plan_Cena As Double, ByVal Plan_Iznos As Double,
ByVal Klient_ID As Integer, ByVal MultiOE As Integer, ByVal SubKupuvac As String)

        ' connection stays Nothing if the constructor throws, which is why the Finally block tests
        ' it before closing.
        Dim connection As MySqlConnection
        Dim command As MySqlCommand
        Dim comm As String

        Try
            connection = New MySqlConnection(My.Settings.DBConnStr)
            command = New MySqlCommand()
            comm = "INSERT INTO mat_stavki_isprat_out " & _
                "( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr," &
                "Mat_Isprat_Out_Rbr, " &
                " Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, " &
                " Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " &
                " Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, " &
                " Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Plan_Cena, Mat_Isprat_Out_Plan_Iznos, Mat_Isprat_Out_Kupuvac_ID, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_KlientSub " &
 " )  VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr, " &
 " @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen, " &
 " @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka, " &
 " @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_GUI, @Mat_Isprat_Out_PaketKol , @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_DatumDO, @Mat_Isprat_Out_Clen32, @Mat_Isprat_Out_RokDena, @Mat_Isprat_Out_Kupuvac_Ime, @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, " &
 " @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Col_Serija, @Mat_Isprat_Out_Col_Rok, @Mat_Isprat_Out_Plan_Cena, @Mat_Isprat_Out_Plan_Iznos, @Mat_Isprat_Out_Kupuvac_ID, @Mat_Isprat_Out_MultiOE, @Mat_Isprat_Out_KlientSub  ) "

            connection.Open()
            With command
                .CommandText = comm
                .Connection = connection
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' The document date is sent as a yyyy-MM-dd string, which drops the time part,
                ' while DateTimeRec and DatumDo are passed as full Date values.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                ' Quantity, prices, discounts, amounts and the planned price and amount all go
                ' through NUmDec2 with 4. The VAT rate, package quantity and foreign-currency
                ' fields are stored as passed.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", NUmDec2(Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaSoDDV", (NUmDec2(Out_CenaSoDDV, 4)))
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatPos", NUmDec2(Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatDen", NUmDec2(Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaBezDDV", NUmDec2(Out_ProdCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaSoDDV", NUmDec2(Out_ProdCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosBezDDV", NUmDec2(Out_ProdIznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosSoDDV", NUmDec2(Out_ProdIznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_PresmDDV", NUmDec2(Out_PresmDDV, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", Out_Fakt)
                .Parameters.AddWithValue("@Mat_Isprat_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Isprat_Out_PaketKol", PaketKol)
                ' NotNull turns a null salesperson, serial or expiry into an empty string, so
                ' those text columns get no NULL.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_DatumDO", DatumDo)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Clen32", Clen32)
                .Parameters.AddWithValue("@Mat_Isprat_Out_RokDena", RokDena)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", Fak_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", Fak_Kupuvac_Adresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", Fak_Kupuvac_Mesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Cena", DevCena)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Iznos", DevIznos)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kurs", DevKurs)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Valuta", DevValuta)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Serija", NotNull(Out_Serija, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Col_Rok", NotNull(Out_Rokupot, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Plan_Cena", NUmDec2(Plan_Cena, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Plan_Iznos", NUmDec2(Plan_Iznos, 4))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_ID", Klient_ID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_MultiOE", MultiOE)
                .Parameters.AddWithValue("@Mat_Isprat_Out_KlientSub", SubKupuvac)
                .ExecuteNonQuery()
            End With
            connection.Close()

        Catch ex As Exception
            ' A failure is only shown to the user and is not rethrown, so the caller carries on as
            ' if the row had been written.
            MsgBox(ex.ToString)
        Finally
            ' This second Close covers the path where ExecuteNonQuery threw before the Close
            ' inside the Try was reached.
            If connection IsNot Nothing Then connection.Close()
        End Try

    End Sub

#End Region

#Region "Incizi"
    ''' <summary>
    ''' Writes every grid row that has an article code as a cash-register line of type 663102, all
    ''' under one new document number dated now, then posts the invoice total twice.
    ''' </summary>
    Public Sub Incizo_Kasa()
        Dim BrDok As Integer
        Dim DatumDok As Date

        DatumDok = Now
        ' The number is taken once so that all lines and both postings share it. Krijo_BrojDok
        ' rethrows on failure, which stops this method before anything is written.
        BrDok = Krijo_BrojDok("663102", 0)


        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                ' Rows whose article code in column 1 is null or empty are skipped.
                If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                Else
                    ' The four prices come from the gross amount (column 12), the quantity (column
                    ' 4) and the VAT percent (column 15). With 118, 2 and 18 they are 118/2/1.18 =
                    ' 50 net unit price, 118/2 = 59 gross unit price, 118/1.18 = 100 net amount
                    ' and 118 gross amount.
                    incizo_Kasa_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, "663102", My.Settings.Firma_Arka, My.Settings.App_user_id, BrDok, DatumDok, DG.Item(0, i).Value, _
                    DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(12, i).Value / DG.Item(4, i).Value / _
                    ((DG.Item(15, i).Value) / 100 + 1), DG.Item(12, i).Value / DG.Item(4, i).Value, DG.Item(12, i).Value / (DG.Item(15, i).Value / 100 + 1), DG.Item(12, i).Value, DG.Item(14, i).Value, DG.Item(15, i).Value, 0, Date.Now, 0, DG.Item(21, i).Value, 0, DG.Item(7, i).Value, DG.Item(8, i).Value, PrintFID, Fak_Kupuvac_ID)
                End If
            Next
            ' These are two mirrored postings of the rounded total VV_Vkupno. The G/P one puts it
            ' in the first amount argument and the Z/D one in the second, so together they
            ' balance. Both run whenever the grid has any row, even if every row was skipped
            ' above.
            Promet_Incizo("663102", txt_PR1_konto.Text, txt_Kup_Konto.Text, "G", CDate(cmb_DataOD.Value), BrDok, "Благајна Ф. / Arka F. " & txt_Faktura_BR.Text, "P", 0, rumb(CDbl(VV_Vkupno.Value)), newFID, CInt(My.Settings.App_user_id), Now, 0, "", Fak_Kupuvac_ID)
            Promet_Incizo("663102", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), BrDok, "Благајна Ф. / Arka F. " & txt_Faktura_BR.Text, "D", rumb(CDbl(VV_Vkupno.Value)), 0, newFID, CInt(My.Settings.App_user_id), Now, 0, "", Fak_Kupuvac_ID)

        End If
    End Sub

#End Region

#Region "FUNKCII"

    ''' <summary>
    ''' Returns the next document number for a document type and save flag, computed as one more
    ''' than the highest number already stored in mat_stavki_out_kasa.
    ''' </summary>
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer) As Integer
        Dim comm As String
        ' The leading 0 AS OE column puts the maximum at column index 1, which is the index read
        ' below.
        comm = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = @tipsave ;"

        Dim dt As New DataSet()
        Try
            Using connection As New MySqlConnection(My.Settings.DBConnStr)
            connection.Open()
            Dim myCommand As New MySqlCommand()
            dt.Clear()
            Dim da As New MySqlDataAdapter(comm, connection)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            da.SelectCommand.Parameters.AddWithValue("@tipsave", tipsave)
            da.Fill(dt, "TABELA")
            connection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Unlike the insert method, this one rethrows after showing the message, so a caller
            ' never gets a number from a failed query.
            Throw
        End Try

        ' An aggregate without GROUP BY returns one row even when nothing matches, so this branch
        ' is the one reached. With no matching rows MAX is NULL and the result is 1; if the
        ' highest number is 41, the result is 42.
        If dt.Tables(0).Rows.Count > 0 Then
            If IsDBNull(dt.Tables(0).Rows(0).Item(1)) Then
                Return 1
            Else
                Return CInt(dt.Tables(0).Rows(0).Item(1)) + 1
            End If

        Else
            Return (CInt(dt.Tables(0).Rows(0).Item(1)) + 1)
        End If


    End Function

    ''' <summary>
    ''' Opens the price dialog for the current grid row. It passes the article code and name from
    ''' columns 1 and 2 plus the customer and sales-point accounts, and does nothing unless column 4
    ''' of that row is numeric. The dialog is modal and is disposed once it closes.
    ''' </summary>
    Public Sub _F12()
        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then
            Dim par As New MatEX_Prodazba_Prod_Cena
            par.Par_ShifArt = DG.Item(1, DG.CurrentRow.Index).Value
            par.Par_ArtEmri = DG.Item(2, DG.CurrentRow.Index).Value
            par.Par_KomintentEmri = txt_Kup_Emri.Text
            par.Par_Klient = txt_Kup_Konto.Text
            par.Par_ProdMesto = txt_PR1_konto.Text
            par.ShowDialog()
            par.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs the same action as _F12 from the button.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        _F12()
    End Sub

    ''' <summary>
    ''' Records price levelling for sales-point accounts starting with 663. It compares each row's
    ''' stored price with the price it is sold at, writes one levelling line per difference and
    ''' finishes with one summary entry.
    ''' </summary>
    Public Sub Krijo_Nivelacija()
        Dim Smetka As String
        Smetka = txt_PR1_konto.Text
        ' Only accounts longer than four characters are checked, so 66310 qualifies while 6631 is
        ' skipped.
        If Smetka.Length > 4 Then
            Smetka = Smetka.Substring(0, 3)

            If Smetka = "663" Then
                Dim ST_Cena_Pos, ST_Cena_Neg, ST_Kol As Double
                Dim SQL_Br_Stavki As Integer
                Dim Vkupno_Nivel As Double
                Dim nesto As String
                Vkupno_Nivel = 0
                Dim zapisan_nesto As Byte = 0
                Dim StCena As Double
                nesto = ""
                Dim Nivel_Vkupno As Double
                ' One levelling number from Nivel_Broj is shared by every line and appears in the
                ' summary text.
                SQL_Br_Stavki = Nivel_Broj(CDate(cmb_DataOD.Value), txt_PR1_konto.Text)
                For i = 0 To DG.Rows.Count - 1
                    If DG.Item(1, i).Value = Nothing Then
                    Else
                        ' Column 14 is compared with the form's Enabled property. Matching rows
                        ' get a 663141 ledger entry instead of levelling, or are skipped entirely
                        ' when the form type is Mesecno.
                        If DG.Item(14, i).Value = Enabled Then
                            If Par_llojForme = "Mesecno" Then
                                GoTo dal
                            End If
                            PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, CDate(cmb_DataOD.Value), "663141", ETU_Br_na_Etu(txt_PR1_konto.Text, 1), "Usluga: " & txt_Faktura_BR.Text, CDate(cmb_DataOD.Value), 0, 0, 0, DG.Item(2, i).Value, DG.Item(11, i).Value, DG.Item(13, i).Value, DG.Item(12, i).Value, newFID, 1)
                        Else
                            ' An error in a row is ignored by the empty Catch, so that row gets no
                            ' levelling line and the loop moves to the next one.
                            Try
                                ' The stored price from column 25 and the actual unit price
                                ' (column 12 / column 4) are both taken to two decimals before
                                ' comparing, so differences below the second decimal count as
                                ' equal.
                                StCena = NUmDec2(DG.Item(25, i).Value, 2)
                                Nivel_Vkupno = NUmDec2(NUmDec2(DG.Item(12, i).Value, 2) / NUmDec2(DG.Item(4, i).Value, 2), 2)
                                ST_Kol = DG.Item(4, i).Value
                                If StCena = Nivel_Vkupno Then

                                Else
                                    ' Albanian gets its own description; mk, tr and every other
                                    ' language use the same Macedonian text.
                                    If _gjuha() = "mk" Then
                                        nesto = "Промена на цена во Ф-ра "
                                    ElseIf _gjuha() = "sq" Then
                                        nesto = "Ndrimi i çmimit në Fatur "
                                    ElseIf _gjuha() = "tr" Then
                                        nesto = "Промена на цена во Ф-ра "
                                    Else
                                        nesto = "Промена на цена во Ф-ра "
                                    End If

                                    ' Marks that a levelling line was written, which triggers the
                                    ' summary entry after the loop. Rows handled by the 663141
                                    ' branch never set it.
                                    zapisan_nesto = 1
                                    If Nivel_Vkupno < StCena Then 'Razlika pomala od 0

                                        ' Both branches yield quantity × (new − old). With
                                        ' quantity 10 and stored price 5.00, a new price of 4.50
                                        ' gives −5.00 here, and 5.50 gives +5.00 in the other
                                        ' branch. The signed value is added to Vkupno_Nivel.
                                        ST_Cena_Pos = ((ST_Kol * StCena) - (ST_Kol * Nivel_Vkupno)) * (-1)

                                        PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, CDate(cmb_DataOD.Value), SQL_Br_Stavki, DG.Item(1, i).Value, DG.Item(2, i).Value, SQL_Br_Stavki, DG.Item(3, i).Value, ST_Kol, StCena, ST_Kol * StCena, SQL_Br_Stavki, DG.Item(3, i).Value, ST_Kol, Nivel_Vkupno, ST_Kol * Nivel_Vkupno, ST_Cena_Pos, nesto, DG.Item(15, i).Value, PrintFID)
                                        Vkupno_Nivel += ST_Cena_Pos

                                    ElseIf Nivel_Vkupno > StCena Then
                                        ST_Cena_Neg = (ST_Kol * Nivel_Vkupno) - (ST_Kol * StCena)
                                        PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, CDate(cmb_DataOD.Value), SQL_Br_Stavki, DG.Item(1, i).Value, DG.Item(2, i).Value, SQL_Br_Stavki, DG.Item(3, i).Value, ST_Kol, StCena, ST_Kol * StCena, SQL_Br_Stavki, DG.Item(3, i).Value, ST_Kol, Nivel_Vkupno, ST_Kol * Nivel_Vkupno, ST_Cena_Neg, nesto, DG.Item(15, i).Value, PrintFID)
                                        Vkupno_Nivel += ST_Cena_Neg

                                    End If

                                End If
                            Catch ex As Exception

                            End Try

                        End If
                    End If
' The GoTo for Mesecno rows lands here, skipping the rest of that row's handling.
dal:
                Next
                If zapisan_nesto = 1 Then
                    ' The single 663140 entry carries the net sum of all signed differences (for
                    ' example −5.00 + 3.00 = −2.00) and names the levelling number in its text.
                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, CDate(cmb_DataOD.Value), "663140", ETU_Br_na_Etu(txt_PR1_konto.Text, 0), "Нивелација " & SQL_Br_Stavki, CDate(cmb_DataOD.Value), 0, Vkupno_Nivel, 0, "", 0, 0, 0, PrintFID, 0)

                End If
            End If
        End If
    End Sub
#End Region

End Class
