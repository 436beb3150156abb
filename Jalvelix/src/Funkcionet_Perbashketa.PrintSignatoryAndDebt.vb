' Builds the Macedonian (MK) and Albanian (SQ) captions printed on documents, and reads and writes
' ledger amounts in the MySQL database. The two caption functions choose a string first by
' document type and then by the Prg_Print_Jazik setting, so an unknown type or language gives an
' empty string. _kthe_Print_Borxhin picks one of three balance queries from the program type and
' subanalytics settings. _Incizo_Nalog_stavka inserts one fin_stav row whose KontoKomplet and
' KonPlan_Anal_ID are the columns those balance queries filter and group on. Option Compare Text
' makes every = and Select Case string test in this file case-insensitive, so "fk" matches "FK"
' and "d" matches "D".
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Jalvelix.Modulet
Imports Telerik.Reporting.XmlSerialization.ComponentLoader
Imports Telerik.Reporting.Drawing

Partial Module Funkcionet_Perbashketa


    ''' <summary>
    ''' Returns the signature caption for a printed document, chosen by document type
    ''' (llojdokumenti) and then by the print language setting. For invoice-like types, the name
    ''' that Kthe_Emrin_Mbiemrin_Username gives for the current App_user_id goes on the last line of
    ''' the caption.
    ''' </summary>
    Public Function _kthe_Print_Potpisnikun(ByVal llojdokumenti As String) As String
        Dim Rezultati As String = ""

        ' FK, FKISP and FKMES each go through the same language and Prg_Nivo branches, so a change
        ' to one caption usually has to be made in all three places.
        Select Case llojdokumenti
            Case "FK"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        ' A Prg_Nivo of exactly 8 selects the longer caption with the extra
                        ' leading phrase. Any other value, including 0, selects the shorter one.
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    ' MKSQ stacks the Macedonian line, the Albanian line and the user name, each
                    ' on its own line, so the result is three lines long.
                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                End Select

            Case "FKISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar pëe nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                End Select

            Case "FKMES"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            Rezultati = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar pëe nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            Rezultati = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)

                        End If

                End Select

            ' ISP gives an empty caption in every language, so no signature text or user name is
            ' printed for it.
            Case "ISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = ""

                    Case "SQ"
                        Rezultati = ""

                    Case "MKSQ"
                        Rezultati = ""

                End Select
            ' StorFaktura gets a fixed signature label with no user name appended, unlike the
            ' invoice types above.
            Case "StorFaktura"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "Потпис,"

                    Case "SQ"
                        Rezultati = "Nënshkrimi"

                    Case "MKSQ"
                        Rezultati = "Потпис / Nënshkrimi"

                End Select
        End Select


        ' Stays "" when the document type or the Prg_Print_Jazik value matches none of the cases
        ' above.
        Return Rezultati
    End Function

    ''' <summary>
    ''' Returns the heading printed before the document number, chosen by document type (titulii)
    ''' and then by the print language. Unknown types or languages give "". Every MKSQ heading comes
    ''' back as two lines, Macedonian first.
    ''' </summary>
    Public Function _kthe_Print_Titullin(ByVal titulii As String) As String
        Dim Rezultati As String = ""

        Select Case titulii
            Case "FK"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "ФАКТУРА Бр."
                    Case "SQ"
                        Rezultati = "FATURA Nr."
                    Case "MKSQ"
                        ' In MKSQ mode the two language headings are joined with vbNewLine, so the
                        ' title field receives a two-line string.
                        Rezultati = "ФАКТУРА Бр.:" & vbNewLine & "FATURA Nr.:"
                End Select

            Case "FKMES"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "ФАКТУРА Бр."
                    Case "SQ"
                        Rezultati = "FATURA Nr."
                    Case "MKSQ"
                        Rezultati = "ФАКТУРА Бр." & vbNewLine & "FATURA Nr.:"
                End Select
            Case "ISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "ИСПРАТНИЦА Бр."
                    Case "SQ"
                        Rezultati = "FLETËDËRGESË Nr."
                    Case "MKSQ"
                        Rezultati = "ИСПРАТНИЦА Бр.:" & vbNewLine & "FLETDËRGESË Nr.:"
                End Select

            Case "FKISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "Фактура/Испратница Бр."
                    Case "SQ"
                        Rezultati = "Faturë/Fletdërgesë Nr.:"
                    Case "MKSQ"
                        Rezultati = "Фактура/Испратница Бр." & vbNewLine & "Faturë/Fletdërgesë Nr.:"
                End Select
            Case "StorFaktura"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "Сторно Фактура / книж. одобрение Бр."
                    Case "SQ"
                        Rezultati = "Storno Fatur Nr.:"
                    Case "MKSQ"
                        Rezultati = "Сторно Фактура / книж. одобрение Бр." & vbNewLine & "Storno Fatur Nr.:"

                End Select
            ' PovratnicaDob and PRENOS have headings here but no case in _kthe_Print_Potpisnikun,
            ' so their signature caption is always "".
            Case "PovratnicaDob"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "Повратница Бр.:"
                    Case "SQ"
                        Rezultati = "Kthim malli nga Blerësi Nr.:"
                    Case "MKSQ"
                        Rezultati = "Повратница Бр.:" & vbNewLine & "Kthim malli nga Blerësi Nr.:"
                End Select

            Case "PRENOS"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Rezultati = "Преносница Бр.:"
                    Case "SQ"
                        Rezultati = "Dërgesë Nr.:"
                    Case "MKSQ"
                        Rezultati = "Преносница бр.:" _
                                    & vbNewLine & "Dërgesë Nr.:"
                End Select
        End Select


        ' Returns "" if no document type and language pair matched.
        Return Rezultati
    End Function


    ''' <summary>
    ''' Returns a ledger balance as debits (Dolzi) minus credits (Pobaruva) for Klient_Id. How
    ''' Klient_Id is used depends on the program type: in DIC, DICX, BUTIK and RES it goes to
    ''' MeriteDhenat_Kupuvac, while in KNIG and OBVELIX it is used as an account prefix. Program
    ''' types outside these six fall through and give 0.
    ''' </summary>
    Public Function _kthe_Print_Borxhin(ByVal Klient_Id As String) As Double


        Dim rezultati As Double
        ' Selects the goods-movement (mat_promet) query. KNIG and OBVELIX use the finance tables
        ' in the ElseIf branch below.
        If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "BUTIK" Or My.Settings.Prg_llojProgrami = "RES" Then
            ' Must run before the query text is built, because the WHERE clause reads the
            ' module-level Kupuvac_ID and not the Klient_Id argument.
            MeriteDhenat_Kupuvac(Klient_Id)

            ' With no GROUP BY, this aggregate always yields exactly one row. When no mat_promet
            ' row matches the client and the listed MatProm_TipDok values, the SUMs are NULL. The
            ' LIKE patterns contain no wildcards, so each one acts as an equality test on the type
            ' code.
            Dim Komanda As String = "SELECT " & _
                    "(SUM(mat_promet.MatProm_Dolzi) - SUM(mat_promet.MatProm_Pobaruva)) " & _
                  "FROM " & _
                    "mat_promet " & _
             "WHERE mat_promet.MatProm_Klient_ID = " & Kupuvac_ID & _
             " AND (mat_promet.MatProm_TipDok LIKE '663550' " & _
                    "OR mat_promet.MatProm_TipDok LIKE '663660' " & _
              "OR mat_promet.MatProm_TipDok LIKE '663552' " & _
              " OR mat_promet.MatProm_TipDok LIKE '000005'" & _
              " OR mat_promet.MatProm_TipDok LIKE '663556');"
            Dim DtKartelaJson As DataTable
            DtKartelaJson = New DataTable
            Dim Dc As MySqlConnection = Nothing
            ' Any error here, whether on open or on fill, is caught and dropped, which leaves
            ' DtKartelaJson empty, so this branch then returns 0 and does not raise an error.
            Try
                Dc = New MySqlConnection(My.Settings.DBConnStr)
                Dc.Open()
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand
                DtKartelaJson.Clear()
                Dim da As New MySqlDataAdapter(Komanda, Dc)
                da.Fill(DtKartelaJson)
                Dc.Close()
            Catch ex As Exception
            Finally
                If Dc IsNot Nothing Then Dc.Close()
            End Try
            If DtKartelaJson.Rows.Count > 0 Then

                ' The NULL case covers a client with no matching movements, which returns 0. For
                ' example, debits of 1500 and credits of 400 give 1100.
                If IsDBNull(DtKartelaJson.Rows(0).Item(0)) = True Then
                    Return 0
                Else
                    ' The balance keeps its decimals.
                    Rezultati = CDbl(DtKartelaJson.Rows(0).Item(0))
                    Return Rezultati
                End If
            Else
                Rezultati = 0
                Return Rezultati
            End If


        ElseIf My.Settings.Prg_llojProgrami = "KNIG" Or My.Settings.Prg_llojProgrami = "OBVELIX" Then


            ' With subanalytics enabled, balances are grouped by the last six characters of the
            ' full account code. Otherwise they are grouped by analytic account ID.
            If My.Settings.Prg_Fin_Subanalitika = 1 Then


                ' Merges opening balances (fin_stav_presaldo) and postings (fin_stav) with UNION
                ' ALL, keeps only full account codes starting with the prefix, then sums them per
                ' six-character subkonto. Column 4 is Saldo. For example, prefix "1200" matches
                ' "1200123456" and "1200999999", which give subkontos "123456" and "999999".
                Dim Komanda As String = " SELECT TempTBL.subkonto, ( SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = TempTBL.subkonto AND Klient_Konto_Sub <> '' GROUP BY klient.Klient_Konto_Sub)," _
                    & vbTab & "sum(TempTBL.Fin_Stav_PocSaldo_Dolzi) AS Dolzi," _
                    & "sum(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Pobaruva, " _
                    & " SUM(TempTBL.Fin_Stav_PocSaldo_Dolzi)-SUM(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Saldo " _
                    & " FROM  ( ( " _
                    & " SELECT RIGHT(fin_stav_presaldo.Fin_Stav_PocSaldo_KontoKomplet,6) as subkonto, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva, fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid " _
                    & " FROM fin_stav_presaldo where fin_stav_presaldo.Fin_Stav_PocSaldo_KontoKomplet like @KontoPrefix " _
                    & " ) " _
                    & " UNION ALL " _
                    & " ( SELECT RIGHT(fin_stav.Fin_Stav_KontoKomplet,6) as subkonto, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, fin_stav.Fin_Stav_Datum_evid  " _
                    & " FROM fin_stav where fin_stav.Fin_Stav_KontoKomplet like @KontoPrefix " _
                    & " )) AS TempTBL " _
                    & " GROUP BY TempTBL.subkonto ORDER BY TempTBL.subkonto ASC ;"

                Dim DtKartelaJson As DataTable
                DtKartelaJson = New DataTable
                Dim Dc As MySqlConnection = Nothing
                Try
                    Dc = New MySqlConnection(My.Settings.DBConnStr)
                    Dc.Open()
                    Dim cmd As MySqlCommand
                    cmd = New MySqlCommand
                    DtKartelaJson.Clear()
                    Dim da As New MySqlDataAdapter(Komanda, Dc)
                    ' The trailing % turns Klient_Id into a starts-with match. An empty Klient_Id
                    ' becomes "%" and matches every account code.
                    da.SelectCommand.Parameters.AddWithValue("@KontoPrefix", Klient_Id & "%")
                    da.Fill(DtKartelaJson)
                    Dc.Close()
                Catch ex As Exception
                    ' Unlike the mat_promet branch, database errors here are rethrown to the
                    ' caller.
                    Throw
                Finally
                    If Dc IsNot Nothing Then Dc.Close()
                End Try

                If DtKartelaJson.Rows.Count > 0 Then

                    ' Item(0) is the subkonto, which is only NULL when a full account code is
                    ' NULL. The amount is read from Item(4), the Saldo column.
                    If IsDBNull(DtKartelaJson.Rows(0).Item(0)) = True Then
                        Return 0
                    Else
                        ' Only the first row is used, and ORDER BY ASC makes that the lowest
                        ' subkonto. In the "1200" example, the balance of "123456" is returned and
                        ' "999999" is ignored.
                        Rezultati = CDbl(DtKartelaJson.Rows(0).Item(4))
                        Return Rezultati
                    End If
                Else
                    Return 0
                End If
            Else
                ' Same merge of opening balances and postings, but grouped per analytic account ID
                ' and joined to konplan_anal. IDs without a matching konplan_anal.Anal_konto row
                ' are dropped from the result, and Saldo is column 4 again.
                Dim Komanda As String = "SELECT TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID , konplan_anal.Anal_Emri, sum(TempTBL.Fin_Stav_PocSaldo_Dolzi) as Dolzi, sum(TempTBL.Fin_Stav_PocSaldo_Pobaruva) as Pobaruva, SUM(TempTBL.Fin_Stav_PocSaldo_Dolzi) - SUM(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Saldo " _
                & " FROM  ((SELECT fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva, fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid FROM fin_stav_presaldo) " _
                & " UNION ALL " _
                & " (SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva , fin_stav.Fin_Stav_Datum_evid FROM fin_stav)) as TempTBL , konplan_anal " _
                & " WHERE TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto And  TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID like @KontoPrefix " _
                & " GROUP BY TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID " _
                & " ORDER BY TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID  ASC "

                Dim DtKartelaJson As DataTable
                DtKartelaJson = New DataTable
                Dim Dc As MySqlConnection = Nothing
                Try
                    Dc = New MySqlConnection(My.Settings.DBConnStr)
                    Dc.Open()
                    Dim cmd As MySqlCommand
                    cmd = New MySqlCommand
                    DtKartelaJson.Clear()
                    Dim da As New MySqlDataAdapter(Komanda, Dc)
                    da.SelectCommand.Parameters.AddWithValue("@KontoPrefix", Klient_Id & "%")
                    da.Fill(DtKartelaJson)
                    Dc.Close()
                Catch ex As Exception
                    Throw
                Finally
                    If Dc IsNot Nothing Then Dc.Close()
                End Try


                ' No row means no account ID starts with the prefix, or none of them has a
                ' konplan_anal entry, so the balance is 0.
                If DtKartelaJson.Rows.Count > 0 Then
                    If IsDBNull(DtKartelaJson.Rows(0).Item(0)) = True Then
                        Return 0
                    Else
                        ' As above, only the Saldo of the lowest matching analytic ID is returned,
                        ' with its decimals.
                        rezultati = CDbl(DtKartelaJson.Rows(0).Item(4))
                        Return rezultati
                    End If

                Else
                    Return 0
                End If

            End If
        End If


        ' Reached only when Prg_llojProgrami matches none of the six program types, and rezultati
        ' still holds its default of 0.
        Return rezultati

    End Function


    ''' <summary>
    ''' Inserts one posting row into fin_stav for document type tipnal, document number brnal and
    ''' line Nrrend. The amount is placed on the debit or credit side according to DP, and the full
    ''' account code is built from konto and Subkonto. This code does no duplicate check, so calling
    ''' it twice with the same arguments writes two rows.
    ''' </summary>
    Public Sub _Incizo_Nalog_stavka(ByVal tipnal As Integer, _
                                    ByVal tipnalemri As String, _
                                    ByVal brnal As Integer, _
                                    ByVal datumnal As Date, _
                                    ByVal Nrrend As Integer, _
                                    ByVal datumevd As Date, _
                                    ByVal konto As String, _
                                    ByVal Subkonto As String, _
                                    ByVal Opis As String, _
                                    ByVal iznos As Double, _
                                    ByVal DP As String, _
                                    ByVal Fidi As String, _
                                    ByVal mesec As Integer, _
                                    ByVal godina As Integer, _
                                    ByVal DatumValuta As String)


        ' Any failure, whether on open, parameter binding or insert, is passed on to the
        ' caller, and no row is written.
        Dim Dc As MySqlConnection = Nothing
        Try
            Dc = New MySqlConnection(My.Settings.DBConnStr)
            ' Both start at 0 and stay 0 unless DP is "D" or "P" (any letter case).
            Dim Debia As Double
            Dim Kredia As Double
            Dim Kontokomplet As String
            Dim Komanda As String = "INSERT INTO " _
                                    & "fin_stav ( " _
                                    & "Fin_Stav_tip_nal_ID, " _
                                    & "Fin_Stav_tip_nal_emri, " _
                                   & " Fin_Stav_Br_nalog, " _
                                   & "Fin_Stav_Nr_rend, " _
                                   & "Fin_Stav_Datum_nal, " _
                                   & " Fin_Stav_Datum_evid, " _
                                   & "Fin_Stav_KonPlan_Anal_ID, " _
                                   & "Fin_Stav_Opis, " _
                                   & "Fin_Stav_Dolzi, " _
                                   & "Fin_Stav_Pobaruva, " _
                                   & "Fin_Stav_Iznos, " _
                                   & " Fin_Stav_DP, " _
                                   & "Fin_Stav_pershkrim, " _
                                   & "Fin_Stav_User_ID, " _
                                   & "Fin_Stav_Datetime, " _
                                   & "Fin_Stav_SubAnal, " _
                                   & "Fin_Stav_KontoKomplet, " _
                                   & "Fin_Stav_Mesec , " _
                                   & "Fin_Stav_Godina, " _
                                   & "Fin_Stav_DatumValuta  " _
                                   & ")  " _
                                   & "VALUES (  " _
                                   & "@Fin_Stav_tip_nal_ID, " _
                                   & "@Fin_Stav_tip_nal_emri, " _
                                   & " @Fin_Stav_Br_nalog, " _
                                   & "@Fin_Stav_Nr_rend, " _
                                   & "@Fin_Stav_Datum_nal, " _
                                   & " @Fin_Stav_Datum_evid, " _
                                   & "@Fin_Stav_KonPlan_Anal_ID, " _
                                   & "@Fin_Stav_Opis, " _
                                   & "@Fin_Stav_Dolzi, " _
                                   & "@Fin_Stav_Pobaruva, " _
                                   & "@Fin_Stav_Iznos, " _
                                   & " @Fin_Stav_DP, " _
                                   & "@Fin_Stav_pershkrim, " _
                                   & "@Fin_Stav_User_ID, " _
                                   & "@Fin_Stav_Datetime, " _
                                   & "@Fin_Stav_SubAnal, " _
                                   & "@Fin_Stav_KontoKomplet, " _
                                   & "@Fin_Stav_Mesec, " _
                                   & "@Fin_Stav_Godina, " _
                                   & "@Fin_Stav_DatumValuta   " _
                                   & ") "


            ' "D" puts iznos in Dolzi and "P" puts it in Pobaruva. For any other DP, both sides
            ' stay 0, while Fin_Stav_Iznos and Fin_Stav_DP are still written as given.
            If DP = "D" Then
                Debia = iznos
                Kredia = 0
            ElseIf DP = "P" Then
                Debia = 0
                Kredia = iznos
            End If
            ' For example, konto "2200" with an empty Subkonto gives "2200999999", and with
            ' Subkonto "000123" it gives "2200000123". The subanalytic balance query takes
            ' RIGHT(...,6) of this value, so rows with no subkonto group under "999999".
            If NotNull(Subkonto, "") = "" Then
                Kontokomplet = konto & "999999"
            Else
                Kontokomplet = konto & Subkonto
            End If
            Dim StrData As String
            Dim ValidData As Boolean
            Dim dt As DateTime
            ' DatumValuta is parsed with the current culture and then stored as yyyy-MM-dd. A text
            ' that does not parse, including an empty one, leaves StrData as Nothing for the
            ' value-date parameter and does not raise an error.
            ValidData = Date.TryParse(DatumValuta, dt)
            If ValidData = True Then
                dt = DatumValuta
                StrData = Format(dt, "yyyy-MM-dd")
            Else
                StrData = Nothing
            End If

            ' The connection is opened only after every value is prepared, so a date parse does
            ' not run while it is held open.
            Dc.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            With cmd
                .CommandText = Komanda
                .Connection = Dc
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", Nrrend)
                ' The dates are sent as yyyy-MM-dd text and not as Date values, so the time part
                ' of datumnal and datumevd is dropped.
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", Format(datumnal, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", Format(datumevd, "yyyy-MM-dd"))
                ' KonPlan_Anal_ID receives konto alone, which is the column that the
                ' non-subanalytic balance query groups on.
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", Debia)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", Kredia)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                ' The user ID and the local timestamp come from settings and the machine clock,
                ' not from the caller.
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now(), "yyyy-MM-dd HH:mm:ss"))
                ' SubAnal stores Subkonto as passed, even when it is empty and KontoKomplet got
                ' the "999999" suffix.
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", Subkonto)
                .Parameters.AddWithValue("@Fin_Stav_KontoKomplet", Kontokomplet)
                .Parameters.AddWithValue("@Fin_Stav_Mesec", mesec)
                .Parameters.AddWithValue("@Fin_Stav_Godina", godina)
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", StrData)
                .ExecuteNonQuery()
            End With
            Dc.Close()
        Catch ex As Exception
            Throw
        Finally
            ' The Finally block closes the connection on every path, including after a failed open
            ' or insert, before the rethrown error leaves the method.
            If Dc IsNot Nothing Then Dc.Close()
        End Try


    End Sub


End Module
