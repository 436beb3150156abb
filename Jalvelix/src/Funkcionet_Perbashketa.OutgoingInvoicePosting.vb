' Both routines write one row each to a MySQL table (a posting line into fin_stav, an outgoing
' invoice header into mat_findok_out) through a parameterized INSERT on a connection built from
' My.Settings.DBConnStr. Each opens its own connection, binds every placeholder by name with
' AddWithValue, runs ExecuteNonQuery once and disposes the connection in Finally. Errors are
' caught and shown in a message box rather than rethrown, so a caller cannot tell from the call
' itself whether the row was written. The two routines share no state apart from application
' settings, and neither depends on the other being called first. Option Compare Text makes the
' string equality tests below case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.DataTable
Partial Module Funkcionet_Perbashketa
    ''' <summary>
    ''' Derives the debit and credit amounts from the single amount and its side marker, and builds
    ''' the combined account key, before inserting the row. The foreign-currency debit and credit
    ''' are stored exactly as passed and are not derived from DP.
    ''' </summary>
    Public Sub _Incizo_Nalog_stavka_Dev(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer, ByVal datumnal As Date, ByVal Nrrend As Integer, ByVal datumevd As Date, ByVal konto As String, ByVal Subkonto As String, ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, ByVal Fidi As String, ByVal mesec As Integer, ByVal godina As Integer, ByVal datumValuta As Date, ByVal Valuta As String, ByVal kurs As Double, ByVal Dev_Dolzi As Double, ByVal Dev_Pobaruva As Double)
        ' The connection is created outside Try so the Finally block can dispose it on every path,
        ' including when Open itself throws.
        Dim sqlConn As New MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim sqlComm As New MySqlCommand

            ' Neither variable is assigned when DP matches neither branch below, so both keep the
            ' Double default of 0 and the row is stored with zero debit and zero credit while
            ' Fin_Stav_Iznos still holds the full amount.
            Dim dolzi As Double
            Dim pobaruva As Double

            Dim Query As String

            ' Holds the account code joined directly to the sub-analytic code, with no separator.
            Dim komplet_Konto As String
            Query = "INSERT INTO fin_stav ( Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, " _
                & " Fin_Stav_Br_nalog, Fin_Stav_Nr_rend, Fin_Stav_Datum_nal, " _
                & " Fin_Stav_Datum_evid, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_Iznos, " _
                & " Fin_Stav_DP, Fin_Stav_pershkrim, Fin_Stav_User_ID, Fin_Stav_Datetime, Fin_Stav_SubAnal, Fin_Stav_KontoKomplet, Fin_Stav_Mesec , Fin_Stav_Godina, Fin_Stav_DatumValuta, Fin_Stav_DevKurs, Fin_Stav_DevValuta, Fin_Stav_DevIznosD, Fin_Stav_DevIznosP " _
                & " ) " _
                & " VALUES ( " _
                & " @Fin_Stav_tip_nal_ID, @Fin_Stav_tip_nal_emri, " _
                & " @Fin_Stav_Br_nalog, @Fin_Stav_Nr_rend, @Fin_Stav_Datum_nal, " _
                & " @Fin_Stav_Datum_evid, @Fin_Stav_KonPlan_Anal_ID, @Fin_Stav_Opis, @Fin_Stav_Dolzi, @Fin_Stav_Pobaruva, @Fin_Stav_Iznos, " _
                & " @Fin_Stav_DP, @Fin_Stav_pershkrim, @Fin_Stav_User_ID, @Fin_Stav_Datetime, @Fin_Stav_SubAnal, @Fin_Stav_KontoKomplet, @Fin_Stav_Mesec, @Fin_Stav_Godina , @Fin_Stav_DatumValuta, @Fin_Stav_DevKurs, @Fin_Stav_DevValuta, @Fin_Stav_DevIznosD, @Fin_Stav_DevIznosP " _
                & " ) "



            ' Because of Option Compare Text, lowercase "d" and "p" select these branches too. For
            ' iznos = 150 with DP = "D", the row gets Dolzi 150 and Pobaruva 0, and DP = "P" gives
            ' the reverse.
            If DP = "D" Then
                dolzi = iznos
                pobaruva = 0.0
            ElseIf DP = "P" Then
                dolzi = 0.0
                pobaruva = iznos
            End If

            ' An empty or null sub-analytic code falls back to the suffix "999999". For example,
            ' konto "1200" with no Subkonto gives "1200999999", while Subkonto "045" gives
            ' "1200045".
            If NotNull(Subkonto, "") = "" Then
                komplet_Konto = konto & "999999"
            Else
                komplet_Konto = konto & Subkonto
            End If

            ' The connection is opened only after the query text and the derived values are ready,
            ' so it stays open for the shortest possible span.
            sqlConn.Open()

            With sqlComm
                .CommandText = Query
                .Connection = sqlConn

                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", Nrrend)
                ' Dates are sent as "yyyy-MM-dd" strings rather than Date values, so the time part
                ' of datumnal is dropped.
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", Format(datumnal, "yyyy-MM-dd"))

                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", Format(datumevd, "yyyy-MM-dd"))
                ' The column receives the bare account code. The combined key built above goes to
                ' Fin_Stav_KontoKomplet.
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                ' Each placeholder name in Query must have an AddWithValue with the same name, or
                ' the insert fails with a missing-parameter error.
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", dolzi)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", pobaruva)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                ' The user id is read from application settings at insert time rather than passed
                ' in by the caller.
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' The row timestamp is the local machine clock at the moment of insert, to the
                ' second.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd HH:mm:ss"))
                ' The raw Subkonto argument is stored here, not the NotNull-normalized value that
                ' was used to build the combined key.
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", Subkonto)
                .Parameters.AddWithValue("@Fin_Stav_KontoKomplet", komplet_Konto)
                .Parameters.AddWithValue("@Fin_Stav_Mesec", mesec)
                .Parameters.AddWithValue("@Fin_Stav_Godina", godina)

                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", Format(datumValuta, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_DevKurs", kurs)
                .Parameters.AddWithValue("@Fin_Stav_DevValuta", Valuta)
                ' Currency amounts and the exchange rate are passed through unchanged and are not
                ' checked against iznos or kurs.
                .Parameters.AddWithValue("@Fin_Stav_DevIznosD", Dev_Dolzi)
                .Parameters.AddWithValue("@Fin_Stav_DevIznosP", Dev_Pobaruva)

                ' The affected-row count returned by ExecuteNonQuery is not checked.
                .ExecuteNonQuery()
            End With
            ' On success the connection is closed here and then disposed in Finally. On failure
            ' only the Dispose in Finally runs.
            sqlConn.Close()

        Catch myerror As Exception
            ' Every failure, including open, parameter and insert errors, is shown to the user
            ' as the full exception text.
            MsgBox(myerror.ToString)
            Exit Sub
        Finally
            ' Runs on both success and failure, so the connection is released even if the message
            ' box is the only trace of an error.
            sqlConn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one outgoing invoice row into mat_findok_out. Like the posting routine, any
    ''' failure is shown to the user as the full exception text.
    ''' </summary>
    Public Sub _incizo_Fin_Dok_OUT_Faktura(ByVal NrDok As Integer,
                                                   ByVal FIDB As String,
                                                   ByVal Stavkii As Integer,
                                                   ByVal clen32 As Byte,
                                                   ByVal vetusl As Byte,
                                                   ByVal prmes As String,
                                                   ByVal vrstadok As String,
                                                   ByVal _Datum As Date,
                                                   ByVal _rokPlac As Integer,
                                                   ByVal _DatumDO As Date,
                                                   ByVal _Kupuvac As String,
                                                   ByVal _IznosFaktura As Double,
                                                   ByVal _Br_Faktura As String,
                                                   ByVal _ddv5 As Double,
                                                   ByVal _ddv18 As Double,
                                                   ByVal _ProdVred5 As Double,
                                                   ByVal _ProdVred18 As Double,
                                                   ByVal _ProVredKonto5 As String,
                                                   ByVal _ProdVredKonto18 As String,
                                                   ByVal _Usluga5 As Double,
                                                   ByVal _Usluga18 As Double,
                                                   ByVal _Usluga5Konto As String,
                                                   ByVal _Usluga18Konto As String,
                                                   ByVal _Usluga5ddv As Double,
                                                   ByVal _Usluga18ddv As Double,
                                                   ByVal _Kontonalaitika As String,
                                                   ByVal _Opis As String,
                                                   ByVal MultiOE As Integer,
                                                   ByVal _ProdVred10 As Double,
                                                   ByVal _DDV10 As Double,
                                                   ByVal _Prodvedkonto10 As String,
                                                   ByVal _Arhiv_Br As String,
                                                   ByVal provred0 As Double,
                                                   ByVal provred0konto As String,
                                                   ByVal Usluga0 As Double,
                                                   ByVal Usluga0Konto As String,
                                                   ByVal Usluga10 As Double,
                                                   ByVal Usluga10DDV As Double,
                                                   ByVal Usluga10Konto As String
                                                   )
        ' The connection is created outside Try, as in the posting routine, so Finally can dispose
        ' it whatever fails.
        Dim sqlConn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
            Dim Query As String

            ' Every @placeholder here must be matched character for character by a parameter name
            ' in whichever branch runs. Mixed spellings such as Mat_FinFok and Mat_Findok are
            ' matched as written.
            Query = "INSERT INTO mat_findok_out ( Mat_FinFok_Out_TipDok, " _
                                                & " Mat_FinDok_Out_BrDok, Mat_FinDok_Out_DataDok, Mat_FinDok_Out_Dena, Mat_FinDok_Out_DataDO, " _
                                                & " Mat_FinDok_Out_Stavki, Mat_FinDok_Out_Plateno, Mat_FinDok_Out_ProdMesto, Mat_FinDok_Out_Kupuvac, Mat_FinDok_Out_Usluga, " _
                                                & " Mat_FinDok_Out_UslugaIznos, Mat_FinDok_Out_Clen32, Mat_FinDok_Out_VkupIznos, Mat_FinDok_Out_DDV5, Mat_FinDok_Out_DDV18, " _
                                                & " Mat_FinDok_Out_ProdVred5, Mat_FinDok_Out_ProdVred18, Mat_FinDok_Out_FID, Mat_FinDok_Out_BrFakt, Mat_FinDok_Out_UslugaDDV, " _
                                                & " Mat_FinDok_Out_VetUsluga, Mat_FinDok_Out_Usluga5, Mat_FinDok_Out_Usluga18, Mat_FinDok_Out_Usluga5konto, Mat_Findok_Out_Usluga18konto, Mat_FinDok_Out_Usluga5ddv, Mat_FinDok_Out_Usluga18ddv, Mat_FinDok_Out_ProdVred5konto, Mat_FinDok_Out_ProdVred18konto, Mat_FinDok_Out_AnalitikaKonto, Mat_FinDok_Out_Opis, Mat_FinDok_Out_MultiOE, Mat_FinDok_Out_DDV10, Mat_FinDok_Out_ProdVred10 , Mat_FinDok_Out_Arhiv_Br , Mat_FinDok_Out_ProdVred10konto , Mat_FinDok_Out_ProdVred0konto , Mat_FinDok_Out_ProdVred0, " _
                                                & " Mat_Findok_Out_Usluga0, " _
                                                & " 	Mat_FinDok_Out_Usluga0konto, " _
                                                & " 	Mat_Findok_Out_Usluga10, " _
                                                & " 	Mat_FinDok_Out_Usluga10ddv, " _
                                                & " 	Mat_FinDok_Out_Usluga10konto " _
                                                & " ) " _
                                            & " VALUES ( " _
                                                & " @Mat_FinFok_Out_TipDok, " _
                                                & " @Mat_FinDok_Out_BrDok, @Mat_FinDok_Out_DataDok, @Mat_FinDok_Out_Dena, @Mat_FinDok_Out_DataDO, " _
                                                & " @Mat_FinDok_Out_Stavki, @Mat_FinDok_Out_Plateno, @Mat_FinDok_Out_ProdMesto, @Mat_FinDok_Out_Kupuvac, @Mat_FinDok_Out_Usluga, " _
                                                & " @Mat_FinDok_Out_UslugaIznos, @Mat_FinDok_Out_Clen32, @Mat_FinDok_Out_VkupIznos, @Mat_FinDok_Out_DDV5, @Mat_FinDok_Out_DDV18, " _
                                                & " @Mat_FinDok_Out_ProdVred5, @Mat_FinDok_Out_ProdVred18, @Mat_FinDok_Out_FID, @Mat_FinDok_Out_BrFakt, @Mat_FinDok_Out_UslugaDDV, " _
                                                & " @Mat_FinDok_Out_VetUsluga, @Mat_FinDok_Out_Usluga5, @Mat_Findok_Out_Usluga18, @Mat_FinDok_Out_Usluga5konto, @Mat_Findok_Out_Usluga18konto, @Mat_FinDok_Out_Usluga5ddv, @Mat_FinDok_Out_Usluga18ddv, @Mat_FinDok_Out_ProdVred5konto, @Mat_FinDok_Out_ProdVred18konto, @Mat_FinDok_Out_AnalitikaKonto, @Mat_FinDok_Out_Opis, @Mat_FinDok_Out_MultiOE, @Mat_FinDok_Out_DDV10, @Mat_FinDok_Out_ProdVred10 , @Mat_FinDok_Out_Arhiv_Br , @Mat_FinDok_Out_ProdVred10konto, @Mat_FinDok_Out_ProdVred0konto , @Mat_FinDok_Out_ProdVred0, " _
                                                & " @Mat_Findok_Out_Usluga0, " _
                                                & " 	@Mat_FinDok_Out_Usluga0konto, " _
                                                & " 	@Mat_Findok_Out_Usluga10, " _
                                                & " 	@Mat_FinDok_Out_Usluga10ddv, " _
                                                & " 	@Mat_FinDok_Out_Usluga10konto " _
                                                & " ) "

            ' The connection is opened before any branching, so it is already open when the
            ' message box shows an error that came from parameter binding.
            sqlConn.Open()

            ' With MultiOE = 1 the sales-point code is blanked before binding, so whatever prmes
            ' the caller passed is not stored. Any other MultiOE value keeps prmes unchanged.
            If MultiOE = 1 Then
                prmes = ""
            End If

            ' vetusl = 1 selects the services-only layout. Goods values, their VAT, their accounts
            ' and the archive number are written as zero or empty regardless of the arguments
            ' passed. Any other value, such as 0, writes all of them from the arguments.
            If vetusl = 1 Then
                With sqlComm
                    .CommandText = Query
                    .Connection = sqlConn

                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", vrstadok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(_Datum, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", _rokPlac)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(_DatumDO, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    ' Plateno is written as 0 in both branches, so each new invoice row starts out
                    ' unpaid.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", prmes)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", _Kupuvac)
                    ' The generic service text, its amount and its VAT are written as empty or
                    ' zero in both branches. Service data goes only into the rate-specific Usluga
                    ' columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", _IznosFaktura)
                    ' In the services-only branch the goods VAT and goods values are forced to 0,
                    ' even if the caller supplied non-zero _ddv5, _ddv18, _ProdVred5 or
                    ' _ProdVred18.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", _Br_Faktura)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", vetusl)

                    ' The rate-specific service amounts, VAT and accounts are bound from the
                    ' arguments in both branches, so a mixed invoice carries both goods and
                    ' services.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", _Usluga5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", _Usluga18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", _Usluga5Konto)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", _Usluga18Konto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", _Usluga5ddv)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", _Usluga18ddv)
                    ' Goods account codes are forced empty here. In the other branch they come
                    ' from _ProVredKonto5 and _ProdVredKonto18.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")

                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", _Kontonalaitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", _Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", MultiOE)

                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)

                    ' The archive number and the goods columns for the 10 and 0 rates are written
                    ' as empty or zero only in this branch. The other branch takes them from
                    ' _Arhiv_Br, _Prodvedkonto10, provred0konto and provred0.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)

                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", Usluga0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Usluga0Konto)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", Usluga10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", Usluga10DDV)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Usluga10Konto)

                    .ExecuteNonQuery()
                End With
            Else
                ' The full layout: every goods and service amount, VAT and account column is taken
                ' from the caller's arguments.
                With sqlComm
                    .CommandText = Query
                    .Connection = sqlConn

                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", vrstadok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(_Datum, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", _rokPlac)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(_DatumDO, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", prmes)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", _Kupuvac)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", _IznosFaktura)
                    ' VAT values are stored as passed. Nothing here checks that _IznosFaktura
                    ' equals the sum of the goods, service and VAT parts.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", _ddv5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", _ddv18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", _ProdVred5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", _ProdVred18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", _Br_Faktura)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", vetusl)

                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", _Usluga5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", _Usluga18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", _Usluga5Konto)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", _Usluga18Konto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", _Usluga5ddv)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", _Usluga18ddv)
                    ' The argument _ProVredKonto5 is bound to the column for the 5 rate, and
                    ' _ProdVredKonto18 to the column for the 18 rate.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", _ProVredKonto5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", _ProdVredKonto18)

                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", _Kontonalaitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", _Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", MultiOE)

                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", _DDV10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", _ProdVred10)

                    ' _Arhiv_Br is bound only in this branch. Services-only invoices always get an
                    ' empty archive number.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", _Arhiv_Br)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", _Prodvedkonto10)
                    ' Only the 0-rate goods account and amount go through NotNull here, so a null
                    ' there becomes "" or 0.0. The other string arguments are bound as received.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", NotNull(provred0konto, ""))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", NotNull(provred0, 0.0))

                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", Usluga0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Usluga0Konto)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", Usluga10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", Usluga10DDV)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Usluga10Konto)

                    .ExecuteNonQuery()
                End With
            End If
            ' On success the connection is closed and then disposed in Finally. On failure only
            ' the Dispose in Finally runs.
            sqlConn.Close()
        Catch myerror As Exception
            ' The exception is swallowed after the message box, so the caller continues as though
            ' the insert had succeeded.
            MsgBox(myerror.ToString)
        Finally
            ' Releases the connection on every path, including when Open or ExecuteNonQuery
            ' throws.
            sqlConn.Dispose()
        End Try
    End Sub

End Module
