' Builds treasury payment orders for the active company and writes each order line into
' plt_g_trezor. Krijo_Nalog_62 and Krijo_Nalog_70 follow the same steps. Each reads the company
' row from plt_firma, computes a next-weekday value date, gets one request ID from baranjeinsert,
' and calls Insert_Nalog once per qualifying row with a running line number. Form 62 turns rows of
' plt_epdd_pres selected by NewFID into one line each. Form 70 writes one line per PDD_Opstina
' with the summed PDD_PddIznos, and only for the company's PREPD account. After the lines are
' written, each method opens plt_Buxhet_elkNalozi modally in Update mode with the same request and
' dates.
Option Compare Text

Imports MySql.Data.MySqlClient


Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

#Region "Gjenerimi i Nalogut"
    ''' <summary>
    ''' Writes one order line. Each argument maps to one column of plt_g_trezor in the order of the
    ''' column list. Each call opens its own connection, so the lines of one order share no
    ''' transaction. Any exception is shown in a message box and swallowed, so the caller continues
    ''' whether or not the row was stored.
    ''' </summary>
    Public Sub Insert_Nalog(T_FirmaID As Integer, T_Baranje As Integer, T_Datum As Date, T_DataValuta As Date, T_VidObraz As String, T_InterenTip As String, _
                            T_2SlogRedenBr As Integer, T_3EdinSmetkatrz As String, T_4KorSmetka As String, T_5Konto As String, T_6Programa As String, T_7CelNaDoznaka As String, _
                            T_8Sifra As String, T_9Iznos As Double, T_10SmetkaPrimac As String,
                            T_11NazivPrimac As String, T_12PodsmetkaPrimac As String, T_13KontoPrimac As String, T_14ProgramPrimac As String, _
                            T_15PovikBr As String, T_16VidObrazec As String, T_17Nacin As String, T_18Edb As String, T_19DataDospeanost As Date, T_SmetkaID As Integer, Trz_Firma_Lat As String, Trz_Firma_Kir As String, Trz_Mesto_Lat As String, _
                            Trz_Mesto_Kir As String, Trz_7CelNaDoznaka_Kir As String, Trz_11NazivPrimac_Kir As String, Trz_15PovikBr_Kir As String)
        Try
            Using conn As MySqlConnection = New MySqlConnection(sqlserver)
            Dim cmd As New MySqlCommand

            ' The VALUES placeholders must match the column list one for one. Parameters are bound
            ' by name, so the AddWithValue order below does not matter, but every placeholder
            ' needs a parameter with the same name.
            Dim query As String = "INSERT INTO plt_g_trezor ( Trz_FirmaID, Trz_Baranje, Trz_Datum, Trz_DataValuta, Trz_VidObraz, Trz_InterenTip, Trz_2SlogRedenBr, Trz_3EdinSmetkatrz, Trz_4KorSmetka, Trz_5Konto, Trz_6Programa, Trz_7CelNaDoznaka, Trz_8Sifra, Trz_9Iznos, Trz_10SmetkaPrimac, " & _
                                  " Trz_11NazivPrimac, Trz_12PodsmetkaPrimac, Trz_13KontoPrimac, Trz_14ProgramPrimac, Trz_15PovikBr, Trz_16VidObrazec, Trz_17Nacin, Trz_18Edb, Trz_19DataDospeanost, Trz_SmetkaID, Trz_Firma_Lat, Trz_Firma_Kir, Trz_Mesto_Lat, Trz_Mesto_Kir, Trz_7CelNaDoznaka_Kir, Trz_11NazivPrimac_Kir, Trz_15PovikBr_Kir  ) " & _
                                  " VALUES (  @T_FirmaID, @T_Baranje, @T_Datum, @T_DataValuta, @T_VidObraz, @T_InterenTip, @T_2SlogRedenBr, @T_3EdinSmetkatrz, @T_4KorSmetka, @T_5Konto, @T_6Programa, @T_7CelNaDoznaka, @T_8Sifra, @T_9Iznos, @T_10SmetkaPrimac, " & _
                                  " @T_11NazivPrimac, @T_12PodsmetkaPrimac, @T_13KontoPrimac, @T_14ProgramPrimac, @T_15PovikBr, @T_16VidObrazec, @T_17Nacin, @T_18Edb, @T_19DataDospeanost, @T_SmetkaID, @Trz_Firma_Lat, @Trz_Firma_Kir, @Trz_Mesto_Lat, @Trz_Mesto_Kir, @Trz_7CelNaDoznaka_Kir, @Trz_11NazivPrimac_Kir, @Trz_15PovikBr_Kir  ) "

            conn.Open()
            With cmd
                .CommandText = query
                .Connection = conn

                .Parameters.AddWithValue("@T_FirmaID", T_FirmaID)
                .Parameters.AddWithValue("@T_Baranje", T_Baranje)
                ' Dates are sent as yyyy-MM-dd text, so only the calendar day is stored and any
                ' time part of the argument is dropped.
                .Parameters.AddWithValue("@T_Datum", Format(T_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@T_DataValuta", Format(T_DataValuta, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@T_VidObraz", T_VidObraz)
                .Parameters.AddWithValue("@T_InterenTip", T_InterenTip)
                .Parameters.AddWithValue("@T_2SlogRedenBr", T_2SlogRedenBr)
                .Parameters.AddWithValue("@T_3EdinSmetkatrz", T_3EdinSmetkatrz)
                .Parameters.AddWithValue("@T_4KorSmetka", T_4KorSmetka)
                .Parameters.AddWithValue("@T_5Konto", T_5Konto)
                ' The program, purpose, recipient name, recipient program and reference fields are
                ' passed through Char_Convert_Kir_To_Lat. The account, konto and code fields
                ' around them are stored exactly as given.
                .Parameters.AddWithValue("@T_6Programa", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(T_6Programa))
                .Parameters.AddWithValue("@T_7CelNaDoznaka", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(T_7CelNaDoznaka))
                .Parameters.AddWithValue("@T_8Sifra", T_8Sifra)
                .Parameters.AddWithValue("@T_9Iznos", T_9Iznos)
                .Parameters.AddWithValue("@T_10SmetkaPrimac", T_10SmetkaPrimac)
                .Parameters.AddWithValue("@T_11NazivPrimac", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(T_11NazivPrimac))
                .Parameters.AddWithValue("@T_12PodsmetkaPrimac", T_12PodsmetkaPrimac)
                .Parameters.AddWithValue("@T_13KontoPrimac", T_13KontoPrimac)
                .Parameters.AddWithValue("@T_14ProgramPrimac", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(T_14ProgramPrimac))
                .Parameters.AddWithValue("@T_15PovikBr", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(T_15PovikBr))
                .Parameters.AddWithValue("@T_16VidObrazec", T_16VidObrazec)
                .Parameters.AddWithValue("@T_17Nacin", T_17Nacin)
                .Parameters.AddWithValue("@T_18Edb", T_18Edb)
                .Parameters.AddWithValue("@T_19DataDospeanost", Format(T_19DataDospeanost, "yyyy-MM-dd"))
                ' Form 62 passes 0 here, while form 70 passes the Smetki_ID of the account row
                ' that produced the line.
                .Parameters.AddWithValue("@T_SmetkaID", T_SmetkaID)
                .Parameters.AddWithValue("@Trz_Firma_Lat", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(Trz_Firma_Lat))
                ' The Cyrillic columns go through ixmelix_char_convert instead. That way the same
                ' company and place text, passed to both parameters, ends up stored in two
                ' scripts.
                .Parameters.AddWithValue("@Trz_Firma_Kir", Funkcionet_Perbashketa.ixmelix_char_convert(Trz_Firma_Kir))
                .Parameters.AddWithValue("@Trz_Mesto_Lat", Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(Trz_Mesto_Lat))
                .Parameters.AddWithValue("@Trz_Mesto_Kir", Funkcionet_Perbashketa.ixmelix_char_convert(Trz_Mesto_Kir))

                ' Both callers pass the same text for each _Kir field as for its plain
                ' counterpart: the folio for purpose and reference, and the recipient name for
                ' name. Each stored pair therefore differs only in which conversion was applied.
                .Parameters.AddWithValue("@Trz_7CelNaDoznaka_Kir", Funkcionet_Perbashketa.ixmelix_char_convert(Trz_7CelNaDoznaka_Kir))
                .Parameters.AddWithValue("@Trz_11NazivPrimac_Kir", Funkcionet_Perbashketa.ixmelix_char_convert(Trz_11NazivPrimac_Kir))
                .Parameters.AddWithValue("@Trz_15PovikBr_Kir", Funkcionet_Perbashketa.ixmelix_char_convert(Trz_15PovikBr_Kir))


                .ExecuteNonQuery()
            End With
            ' End Using disposes the connection even when ExecuteNonQuery throws, and this happens
            ' before the Catch shows the message.
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a form 62 order with TextReturned as the folio number. Text that is not numeric makes
    ''' the call do nothing, so the saved folio is left unchanged.
    ''' </summary>
    Sub Krijo_Nalog_62(TextReturned As String)
        If IsNumeric(TextReturned) = True Then
            Dim Folio As String = TextReturned
            ' The folio is stored in settings before any database work, so it is updated even if
            ' the steps below fail.
            My.Settings.Prg_PLT_FolioBr = Folio

            Dim BaranjeID As Integer

            Dim FirmaID As Integer
            Dim EDB As String = ""
            Dim Fr_ziro1 As String
            Dim Fr_ziro2 As String
            Dim Programa As String = ""
            Dim Price1 As String = ""
            Dim Price2 As String
            Dim Depo2 As String
            Dim Depo3 As String
            Dim RKB As String
            Dim Razdel As String
            Dim Identif As String
            Dim TrzSmetka As String = ""
            Dim Emri_Firms As String = ""
            Dim Mesto As String = ""

            Dim dtInfo As New DataTable()
            dtInfo.Clear()
            ' The Rows(0)(n) reads below depend on these column positions: 2 is Firma_Ziro1, 8
            ' Firma_Emri, 9 Firma_G_Programa, 13 Firma_G_TrzorSmetka and 14 Firma_Mesto. Adding or
            ' moving a column shifts them all.
            Dim ds_query As String = " SELECT Firma_ID, Firma_EDB, Firma_Ziro1, Firma_Depo1, Firma_Ziro2, Firma_Depo2, Firma_Ziro3, Firma_Depo3, Firma_Emri, Firma_G_Programa, Firma_G_RKB, Firma_G_Identif, Firma_G_Razdel, Firma_G_TrzorSmetka, Firma_Mesto FROM plt_firma  WHERE plt_firma.Firma_ID = @FirmaID"

            Dim conn As MySqlConnection = New MySqlConnection(sqlserver)
            Try
                conn.Open()
                Dim cmd As New MySqlCommand
                Dim da As New MySqlDataAdapter(ds_query, conn)
                ' The company always comes from My.Settings.Prg_SystemAktivFirma, not from an
                ' argument of this method.
                da.SelectCommand.Parameters.AddWithValue("@FirmaID", My.Settings.Prg_SystemAktivFirma)
                da.Fill(dtInfo)

                Dim dtSmetki As New DataTable("Smetki")
                dtSmetki.Columns.Add("ID", GetType(String))
                dtSmetki.Columns.Add("Smetka", GetType(String))
                ' dtSmetki collects the giro accounts in columns 2, 4 and 6 under the keys 1, 2
                ' and 3.
                If dtInfo.Rows(0)(2) = Nothing Then
                Else
                    dtSmetki.Rows.Add(1, dtInfo.Rows(0)(2))
                End If

                If dtInfo.Rows(0)(4) = Nothing Then

                Else
                    dtSmetki.Rows.Add(2, dtInfo.Rows(0)(4))
                End If

                If dtInfo.Rows(0)(6) = Nothing Then

                Else
                    dtSmetki.Rows.Add(3, dtInfo.Rows(0)(6))
                End If

                ' If plt_firma has no row for the active company, the first Rows(0) access throws.
                ' A NULL in any column assigned to a String below also throws. Either way the
                ' Catch shows the error, the remaining assignments are skipped, and the method
                ' goes on with the values declared at the top.
                FirmaID = dtInfo.Rows(0)(0)
                EDB = dtInfo.Rows(0)(1)
                Dim owner1 As String = dtInfo.Rows(0)(2)
                Dim owner2 As String = dtInfo.Rows(0)(3)
                Fr_ziro1 = dtInfo.Rows(0)(4)
                Depo2 = dtInfo.Rows(0)(5)
                Fr_ziro2 = dtInfo.Rows(0)(6)
                Depo3 = dtInfo.Rows(0)(7)
                Emri_Firms = dtInfo.Rows(0)(8)
                Programa = dtInfo.Rows(0)(9)
                RKB = dtInfo.Rows(0)(10)
                Identif = dtInfo.Rows(0)(11)
                Razdel = dtInfo.Rows(0)(12)
                TrzSmetka = dtInfo.Rows(0)(13)

                ' Price1 holds Firma_Ziro1 and becomes the payer account (T_4KorSmetka) of every
                ' line.
                Price1 = dtInfo.Rows(0)(2)
                Price2 = dtInfo.Rows(0)(3)
                Mesto = dtInfo.Rows(0)(14)
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
            Finally
                conn.Close()
            End Try

            Dim DataNalog As Date = Date.Today
            ' The value date is the next weekday. Saturday is checked before Sunday so that both
            ' can be passed. If run on a Friday, tomorrow is Saturday, the first check gives
            ' Sunday and the second gives Monday. If run on a Saturday, tomorrow is Sunday and
            ' only the second check fires, again giving Monday.
            Dim Data82 As Date = DataNalog.AddDays(1)
            If Data82.DayOfWeek = DayOfWeek.Saturday Then
                Data82 = Data82.AddDays(1)
            End If
            If Data82.DayOfWeek = DayOfWeek.Sunday Then
                Data82 = Data82.AddDays(1)
            End If

            ' One request ID is created per call, before any line is written. Every line of this
            ' order carries it, and the dialog at the end receives it.
            BaranjeID = baranjeinsert(My.Settings.Prg_SystemAktivFirma, DataNalog)

            Dim slogr As Integer

            ' slogr numbers the lines from 1 and advances only when Insert_Nalog is called.
            ' Skipped rows therefore use no number.
            slogr = 1
            '  Krijohen gjithe pzh fjw-t sipas rastit
            ds_query = ("SELECT PDD_ID,PDD_Firma_ID,PDD_Firma_Ime,PDD_FDatumOD,PDD_FDatum_DO,PDD_FZirosmetka,PDD_FEDB,PDD_Femail,PDD_FKontakt,PDD_FZabeleshka,PDD_EMBG,PDD_Ime,PDD_Prezime,PDD_Opstina,PDD_NacinIsp,PDD_Transakciska,PDD_VidPDD,PDD_SubVIdPDD,PDD_PrihodDatum,PDD_Bruto,PDD_IznosPOdDan,PDD_Odbitoci,PDD_PddIznos,PDD_Neto,PDD_FID,PDD_Posto_PDD,PDD_Posto_Oslob  FROM plt_epdd_pres WHERE PDD_FID = @NewFID;")
            Dim dtPresFPR As New DataTable
            Try
                conn.Open()
                dtPresFPR.Clear()
                Dim da_dtPresFPR As New MySqlDataAdapter(ds_query, conn)
                ' NewFID chooses which set of plt_epdd_pres rows becomes this order. A Nothing
                ' value is sent as an empty string rather than NULL.
                da_dtPresFPR.SelectCommand.Parameters.AddWithValue("@NewFID", If(NewFID, ""))
                da_dtPresFPR.Fill(dtPresFPR)
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
            Finally
                conn.Close()
            End Try
            If dtPresFPR.Rows.Count > 0 Then
                For i As Integer = 0 To dtPresFPR.Rows.Count - 1
                    If dtPresFPR.Rows(i)(0) = 0 Then
                    ElseIf dtPresFPR.Rows(i)(19) = 0 Then
                    Else
                        ' The amount is PDD_Neto (23) and the recipient account is
                        ' PDD_Transakciska (15). The recipient name is PDD_Ime and PDD_Prezime
                        ' joined by a space, and the Edb is PDD_EMBG (10). The folio fills purpose
                        ' and reference, the konto is fixed at 404110, and SmetkaID is 0. Internal
                        ' type 1 and method 2 sit where form 70 passes 2 and 3. Insert_Nalog
                        ' returns normally on failure, so slogr advances even for a line that was
                        ' not stored.
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, _
                        BaranjeID, _
                        DataNalog, _
                        Data82, _
                        "62", _
                        1, _
                        slogr, _
                        TrzSmetka, _
                        Price1, _
                        "404110", _
                        Programa, _
                        Folio, _
                        "000000", _
                        dtPresFPR.Rows(i)(23), _
                          dtPresFPR.Rows(i)(15), _
                          (Funkcionet_Perbashketa.NotNull(dtPresFPR.Rows(i)(11), "") & " " & Funkcionet_Perbashketa.NotNull(dtPresFPR.Rows(i)(12), "")), _
                          "", _
                        "", _
                        "", _
                        Folio, _
                        "62", _
                        2, _
                        Funkcionet_Perbashketa.NotNull(dtPresFPR.Rows(i)(10), ""), _
                        Data82, _
                        0, _
                        Emri_Firms, _
                        Emri_Firms, _
                        Mesto, _
                        Mesto, _
                        Folio, _
                        (Funkcionet_Perbashketa.NotNull(dtPresFPR.Rows(i)(11), "") & " " & Funkcionet_Perbashketa.NotNull(dtPresFPR.Rows(i)(12), "")), _
                        Folio)

                        'Tha kete insert ne Trezor
                        slogr = slogr + 1
                    End If

                Next

            End If

            ' The dialog opens modally only after the loop finishes. It gets the same request,
            ' company, order date and value date that were stored on every line above.
            Dim ef_ProslediF As New plt_Buxhet_elkNalozi
            ef_ProslediF.Par_TipObrazec = "62"
            ef_ProslediF.Par_Baranje = BaranjeID
            ef_ProslediF.Par_Firma = My.Settings.Prg_SystemAktivFirma
            ef_ProslediF.Par_llojforme = "Update"
            ef_ProslediF.Par_Data = DataNalog
            ef_ProslediF.Par_DataValuta = Data82
            ef_ProslediF.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Builds a form 70 order with TextReturned as the folio. There is no numeric check, so any
    ''' text is saved and used as the folio.
    ''' </summary>
    Sub Krijo_Nalog_70(TextReturned As String)

        Dim Folio As String = TextReturned
        My.Settings.Prg_PLT_FolioBr = Folio
        '70  
        Dim DataNalog As Date
        Dim BaranjeID As Integer
        Dim FirmaID As Integer
        Dim EDB As String = ""
        Dim Fr_ziro1 As String
        Dim Fr_ziro2 As String
        Dim Programa As String = ""
        Dim Price1 As String = ""
        Dim Price2 As String
        Dim Depo2 As String
        Dim Depo3 As String
        Dim RKB As String
        Dim Razdel As String
        Dim Identif As String
        Dim TrzSmetka As String = ""
        Dim Emri_Firms As String = ""
        Dim Mesto As String = ""

        Dim dtInfo As New DataTable()
        dtInfo.Clear()
        Dim ds_query As String = " SELECT Firma_ID, Firma_EDB, Firma_Ziro1, Firma_Depo1, Firma_Ziro2, Firma_Depo2, Firma_Ziro3, Firma_Depo3, Firma_Emri, Firma_G_Programa, Firma_G_RKB, Firma_G_Identif, Firma_G_Razdel, Firma_G_TrzorSmetka, Firma_Mesto FROM plt_firma  WHERE plt_firma.Firma_ID = @FirmaID"

        Try
            ' The company read has its own Try. A missing row or NULL column is reported, and the
            ' method still reads the accounts, using whatever company values were set before the
            ' failure.
            Using conn As MySqlConnection = New MySqlConnection(sqlserver)
            conn.Open()
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter(ds_query, conn)
            da.SelectCommand.Parameters.AddWithValue("@FirmaID", My.Settings.Prg_SystemAktivFirma)
            da.Fill(dtInfo)

            Dim dtSmetki As New DataTable("Smetki")
            dtSmetki.Columns.Add("ID", GetType(String))
            dtSmetki.Columns.Add("Smetka", GetType(String))
            If dtInfo.Rows(0)(2) = Nothing Then
            Else
                dtSmetki.Rows.Add(1, dtInfo.Rows(0)(2))
            End If

            If dtInfo.Rows(0)(4) = Nothing Then

            Else
                dtSmetki.Rows.Add(2, dtInfo.Rows(0)(4))
            End If

            If dtInfo.Rows(0)(6) = Nothing Then

            Else
                dtSmetki.Rows.Add(3, dtInfo.Rows(0)(6))
            End If


            FirmaID = dtInfo.Rows(0)(0)
            EDB = dtInfo.Rows(0)(1)
            Dim owner1 As String = dtInfo.Rows(0)(2)
            Dim owner2 As String = dtInfo.Rows(0)(3)
            Fr_ziro1 = dtInfo.Rows(0)(4)
            Depo2 = dtInfo.Rows(0)(5)
            Fr_ziro2 = dtInfo.Rows(0)(6)
            Depo3 = dtInfo.Rows(0)(7)
            Emri_Firms = dtInfo.Rows(0)(8)
            Programa = dtInfo.Rows(0)(9)
            RKB = dtInfo.Rows(0)(10)
            Identif = dtInfo.Rows(0)(11)
            Razdel = dtInfo.Rows(0)(12)
            TrzSmetka = dtInfo.Rows(0)(13)

            Price1 = dtInfo.Rows(0)(2)
            Price2 = dtInfo.Rows(0)(3)
            Mesto = dtInfo.Rows(0)(14)
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Dim dtSmetkat As New DataTable()
        ' Only accounts of the active company whose Smetki_VidSmetka starts with PR are read. The
        ' code below uses these positions: 1 Primatel, 2 ZiroSmetka, 4 UplatSmetka1, 6
        ' UplatSmetka3, 7 PrihodnaSifra, 8 RashodnaSifra, 14 PodPrograma and 15 Smetki_ID.
        ds_query = " SELECT Smetki_VidSmetka, Smetki_Primatel, Smetki_ZiroSmetka, Smetki_Banka, Smetki_UplatSmetka1, Smetki_UplatSmetka2, Smetki_UplatSmetka3, Smetki_PrihodnaSifra, Smetki_RashodnaSifra, Smetki_Nacin, Smetki_FirmaID, Smetki_Mesto,  Smetki_EDB,  Smetki_LicKarta, Smetki_PodPrograma, Smetki_ID FROM  plt_g_smetkipridones WHERE Smetki_FirmaID = @FirmaID AND Smetki_VidSmetka LIKE 'PR%' "

        Try
            ' This outer Try covers the account read, the inserts and the dialog. An exception
            ' raised while building a line's arguments jumps to the outer Catch and skips all
            ' remaining lines and the dialog.
            Using conn1 As MySqlConnection = New MySqlConnection(sqlserver)
            conn1.Open()
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter(ds_query, conn1)
            da.SelectCommand.Parameters.AddWithValue("@FirmaID", My.Settings.Prg_SystemAktivFirma)
            da.Fill(dtSmetkat)
            conn1.Close()
            DataNalog = Date.Today
            ' The value date is computed as in form 62: tomorrow, moved past Saturday and then
            ' Sunday, so a Friday run gives Monday.
            Dim Data83 As Date = DataNalog.AddDays(1)
            ' TOKA KJO DO JETE DATA E PEGSES SE TATIMEVE
            If Data83.DayOfWeek = DayOfWeek.Saturday Then
                Data83 = Data83.AddDays(1)
            End If
            If Data83.DayOfWeek = DayOfWeek.Sunday Then
                Data83 = Data83.AddDays(1)
            End If

            ' The request ID is taken once before the account loop. Lines from every PREPD account
            ' share it, and slogr keeps counting across them.
            BaranjeID = baranjeinsert(My.Settings.Prg_SystemAktivFirma, DataNalog)
            Dim slogr As Integer
            slogr = 1

            For k As Integer = 0 To dtSmetkat.Rows.Count - 1
                ' Option Compare Text makes this match ignore case. PRPIO, PRZO, PRDZO, PRVRB and
                ' PRPD rows do nothing, and so does any other PR code that has no Case. Only PREPD
                ' produces lines.
                Select Case dtSmetkat.Rows(k)(0)

                    Case "PRPIO"
                    Case "PRZO"
                    Case "PRDZO"
                    Case "PRVRB"
                    Case "PRPD"

                    Case "PREPD"
                        ' Grouping by PDD_Opstina gives one row per municipality, and column 22
                        ' holds its summed PDD_PddIznos. For example, amounts of 30 and 20 in one
                        ' municipality and 10 in another give two lines, for 50 and 10. The other
                        ' selected columns are not aggregated.
                        ds_query = "SELECT PDD_ID,PDD_Firma_ID,PDD_Firma_Ime,PDD_FDatumOD,PDD_FDatum_DO,PDD_FZirosmetka,PDD_FEDB,PDD_Femail,PDD_FKontakt,PDD_FZabeleshka,PDD_EMBG,PDD_Ime,PDD_Prezime,PDD_Opstina,PDD_NacinIsp,PDD_Transakciska,PDD_VidPDD,PDD_SubVIdPDD,PDD_PrihodDatum,PDD_Bruto,PDD_IznosPOdDan,PDD_Odbitoci,SUM(PDD_PddIznos),PDD_Neto,PDD_FID,PDD_Posto_PDD,PDD_Posto_Oslob  FROM plt_epdd_pres WHERE PDD_FID = @NewFID GROUP BY plt_epdd_pres.PDD_Opstina ;"


                        Dim dtPresFPR As New DataTable
                        Try
                            ' conn1 was only closed after the account read, not disposed, so it
                            ' can be opened again here for each PREPD account.
                            conn1.Open()
                            dtPresFPR.Clear()
                            Dim da_dtPresFPR As New MySqlDataAdapter(ds_query, conn1)
                            da_dtPresFPR.SelectCommand.Parameters.AddWithValue("@NewFID", If(NewFID, ""))
                            da_dtPresFPR.Fill(dtPresFPR)
                            conn1.Close()
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        Finally
                            conn1.Close()
                        End Try
                        If dtPresFPR.Rows.Count > 0 Then
                            ' Unlike form 62, no row is skipped. Every municipality row becomes a
                            ' line, whatever its summed amount.
                            For i As Integer = 0 To dtPresFPR.Rows.Count - 1

                                ' Per-line values come from account row k: PrihodnaSifra is the
                                ' konto, ZiroSmetka and Primatel are the recipient, RashodnaSifra
                                ' is the recipient konto, PodPrograma is the program and Smetki_ID
                                ' is SmetkaID. The recipient subaccount joins UplatSmetka1, the
                                ' row's PDD_Opstina and UplatSmetka3, so parts A, B and C give
                                ' ABC. The Edb is the company's EDB.
                                Insert_Nalog(My.Settings.Prg_SystemAktivFirma, _
                                           BaranjeID, _
                                           DataNalog, _
                                           Data83, _
                                           "70", _
                                           2, _
                                           slogr, _
                                           TrzSmetka, _
                                           Price1, _
                                           dtSmetkat.Rows(k)(7), _
                                           Programa, _
                                           Folio, _
                                           "000000", _
                                           dtPresFPR.Rows(i)(22), _
                                           dtSmetkat.Rows(k)(2), _
                                           dtSmetkat.Rows(k)(1), _
                                           (dtSmetkat.Rows(k)(4) & dtPresFPR.Rows(i)(13) & dtSmetkat.Rows(k)(6)), _
                                           dtSmetkat.Rows(k)(8), _
                                           dtSmetkat.Rows(k)(14), _
                                           Folio, _
                                           "70", _
                                           3, _
                                            EDB, _
                                           Data83, _
                                            dtSmetkat.Rows(k)(15), _
                                           Emri_Firms, _
                                           Emri_Firms, _
                                           Mesto, _
                                           Mesto, _
                                           Folio, _
                                           dtSmetkat.Rows(k)(1), _
                                           Folio)

                                ' Advances once per written line.
                                slogr = slogr + 1
                            Next
                        End If
                End Select

            Next

            ' Reached only if nothing above threw into the outer Catch. The dialog opens once,
            ' after all accounts are processed, with Data83 as the value date.
            Dim ef_ProslediF As New plt_Buxhet_elkNalozi
            ef_ProslediF.Par_TipObrazec = "70"
            ef_ProslediF.Par_Baranje = BaranjeID
            ef_ProslediF.Par_Firma = My.Settings.Prg_SystemAktivFirma
            ef_ProslediF.Par_llojforme = "Update"
            ef_ProslediF.Par_Data = DataNalog
            ef_ProslediF.Par_DataValuta = Data83
            ef_ProslediF.ShowDialog()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
#End Region

End Class
