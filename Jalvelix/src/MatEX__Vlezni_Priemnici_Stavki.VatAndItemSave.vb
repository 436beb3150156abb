' Recalculates the VAT, discount and price figures of the grid's current row, inserts one incoming
' item line into the mat_stavki_in table, builds a timestamp identifier and handles the save
' button. The two recalculation routines read cells of the current DG row into class-level M_
' fields, derive every price and total from gross price, VAT rate, quantity and discount, and
' write the results back into the same row, so cell indexes and field names must stay in step. The
' insert routine reads nothing from the grid; every value arrives as an argument and is bound as a
' named parameter. The save handler checks the entered data first and closes the form only after
' its two follow-up calls return. Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text

Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Vlezni_Priemnici_Stavki


    ''' <summary>
    ''' Works only on the current row. Worked example with gross price 118, VAT 18, quantity 10 and
    ''' discount 10: net price 100, discount amount 100, discounted unit net 90, unit gross 106.2,
    ''' line net 900, line gross 1062, unit VAT 16.2, line VAT 162. The sale price is then set to 90
    ''' net and 106.2 gross, so margin is 0.
    ''' </summary>
    Sub Matematika_DDVMK_6()

        ' The row lookup sits outside the Try, so calling this with no current row throws to the
        ' caller instead of being swallowed.
        Dim selectedRowIndex As Integer = DG.CurrentRow.Index
        ' Only the quantity cell is checked here; the VAT rate, gross price and discount cells are
        ' converted inside the Try, and a non-numeric value there ends the routine through the
        ' empty Catch.
        If IsNumeric(DG(4, selectedRowIndex).Value) Then

            ' Any exception is discarded silently, and cells already written before the failing
            ' step keep their new values, so a row can be left partly recalculated.
            Try

                ' The M_ fields are shared by both recalculation routines and keep their values
                ' after return, so the next call on any row overwrites them.
                M_Stapka_DDV = DG(16, selectedRowIndex).Value

                M_Cena_SO_DDV = DG(6, selectedRowIndex).Value
                M_kolicina = DG(4, selectedRowIndex).Value
                M_Rabatposto = DG(7, selectedRowIndex).Value

                M_ProdCenaBezDDV = DG(19, selectedRowIndex).Value

                ' Takes the VAT out of the gross price. A rate of 18 divides by 1.18, so 118
                ' becomes 100; a rate of 0 leaves the price unchanged.
                M_cena_bez_DDV = M_Cena_SO_DDV / ((1 + (M_Stapka_DDV / 100)))
                ' The discount amount is for the whole line, not per unit, so it grows with
                ' quantity. Example: 100 × 10 × 10 / 100 = 100.
                M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                ' The quantity cancels, so the net unit price is the net price times (1 -
                ' discount% / 100), which also holds for quantity 0.
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV * (1 - (M_Rabatposto / 100))
                ' VAT is put back onto the discounted net unit price, so the gross unit price
                ' reflects the discount: 90 × 1.18 = 106.2.
                M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV * (1 + (M_Stapka_DDV / 100))
                M_EdinTrosak = 0
                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                M_Iznos_So_DDV = (M_Edin_Cena_So_DDV * M_kolicina)
                ' Per-unit VAT is the gap between discounted gross and net unit prices, and
                ' multiplying by quantity gives the line VAT, 16.2 × 10 = 162.
                M_DDV_Ed_Cena_Vlezen = (M_Edin_Cena_So_DDV - M_Edin_Cena_Bez_DDV)
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                M_Marza_Den = 0
                M_Marza_Pos = 0
                ' Sale net price is set to the discounted purchase net price, which keeps it
                ' consistent with the margin fields zeroed just above.
                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV)
                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * (1 + (M_Stapka_DDV / 100)))
                M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                ' Every written value goes through NUmDec2 with 4, including the input cells 4, 6,
                ' 7 and 16, so the user's own entries are replaced by the processed values.
                DG(4, selectedRowIndex).Value = NUmDec2(M_kolicina, 4)

                DG(5, selectedRowIndex).Value = NUmDec2(M_cena_bez_DDV, 4)

                DG(6, selectedRowIndex).Value = NUmDec2(M_Cena_SO_DDV, 4)
                DG(7, selectedRowIndex).Value = NUmDec2(M_Rabatposto, 4)
                DG(8, selectedRowIndex).Value = NUmDec2(M_Rabatden, 4)
                DG(9, selectedRowIndex).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                DG(10, selectedRowIndex).Value = NUmDec2(M_EdinTrosak, 4)

                DG(11, selectedRowIndex).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)

                DG(12, selectedRowIndex).Value = NUmDec2(M_Iznos_BezDDV, 4)
                DG(13, selectedRowIndex).Value = NUmDec2(M_Iznos_So_DDV, 4)
                DG(14, selectedRowIndex).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                DG(15, selectedRowIndex).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                DG(16, selectedRowIndex).Value = NUmDec2(M_Stapka_DDV, 4)
                DG(17, selectedRowIndex).Value = NUmDec2(M_Marza_Pos, 4)
                DG(18, selectedRowIndex).Value = NUmDec2(M_Marza_Den, 4)
                DG(19, selectedRowIndex).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                DG(20, selectedRowIndex).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                ' Cell 21 gets sale net price times quantity, the same product already held in
                ' M_Prod_IznosBezDDV.
                DG(21, selectedRowIndex).Value = NUmDec2((M_ProdCenaBezDDV * M_kolicina), 4)
                DG(22, selectedRowIndex).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                ' Cells 23 and 24 are reset to 0 on every recalculation, whatever they held
                ' before.
                DG(23, selectedRowIndex).Value = 0
                DG(24, selectedRowIndex).Value = 0

                ' A negative money margin paints the sale columns 17 to 22 LightSalmon, otherwise
                ' LightGray; with the margin fixed at 0 above, these cells are painted LightGray.
                If M_Marza_Den < 0 Then

                    DG(17, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(18, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(19, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(20, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(21, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(22, selectedRowIndex).Style.BackColor = Color.LightSalmon

                Else
                    DG(17, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(18, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(19, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(20, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(21, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(22, selectedRowIndex).Style.BackColor = Color.LightGray
                End If



            Catch ex As Exception
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Runs the same steps as Matematika_DDVMK_6 on the same columns and shared fields, so a change
    ''' to the formula or cell layout in one must be repeated here to keep both giving the same
    ''' result.
    ''' </summary>
    Sub Matematika_DDVMK_7()

        Dim selectedRowIndex As Integer = DG.CurrentRow.Index
        If IsNumeric(DG(4, selectedRowIndex).Value) Then

            Try

                M_Stapka_DDV = DG(16, selectedRowIndex).Value

                M_Cena_SO_DDV = DG(6, selectedRowIndex).Value
                M_kolicina = DG(4, selectedRowIndex).Value
                M_Rabatposto = DG(7, selectedRowIndex).Value

                M_ProdCenaBezDDV = DG(19, selectedRowIndex).Value

                M_cena_bez_DDV = M_Cena_SO_DDV / ((1 + (M_Stapka_DDV / 100)))
                M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV * (1 - (M_Rabatposto / 100))
                M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV * (1 + (M_Stapka_DDV / 100))
                M_EdinTrosak = 0
                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                M_Iznos_So_DDV = (M_Edin_Cena_So_DDV * M_kolicina)
                M_DDV_Ed_Cena_Vlezen = (M_Edin_Cena_So_DDV - M_Edin_Cena_Bez_DDV)
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                M_Marza_Den = 0
                M_Marza_Pos = 0
                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV)
                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * (1 + (M_Stapka_DDV / 100)))
                M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                DG(4, selectedRowIndex).Value = NUmDec2(M_kolicina, 4)

                DG(5, selectedRowIndex).Value = NUmDec2(M_cena_bez_DDV, 4)

                DG(6, selectedRowIndex).Value = NUmDec2(M_Cena_SO_DDV, 4)
                DG(7, selectedRowIndex).Value = NUmDec2(M_Rabatposto, 4)
                DG(8, selectedRowIndex).Value = NUmDec2(M_Rabatden, 4)
                DG(9, selectedRowIndex).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                DG(10, selectedRowIndex).Value = NUmDec2(M_EdinTrosak, 4)

                DG(11, selectedRowIndex).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)

                DG(12, selectedRowIndex).Value = NUmDec2(M_Iznos_BezDDV, 4)
                DG(13, selectedRowIndex).Value = NUmDec2(M_Iznos_So_DDV, 4)
                DG(14, selectedRowIndex).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                DG(15, selectedRowIndex).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                DG(16, selectedRowIndex).Value = NUmDec2(M_Stapka_DDV, 4)
                DG(17, selectedRowIndex).Value = NUmDec2(M_Marza_Pos, 4)
                DG(18, selectedRowIndex).Value = NUmDec2(M_Marza_Den, 4)
                DG(19, selectedRowIndex).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                DG(20, selectedRowIndex).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                DG(21, selectedRowIndex).Value = NUmDec2((M_ProdCenaBezDDV * M_kolicina), 4)
                DG(22, selectedRowIndex).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                DG(23, selectedRowIndex).Value = 0
                DG(24, selectedRowIndex).Value = 0

                If M_Marza_Den < 0 Then

                    DG(17, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(18, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(19, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(20, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(21, selectedRowIndex).Style.BackColor = Color.LightSalmon
                    DG(22, selectedRowIndex).Style.BackColor = Color.LightSalmon

                Else
                    DG(17, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(18, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(19, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(20, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(21, selectedRowIndex).Style.BackColor = Color.LightGray
                    DG(22, selectedRowIndex).Style.BackColor = Color.LightGray
                End If



            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes exactly one row per call, using its own connection, and reports failure only through
    ''' a message box, so a caller cannot tell from the return whether the row was stored.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal pr2 As String, ByVal brdok As Integer,
                               ByVal tipdokID As String, ByVal dob As String,
                               ByVal brfakt As String, ByVal osn5 As Double,
                               ByVal osn18 As Double, ByVal osn0 As Double,
                               ByVal S_data As Date,
                               ByVal Mat_ST_IN_Rbr As Integer,
                               ByVal Mat_ST_IN_Sifra As String,
                               ByVal Mat_ST_IN_EdMera As String,
                               ByVal Mat_ST_IN_Kol As Double,
                               ByVal Mat_ST_IN_KCenaBezDDV As Double,
                               ByVal Mat_ST_IN_KCenaSoDDV As Double,
                               ByVal Mat_ST_IN_KRabatPos As Double,
                               ByVal Mat_ST_IN_KRabatDen As Double,
                               ByVal Mat_ST_IN_KcenaBezDDVBezTrosh As Double,
                               ByVal Mat_ST_IN_KVkupToshak As Double,
                               ByVal Mat_ST_IN_KEdinCenBezDDV As Double,
                               ByVal Mat_ST_IN_KEdinCenaSoDDV As Double,
                               ByVal Mat_ST_IN_KIznosBezDDV As Double,
                               ByVal Mat_ST_IN_KIznosSoDDV As Double,
                               ByVal Mat_ST_IN_KEdinDDVVlez As Double,
                               ByVal Mat_ST_IN_KIznosDDVVlez As Double,
                               ByVal Mat_ST_IN_DDVStapka As Double,
                               ByVal Mat_ST_IN_MarzaPer As Double,
                               ByVal Mat_ST_IN_MarzaDen As Double,
                               ByVal Mat_ST_IN_PCenaBezDDV As Double,
                               ByVal Mat_ST_IN_PCenaSoDDV As Double,
                               ByVal Mat_ST_IN_PIznosBezDDV As Double,
                               ByVal Mat_ST_IN_PIznosSoDDV As Double,
                               ByVal Mat_ST_IN_PDDVEdinIzlez As Double,
                               ByVal Mat_ST_IN_PDDVIznosIzlez As Double,
                               ByVal Mat_ST_IN_DevParTransportBrfakt As String,
                               ByVal Mat_ST_IN_DevParTransportKonto As String,
                               ByVal Mat_ST_IN_DevParTransportInzos As Double,
                               ByVal Mat_FinDok_Trans_DDV5 As Double,
                               ByVal Mat_FinDok_Trans_DDV18 As Double,
                               ByVal Mat_ST_IN_DevParOsigbrfakt As String,
                               ByVal Mat_ST_IN_DevParOsigKonto As String,
                               ByVal Mat_ST_IN_DevParOsigIznos As Double,
                               ByVal Mat_FinDok_Orig_DDV5 As Double,
                               ByVal Mat_FinDok_Orig_DDV18 As Double,
                               ByVal Mat_ST_IN_DevParDrugoBrfakt As String,
                               ByVal Mat_ST_IN_DevParDrugoKonto As String,
                               ByVal Mat_ST_IN_DevParDrugiIznos As Double,
                               ByVal Mat_FinDok_Drugo_DDV5 As Double,
                               ByVal Mat_FinDok_Drugo_DDV18 As Double,
                               ByVal Mat_ST_IN_RokPlac As Integer,
                               ByVal Mat_ST_IN_FID As String,
                               ByVal Mat_ST_IN_VI As Char,
                               ByVal Mat_ST_IN_User As String,
                               ByVal Mat_ST_IN_DataTimeRec As Date,
                               ByVal Ora As String,
                               ByVal plateno As Byte,
                               ByVal kupuvacID As Integer,
                               ByVal DatumPLateno As Date)


        Dim MysqlConn As MySqlConnection = Nothing
        Try

            ' A new connection is built from the stored connection string on every call and
            ' released in the Finally block, so no connection state is shared between calls.
            MysqlConn = New MySqlConnection(My.Settings.DBConnStr)

            Dim comm As New MySqlCommand
            Dim strs As String

            ' Each column in the list is paired by position with the placeholder at the same place
            ' in VALUES, so adding or removing a column means editing both lists at the same
            ' position.
            strs = "INSERT INTO mat_stavki_in ( " &
                "Mat_ST_IN_TipDok, " &
                "Mat_ST_IN_Pr1, " &
                "Mat_ST_IN_Dobavuvac, " &
                "Mat_ST_IN_BrDok, " &
                "Mat_ST_IN_BrFaktura, " &
                "Mat_ST_IN_Osnovica5, " &
                "Mat_ST_IN_Osnovica18, " &
                "Mat_ST_IN_Osnovica0, " &
                "Mat_ST_IN_Datum, " &
                " Mat_ST_IN_Rbr, " &
                "Mat_ST_IN_Sifra, " &
                "Mat_ST_IN_EdMera, " &
                "Mat_ST_IN_Kol, " &
                "Mat_ST_IN_KCenaBezDDV, " &
                "Mat_ST_IN_KCenaSoDDV, " &
                "Mat_ST_IN_KRabatPos, " &
                "Mat_ST_IN_KRabatDen, " &
                " Mat_ST_IN_KEdinCenBezDDVBezTrosh, " &
                "Mat_ST_IN_KVkupTrosak, " &
                "Mat_ST_IN_KEdinCenBezDDV, " &
                "Mat_ST_IN_KIznosBezDDV, " &
                "Mat_ST_IN_KIznosSoDDV, " &
                "Mat_ST_IN_KEdinDDVVlez, " &
                "Mat_ST_IN_KIznosDDVVlez, " &
                " Mat_ST_IN_DDVStapka, " &
                "Mat_ST_IN_MarzaPer, " &
                "Mat_ST_IN_MarzaDen, " &
                "Mat_ST_IN_PCenaBezDDV, " &
                "Mat_ST_IN_PCenaSoDDV, " &
                "Mat_ST_IN_PIznosBezDDV, " &
                "Mat_ST_IN_PIznosSoDDV, " &
                "Mat_ST_IN_PDDVEdinIzlez, " &
                "Mat_ST_IN_PDDVIznosIzlez, " &
                "Mat_ST_IN_FID, " &
                "Mat_ST_IN_DevParTransportBrfakt, " &
                "Mat_ST_IN_DevParTransportKonto, " &
                "Mat_ST_IN_DevParTransportInzos, " &
                "Mat_FinDok_Trans_DDV5, " &
                "Mat_FinDok_Trans_DDV18, " &
                "Mat_ST_IN_DevParOsigbrfakt, " &
                "Mat_ST_IN_DevParOsigKonto, " &
                "Mat_ST_IN_DevParOsigIznos, " &
                "Mat_FinDok_Orig_DDV5, " &
                "Mat_FinDok_Orig_DDV18, " &
                "Mat_ST_IN_DevParDrugoBrfakt, " &
                " Mat_ST_IN_DevParDrugoKonto, " &
                "Mat_ST_IN_DevParDrugiIznos, " &
                "Mat_FinDok_Drugo_DDV5, " &
                "Mat_FinDok_Drugo_DDV18, " &
                "Mat_ST_IN_RokPlac, " &
                "Mat_ST_IN_User, " &
                "Mat_ST_IN_DataTimeRec, " &
                "Mat_ST_IN_VI, Mat_ST_IN_Plateno, Mat_ST_IN_Klient_ID, Mat_ST_IN_DatumPLateno  ) " &
                " VALUES ( " &
                " @Mat_ST_IN_TipDok, " &
                "@Mat_ST_IN_Pr1, " &
                "@Mat_ST_IN_Dobavuvac, " &
                "@Mat_ST_IN_BrDok, " &
                "@Mat_ST_IN_BrFaktura, " &
                "@Mat_ST_IN_Osnovica5, " &
                "@Mat_ST_IN_Osnovica18, " &
                "@Mat_ST_IN_Osnovica0, " &
                "@Mat_ST_IN_Datum, " &
                "@Mat_ST_IN_Rbr, " &
                "@Mat_ST_IN_Sifra, " &
                "@Mat_ST_IN_EdMera, " &
                "@Mat_ST_IN_Kol, " &
                "@Mat_ST_IN_KCenaBezDDV, " &
                "@Mat_ST_IN_KCenaSoDDV, " &
                "@Mat_ST_IN_KRabatPos, " &
                "@Mat_ST_IN_KRabatDen, " &
                "@Mat_ST_IN_KEdinCenBezDDVBezTrosh, " &
                "@Mat_ST_IN_KVkupTrosak, " &
                "@Mat_ST_IN_KEdinCenBezDDV, " &
                "@Mat_ST_IN_KIznosBezDDV, " &
                "@Mat_ST_IN_KIznosSoDDV, " &
                "@Mat_ST_IN_KEdinDDVVlez, " &
                "@Mat_ST_IN_KIznosDDVVlez, " &
                " @Mat_ST_IN_DDVStapka, " &
                "@Mat_ST_IN_MarzaPer, " &
                "@Mat_ST_IN_MarzaDen, " &
                "@Mat_ST_IN_PCenaBezDDV, " &
                "@Mat_ST_IN_PCenaSoDDV, " &
                "@Mat_ST_IN_PIznosBezDDV, " &
                "@Mat_ST_IN_PIznosSoDDV, " &
                "@Mat_ST_IN_PDDVEdinIzlez, " &
                "@Mat_ST_IN_PDDVIznosIzlez, " &
                "@Mat_ST_IN_FID, " &
                "@Mat_ST_IN_DevParTransportBrfakt, " &
                "@Mat_ST_IN_DevParTransportKonto, " &
                "@Mat_ST_IN_DevParTransportInzos, " &
                "@Mat_FinDok_Trans_DDV5, " &
                "@Mat_FinDok_Trans_DDV18, " &
                "@Mat_ST_IN_DevParOsigbrfakt, " &
                "@Mat_ST_IN_DevParOsigKonto, " &
                "@Mat_ST_IN_DevParOsigIznos, " &
                "@Mat_FinDok_Orig_DDV5, " &
                "@Mat_FinDok_Orig_DDV18, " &
                "@Mat_ST_IN_DevParDrugoBrfakt, " &
                " @Mat_ST_IN_DevParDrugoKonto, " &
                "@Mat_ST_IN_DevParDrugiIznos, " &
                "@Mat_FinDok_Drugo_DDV5, " &
                "@Mat_FinDok_Drugo_DDV18, " &
                "@Mat_ST_IN_RokPlac, " &
                "@Mat_ST_IN_User, " &
                "@Mat_ST_IN_DataTimeRec, " &
                "@Mat_ST_IN_VI, @Mat_ST_IN_Plateno, @Mat_ST_IN_Klient_ID, @Mat_ST_IN_DatumPLateno  ) "

            ' The connection is opened before the parameters are bound; a failure to open skips
            ' the insert and goes straight to the Catch.
            MysqlConn.Open()

            With comm
                .CommandText = strs
                .Connection = MysqlConn

                ' Parameters bind by name, so the order of these AddWithValue calls does not have
                ' to follow the column order of the statement.
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica5", osn5)

                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica18", osn18)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica0", osn0)
                ' Ora is appended to the format pattern, not to the formatted text, so its
                ' characters are read as format specifiers; a value such as HH:mm:ss yields the
                ' time part of S_data after the date.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & Ora))


                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", Mat_ST_IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", Mat_ST_IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", Mat_ST_IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", Mat_ST_IN_Kol)
                ' The price and amount fields go through NUmDec2 with 4 before binding, while the
                ' quantity above is bound as passed.
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", NUmDec2(Mat_ST_IN_KCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", NUmDec2(Mat_ST_IN_KCenaSoDDV, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", NUmDec2(Mat_ST_IN_KRabatPos, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", NUmDec2(Mat_ST_IN_KRabatDen, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDVBezTrosh", NUmDec2(Mat_ST_IN_KcenaBezDDVBezTrosh, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KVkupTrosak", NUmDec2(Mat_ST_IN_KVkupToshak, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", NUmDec2(Mat_ST_IN_KEdinCenBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", NUmDec2(Mat_ST_IN_KIznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", NUmDec2(Mat_ST_IN_KIznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", NUmDec2(Mat_ST_IN_KEdinDDVVlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", NUmDec2(Mat_ST_IN_KIznosDDVVlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", NUmDec2(Mat_ST_IN_DDVStapka, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_FID", Mat_ST_IN_FID)
                ' The Char argument is bound directly, so the column receives a single character.
                .Parameters.AddWithValue("@Mat_ST_IN_VI", Mat_ST_IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", Mat_ST_IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", Mat_ST_IN_DataTimeRec)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", NUmDec2(Mat_ST_IN_MarzaPer, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", NUmDec2(Mat_ST_IN_MarzaDen, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", NUmDec2(Mat_ST_IN_PCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", NUmDec2(Mat_ST_IN_PCenaSoDDV, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_PIznosBezDDV", NUmDec2(Mat_ST_IN_PIznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", NUmDec2(Mat_ST_IN_PIznosSoDDV, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", NUmDec2(Mat_ST_IN_PDDVEdinIzlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", NUmDec2(Mat_ST_IN_PDDVIznosIzlez, 4))


                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportBrfakt", Mat_ST_IN_DevParTransportBrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportKonto", Mat_ST_IN_DevParTransportKonto)

                ' The transport, insurance and other amounts and their Trans and Orig VAT parts
                ' are bound as passed, while the Drugo VAT parts below go through NUmDec2 with 4.
                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportInzos", Mat_ST_IN_DevParTransportInzos)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", Mat_FinDok_Trans_DDV5)         'MOZE DA NEMA MIXT !!!
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", Mat_FinDok_Trans_DDV18)       'MOZE DA NEMA MIXT !!!

                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigbrfakt", Mat_ST_IN_DevParOsigbrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigKonto", Mat_ST_IN_DevParOsigKonto)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigIznos", Mat_ST_IN_DevParOsigIznos)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", Mat_FinDok_Orig_DDV5)         'MOZE DA NEMA MIXT !!!
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", Mat_FinDok_Orig_DDV18)       'MOZE DA NEMA MIXT !!!


                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugoBrfakt", Mat_ST_IN_DevParDrugoBrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugoKonto", Mat_ST_IN_DevParDrugoKonto)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugiIznos", Mat_ST_IN_DevParDrugiIznos)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", NUmDec2(Mat_FinDok_Drugo_DDV5, 4))
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", NUmDec2(Mat_FinDok_Drugo_DDV18, 4))

                .Parameters.AddWithValue("@Mat_ST_IN_RokPlac", Mat_ST_IN_RokPlac)
                .Parameters.AddWithValue("@Mat_ST_IN_Plateno", plateno)
                .Parameters.AddWithValue("@Mat_ST_IN_Klient_ID", kupuvacID)

                ' Only the date part of the payment date is sent, as a yyyy-MM-dd string, so any
                ' time of day it carries is dropped.
                .Parameters.AddWithValue("@Mat_ST_IN_DatumPLateno", Format(DatumPLateno, "yyyy-MM-dd"))

                .ExecuteNonQuery()

            End With
            MysqlConn.Close()


        Catch ex As Exception
            ' The full exception text is shown and execution continues normally after the message,
            ' so the caller proceeds as if the insert had succeeded.
            MsgBox(ex.ToString)
        Finally
            ' Runs on success and failure alike; the check guards the case where the constructor
            ' itself threw and MysqlConn is still Nothing.
            If MysqlConn IsNot Nothing Then
                MysqlConn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Builds an identifier from the local clock at second resolution in year, month, day, hour,
    ''' minute, second order, so values sort by time as strings; two calls within the same second
    ''' return the same text.
    ''' </summary>
    Function Krijo_FID() As String
        Dim FID As String
        Dim sega As Date
        sega = Now
        FID = sega.ToString("yyyy-MM-dd HH:mm:ss") ' 2012-11-21 15:26:29
        ' The three Replace calls strip the dash, space and colon separators of the pattern above,
        ' leaving a compact digit string.
        FID = FID.Replace("-", "")
        FID = FID.Replace(" ", "")
        FID = FID.Replace(":", "")
        Return FID
    End Function

    ''' <summary>
    ''' Validates first, then runs the two follow-up steps in order and closes the form; there is no
    ''' Try here, so an exception from either step leaves the wait cursor on and the form open.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click

        ' When the check fails, the message tells the user that margin may not be negative and
        ' that one item cannot be both equipment and a service, and nothing is saved.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", vbCritical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' The wait cursor stays on for both calls below and is cleared only when both have
        ' returned.
        Me.UseWaitCursor = True
        ' Art_Ndrim_Cmim runs before Incizo_BTN_F9, and this order is kept on every save.
        Art_Ndrim_Cmim()

        Incizo_BTN_F9()


        Me.UseWaitCursor = False
        ' The form closes right after both calls return, without checking any outcome from them.
        Me.Close()

    End Sub


End Class
