' Writes and reads accounting and stock data in a MySQL database. One routine inserts a row into
' mat_findok. Three routines run the saldo stored procedures for an account, optionally with a
' date range and a sub-account. One looks up a customer and fills shared variables such as
' KupuvacEmri and Kupuvac_ID, and two drop and rebuild the same in-memory table art_zaliha with
' yearly stock balances, so whichever of those two runs last sets its contents. Database failures
' are shown in a message box with the exception text and not rethrown, except in the table rebuild
' that opens the per-sales-point stock routine.
Option Compare Text
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports BarcodeLib.Barcode
Imports MySql.Data.MySqlClient
Imports ecr

Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Partial Module Funkcionet_Perbashketa


    ''' <summary>
    ''' Inserts one row into mat_findok from the 24 arguments. Each argument is bound by a named
    ''' parameter to the column of the same name, so no value is concatenated into the SQL text.
    ''' Amounts are stored exactly as passed, and nothing here derives totals, margins or VAT from
    ''' each other. The caller must therefore supply consistent figures for the 5, 18 and 0 column
    ''' groups.
    ''' </summary>
    Sub _Insert_Fin_Dok_IN(ByVal _TipDok As String, ByVal _BrDok As Double, _
                                  ByVal _DataDok As Date, ByVal _KontoPr1 As String, _
                                  ByVal _KontoPr2 As String, ByVal _Dobavuvac As Double, _
                                  ByVal _BrFakturaVlez As String, ByVal _IznosSoDDV As Double, ByVal _Iznos5DDV As Double, _
                                 ByVal _Iznos18DDV As Double, ByVal _IznosBezDDV As Double, _
                                 ByVal _5_Marza As Double, ByVal _5_ProdVred As Double, ByVal _5_DDV As Double, _
                                 ByVal _5_Vkupno As Double, _
                                 ByVal _18_Marza As Double, ByVal _18_ProdVred As Double, ByVal _18_DDV As Double, _
                                 ByVal _18_Vkupno As Double, ByVal _0_Marza As Double, ByVal _0_ProdVred As Double, _
                                 ByVal _0_DDV As Double, ByVal _0_Vkupno As Double, ByVal _FID As String)

        Try
            ' Using disposes the connection when the block exits, including when an exception
            ' jumps to the Catch below.
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand
            Dim params As String = "INSERT INTO mat_findok ( Mat_FinDok_TipDok,Mat_FinDok_BrDok,Mat_FinDok_DataDok,Mat_FinDok_KontoPr1,Mat_FinDok_KontoPr2,Mat_FinDok_Dobavuvac,Mat_FinDok_BrFakturaVlez,Mat_FinDok_IznosSoDDV,Mat_FinDok_Iznos5DDV,Mat_FinDok_Iznos18DDV,Mat_FinDok_IznosBezDDV,Mat_FinDok_5_Marza,Mat_FinDok_5_ProdVred,Mat_FinDok_5_DDV,  Mat_FinDok_5_Vkupno, Mat_FinDok_18_Marza, Mat_FinDok_18_ProdVred, Mat_FinDok_18_DDV, Mat_FinDok_18_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, Mat_FinDok_0_DDV, Mat_FinDok_0_Vkupno, Mat_FinDok_FID  )  VALUES (  @Mat_FinDok_TipDok,@Mat_FinDok_BrDok,@Mat_FinDok_DataDok,@Mat_FinDok_KontoPr1,@Mat_FinDok_KontoPr2,@Mat_FinDok_Dobavuvac,@Mat_FinDok_BrFakturaVlez,@Mat_FinDok_IznosSoDDV,@Mat_FinDok_Iznos5DDV,@Mat_FinDok_Iznos18DDV,@Mat_FinDok_IznosBezDDV,@Mat_FinDok_5_Marza,@Mat_FinDok_5_ProdVred,@Mat_FinDok_5_DDV,  @Mat_FinDok_5_Vkupno, @Mat_FinDok_18_Marza, @Mat_FinDok_18_ProdVred, @Mat_FinDok_18_DDV, @Mat_FinDok_18_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, @Mat_FinDok_0_DDV, @Mat_FinDok_0_Vkupno, @Mat_FinDok_FID  ) "

            CONN.Open()
            With CMD
                .CommandText = params
                .Connection = CONN
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", _TipDok)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", _BrDok)
                ' The date is sent as a yyyy-MM-dd string, so any time-of-day part of _DataDok is
                ' dropped; a value at 15:30 on some day is stored as that day alone.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(_DataDok, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", _KontoPr1)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", _KontoPr2)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", _Dobavuvac)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", _BrFakturaVlez)

                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", _IznosSoDDV)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", _Iznos5DDV)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", _Iznos18DDV)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", _IznosBezDDV)

                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", _5_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", _5_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_5_DDV", _5_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", _5_Vkupno)

                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", _18_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", _18_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_18_DDV", _18_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", _18_Vkupno)

                .Parameters.AddWithValue("@Mat_FinDok_0_Marza", _0_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", _0_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_0_DDV", _0_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", _0_Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_FID", _FID)


                ' One execution inserts exactly one row, and the affected-row count it returns is
                ' ignored.
                .ExecuteNonQuery()
            End With
            CONN.Close()
            End Using
        Catch ex As Exception
            ' The exception is shown and swallowed, so the caller cannot tell from this method
            ' whether the row was written.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub krijosaldo(ByVal kontoja As String)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CommandSaldo As New MySqlCommand
            conn.Open()
            With CommandSaldo
                .Connection = conn
                .CommandText = "saldonew"
                ' With CommandType.StoredProcedure, CommandText is taken as a procedure name
                ' rather than SQL, and the added parameters become the procedure's arguments.
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("@kontoja", kontoja)
                ' Input is already the direction of a parameter created by AddWithValue; setting
                ' it only states the intent.
                .Parameters("@kontoja").Direction = ParameterDirection.Input
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works like krijosaldo but calls saldonew_oddo with a date window. Both bounds are sent as
    ''' yyyy-MM-dd strings, so only the day part of _OdDatum and _DoDatum reaches the procedure.
    ''' </summary>
    Sub krijosaldo_ODDO(ByVal kontoja As String, ByVal _OdDatum As Date, ByVal _DoDatum As Date)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CommandSaldo As New MySqlCommand
            conn.Open()
            With CommandSaldo
                .Connection = conn
                .CommandText = "saldonew_oddo"
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("@kontoja", kontoja)
                .Parameters.AddWithValue("@Datum_Od", Format(_OdDatum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Datum_Do", Format(_DoDatum, "yyyy-MM-dd"))

                .Parameters("@kontoja").Direction = ParameterDirection.Input
                .Parameters("@Datum_Od").Direction = ParameterDirection.Input
                .Parameters("@Datum_Do").Direction = ParameterDirection.Input
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the sub-account kontoja_sub as a fourth input and calls saldonew_oddo_sub. The
    ''' arguments arrive in the order account, sub-account, from date, to date, but they are bound
    ''' by parameter name.
    ''' </summary>
    Sub krijosaldo_ODDO_SUB(ByVal kontoja As String, kontoja_sub As String, ByVal _OdDatum As Date, ByVal _DoDatum As Date)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CommandSaldo As New MySqlCommand
            conn.Open()
            With CommandSaldo
                .Connection = conn
                .CommandText = "saldonew_oddo_sub"
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("@kontoja", kontoja)
                .Parameters.AddWithValue("@kontoja_Sub", kontoja_sub)
                .Parameters.AddWithValue("@Datum_Od", Format(_OdDatum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Datum_Do", Format(_DoDatum, "yyyy-MM-dd"))

                .Parameters("@kontoja").Direction = ParameterDirection.Input
                .Parameters("@kontoja_Sub").Direction = ParameterDirection.Input
                .Parameters("@Datum_Od").Direction = ParameterDirection.Input
                .Parameters("@Datum_Do").Direction = ParameterDirection.Input
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Loads one customer into the shared variables KupuvacEmri, KupuvacAdresa, KupuvacMesto,
    ''' Kupuvac_Max_Zaostanat_dolg, Kupuvac_ID, Kupuvac_Rabat and Kupuvac_Email. It first matches
    ''' Kontoja against the account column chosen by My.Settings.Prg_Fin_Subanalitika. If that gives
    ''' no usable ID, it retries with Kontoja as a Klient_ID, so callers may pass either an account
    ''' code or an ID.
    ''' </summary>
    Sub MeriteDhenat_Kupuvac(Kontoja As String)
        Dim StrSQL As String
        Dim dt As DataTable
        ' Setting 0 matches on Klient_Konto, and any other value matches on Klient_Konto_Sub. Both
        ' queries select the same nine columns in the same order, which the index-based reads
        ' below rely on.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            StrSQL = " SELECT " & _
                       "klient.Klient_Emri, " & _
                       "klient.Klient_Vendi, " & _
                       "klient.Klient_Tel, " & _
                       "klient.Klient_Rruga, " & _
                       "klient.Klient_RrugaNr, " & _
                       "klient.Klient_Pobaruva, " & _
                       "Klient_ID, " & _
                       "klient.Klient_perqindja, " & _
                       "klient.Klient_Email " & _
                       "FROM " & _
                       "klient " & _
                       "WHERE  klient.Klient_Konto = @Kontoja "
        Else
            StrSQL = "SELECT klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, Klient_Pobaruva, Klient_ID, klient.Klient_perqindja, klient.Klient_Email " & _
                       "FROM klient " & _
                       "WHERE klient.Klient_Konto_Sub = @Kontoja"


        End If
        ' Resetting first means that when no single row matches, callers see blanks and zeros
        ' instead of the previous customer's data.
        KupuvacEmri = ""
        KupuvacAdresa = ""
        KupuvacMesto = ""
        Kupuvac_Max_Zaostanat_dolg = 0
        Kupuvac_ID = 0
        Kupuvac_Rabat = 0
        Kupuvac_Email = ""
        dt = New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            dt.Clear()
            da = New MySqlDataAdapter(StrSQL, conn)
            ' If() turns a Nothing Kontoja into an empty string, so the parameter always carries a
            ' value.
            da.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            da.Fill(dt)
            conn.Close()
            ' Only exactly one match fills the variables. Zero rows, or several customers sharing
            ' the account, leave the reset values, and that in turn sends control to the ID lookup
            ' below.
            If dt.Rows.Count = 1 Then

                ' Column positions follow the SELECT list: 0 Klient_Emri, 1 Klient_Vendi, 3
                ' Klient_Rruga, 4 Klient_RrugaNr, 5 Klient_Pobaruva, 6 Klient_ID, 7
                ' Klient_perqindja, 8 Klient_Email. Index 2, Klient_Tel, is selected but never
                ' read. Each DBNull becomes "" or 0.
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    KupuvacEmri = ""
                Else
                    KupuvacEmri = dt.Rows(0).Item(0)
                End If
                If IsDBNull(dt.Rows(0).Item(3)) Then
                    KupuvacAdresa = ""
                Else
                    KupuvacAdresa = dt.Rows(0).Item(3)
                End If
                If IsDBNull(dt.Rows(0).Item(4)) Then
                Else
                    ' Klient_RrugaNr is appended after a space only when it is not null. For
                    ' example, "Main" and "12" give "Main 12", while a null street with number
                    ' "12" gives " 12" with a leading space.
                    KupuvacAdresa = KupuvacAdresa & " " & dt.Rows(0).Item(4)
                End If
                If IsDBNull(dt.Rows(0).Item(1)) Then
                    KupuvacMesto = ""
                Else
                    KupuvacMesto = dt.Rows(0).Item(1)
                End If
                If IsDBNull(dt.Rows(0).Item(5)) Then
                    Kupuvac_Max_Zaostanat_dolg = 0
                Else
                    Kupuvac_Max_Zaostanat_dolg = dt.Rows(0).Item(5)
                End If
                If IsDBNull(dt.Rows(0).Item(6)) Then
                    Kupuvac_ID = 0
                Else
                    Kupuvac_ID = dt.Rows(0).Item(6)
                End If
                If IsDBNull(dt.Rows(0).Item(7)) Then
                    Kupuvac_Rabat = 0
                Else
                    Kupuvac_Rabat = dt.Rows(0).Item(7)
                End If
                If IsDBNull(dt.Rows(0).Item(8)) Then
                    Kupuvac_Email = ""
                Else
                    Kupuvac_Email = dt.Rows(0).Item(8)
                End If
            End If
            ' Kupuvac_ID is still 0 both when nothing matched and when the matched row had a null
            ' or zero Klient_ID; either case reaches the second lookup.
            If Kupuvac_ID = 0 Then
                ' A String compared with Nothing is also true for an empty string, so this branch
                ' covers both a missing and an empty code and just reapplies the reset values.
                If Kontoja = Nothing Or Kontoja = "" Then
                    KupuvacEmri = ""
                    KupuvacAdresa = ""
                    KupuvacMesto = ""
                    Kupuvac_Max_Zaostanat_dolg = 0
                    Kupuvac_ID = 0
                    Kupuvac_Rabat = 0
                    Kupuvac_Email = ""
                Else
                    ' The retry reads Kontoja as a customer ID; a code "57" that matched no
                    ' account finds the customer whose Klient_ID is 57.
                    StrSQL = "SELECT Klient_Emri, Klient_Vendi, Klient_Tel, Klient_Rruga, Klient_RrugaNr, Klient_Pobaruva, Klient_ID, Klient_perqindja, Klient_Email FROM klient WHERE Klient_ID = @Kontoja"
                    ' Fill appends to the existing table, so clearing the rows first keeps the
                    ' count check below from seeing rows from the first query.
                    dt.Rows.Clear()
                    ' The connection closed after the first query is reopened here. It is still
                    ' inside the Using block, so it is disposed when that block ends.
                    conn.Open()
                    da = New MySqlDataAdapter(StrSQL, conn)
                    da.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
                    da.Fill(dt)
                    conn.Close()
                    If dt.Rows.Count = 1 Then
                        If IsDBNull(dt.Rows(0).Item(0)) Then
                            KupuvacEmri = ""
                        Else
                            KupuvacEmri = dt.Rows(0).Item(0)
                        End If
                        If IsDBNull(dt.Rows(0).Item(3)) Then
                            KupuvacAdresa = ""
                        Else
                            KupuvacAdresa = dt.Rows(0).Item(3)
                        End If
                        If IsDBNull(dt.Rows(0).Item(4)) Then
                        Else
                            KupuvacAdresa = KupuvacAdresa & " " & dt.Rows(0).Item(4)
                        End If
                        If IsDBNull(dt.Rows(0).Item(1)) Then
                            KupuvacMesto = ""
                        Else
                            KupuvacMesto = dt.Rows(0).Item(1)
                        End If
                        If IsDBNull(dt.Rows(0).Item(5)) Then
                            Kupuvac_Max_Zaostanat_dolg = 0
                        Else
                            Kupuvac_Max_Zaostanat_dolg = dt.Rows(0).Item(5)
                        End If
                        If IsDBNull(dt.Rows(0).Item(6)) Then
                            Kupuvac_ID = 0
                        Else
                            Kupuvac_ID = dt.Rows(0).Item(6)
                        End If
                        If IsDBNull(dt.Rows(0).Item(7)) Then
                            Kupuvac_Rabat = 0
                        Else
                            Kupuvac_Rabat = dt.Rows(0).Item(7)
                        End If
                        If IsDBNull(dt.Rows(0).Item(8)) Then
                            Kupuvac_Email = ""
                        Else
                            Kupuvac_Email = dt.Rows(0).Item(8)
                        End If
                    End If

                End If
            End If
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds art_zaliha with the yearly stock of every active work unit, but only when
    ''' My.Settings.Prg_Zaliha_Kasa is 1. Otherwise it does nothing, and any existing art_zaliha
    ''' stays as it is. The year is the configured working year in KNIG mode and the year of datum
    ''' otherwise.
    ''' </summary>
    Sub _Krijo_Zaliha_Art(ByVal Prodmesto As String, ByVal datum As Date)
        If My.Settings.Prg_Zaliha_Kasa = 1 Then
            Dim _Godina As String = ""

            ' Under Option Compare Text this comparison ignores case, so "knig" also selects the
            ' working year.
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                _Godina = My.Settings.Prg_Rabotna_Godina
            Else
                _Godina = datum.Year.ToString
            End If
            Try
                Using conn As New MySqlConnection(My.Settings.DBConnStr)

                Dim CMD As New MySqlCommand

                ' The table is dropped and recreated on every call, so its rows always come from
                ' this run alone. ENGINE=MEMORY keeps it in server memory, where its contents do
                ' not survive a MySQL restart. Both statements travel in one command text, split
                ' by semicolons, and run in a single ExecuteNonQuery.
                Dim newParams As String = " DROP TABLE IF EXISTS `art_zaliha`;" & _
                                             "CREATE TABLE `art_zaliha` (" & _
                                               "`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT," & _
                                               "`Zaliha_PrMesto` double DEFAULT '0'," & _
                                               "`Zaliha_Sifra` varchar(6) DEFAULT ''," & _
                                               "`Zaliha_Kol` double DEFAULT '0'," & _
                                               "PRIMARY KEY (`Zaliha_ID`)" & _
                                             ") ENGINE=MEMORY DEFAULT CHARSET=utf8; "

                conn.Open()
                With CMD
                    .CommandText = newParams
                    .Connection = conn

                    .ExecuteNonQuery()
                End With
                conn.Close()


                'po super-objekti
                Dim qtyasasd As String = "SELECT njesia_pune.NjesiaPune_Konto FROM njesia_pune WHERE NjesiaPune_delete =  0"

                Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

                Dim dt2 As DataTable
                dt2 = New DataTable
                ' The sales points are the NjesiaPune_Konto values of njesia_pune rows with
                ' NjesiaPune_delete = 0. Each one drives one insert below, and an empty list
                ' leaves art_zaliha empty.
                conn.Open()
                dt2.Clear()
                da = New MySqlDataAdapter(qtyasasd, conn)
                da.Fill(dt2)
                conn.Close()
                Dim I As Integer
                If dt2.Rows.Count > 0 Then
                    For I = 0 To dt2.Rows.Count - 1
                        ' Stock per sales point and item code is incoming quantity minus outgoing
                        ' quantity from both mat_stavki_out and mat_stavki_out_kasa, within the
                        ' year and excluding Usluga lines. For example, 10 in, 3 out and 2 out
                        ' through the cash table give 5, and an item with no incoming rows gets a
                        ' negative stock. UNION ALL is needed because plain UNION would merge an
                        ' out row and a cash row with equal place, code and quantity into one,
                        ' counting that quantity once. Rows with a null place or code are dropped.
                        newParams = " INSERT into art_Zaliha (Zaliha_PrMesto, Zaliha_Sifra, Zaliha_Kol) " _
                           & " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA FROM " _
                           & " ( SELECT Mat_ST_IN_Pr1                 AS PRODMESTO, Mat_ST_IN_Sifra           as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , 0                                 as QTYOUT" _
                           & " FROM mat_stavki_in        where DATE(Mat_ST_IN_Datum)           BETWEEN @Datum_Od AND @Datum_Do  AND Mat_St_In_Usluga = 0           GROUP BY Mat_ST_IN_Sifra ," _
                           & "          Mat_ST_IN_Pr1 " _
                           & " UNION ALL " _
                           & "  SELECT Mat_Stavki_Out_ProdMesto      AS PRODMESTO, Mat_Stavki_Out_Sifra      as IDs, 0                   as QTYIN, sum(Mat_Stavki_Out_Kolicina)       as QTYOUT" _
                           & " FROM mat_stavki_out       WHERE DATE(Mat_Stavki_Out_Datum)      BETWEEN @Datum_Od AND @Datum_Do  AND Mat_Stavki_Out_Usluga = 0      GROUP BY Mat_Stavki_Out_Sifra ," _
                           & "     Mat_Stavki_Out_ProdMesto  " _
                           & " UNION ALL " _
                           & "  SELECT Mat_Stavki_Out_Kasa_ProdMesto AS PRODMESTO, Mat_Stavki_Out_Kasa_Sifra as IDs, 0                   as QTYIN, Sum(Mat_Stavki_Out_Kasa_Kolicina)  as QTYOUT" _
                           & " FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN @Datum_Od AND @Datum_Do  AND Mat_Stavki_Out_Kasa_Usluga = 0 GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " _
                           & " ) AS a WHERE a.PRODMESTO = @PrMesto AND " _
                           & " a.PRODMESTO IS NOT NULL AND a.IDs IS NOT NULL GROUP BY a.PRODMESTO, a.IDs ORDER BY a.PRODMESTO , a.IDs ASC;"

                        conn.Open()
                        With CMD
                            .CommandText = newParams
                            .Connection = conn
                            ' CMD is reused for every unit, so clearing its parameters stops each
                            ' pass from adding a second set with the same names.
                            .Parameters.Clear()
                            ' The year string becomes a closed range from the first to the last
                            ' day of that year. Because each date column is wrapped in DATE(),
                            ' entries at any time on the last day still fall inside BETWEEN.
                            .Parameters.AddWithValue("@Datum_Od", _Godina & "-01-01")
                            .Parameters.AddWithValue("@Datum_Do", _Godina & "-12-31")
                            ' Only the sales point equal to the unit's konto is matched.
                            ' Konto "1" matches 1 only.
                            .Parameters.AddWithValue("@PrMesto", dt2.Rows(I).Item(0))
                            ' Each unit is inserted on a freshly opened connection. A failure on
                            ' one unit jumps to the Catch and leaves art_zaliha holding only the
                            ' units processed before it.
                            .ExecuteNonQuery()
                        End With
                        conn.Close()
                    Next
                End If
                End Using

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Runs the same stock calculation as _Krijo_Zaliha_Art but for the single sales point
    ''' Prodmesto, and without the Prg_Zaliha_Kasa check, so it always rebuilds art_zaliha. A
    ''' Nothing Prodmesto is sent as an empty string.
    ''' </summary>
    Sub _Krijo_Zaliha_Art_Sipas_Prod_mesto(ByVal Prodmesto As String, ByVal datum As Date)
        Dim _Godina As String = ""

        If My.Settings.Prg_llojProgrami = "KNIG" Then
            _Godina = My.Settings.Prg_Rabotna_Godina
        Else
            _Godina = datum.Year.ToString
        End If

        ' The drop and create run before the Try, so a failure there reaches the caller instead of
        ' a message box.
        Using conn As New MySqlConnection(My.Settings.DBConnStr)

        Dim CMD As New MySqlCommand

        Dim newParams As String = " DROP TABLE IF EXISTS `art_zaliha`;" & _
                                     "CREATE TABLE `art_zaliha` (" & _
                                       "`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT," & _
                                       "`Zaliha_PrMesto` double DEFAULT '0'," & _
                                       "`Zaliha_Sifra` varchar(6) DEFAULT ''," & _
                                       "`Zaliha_Kol` double DEFAULT '0'," & _
                                       "PRIMARY KEY (`Zaliha_ID`)" & _
                                     ") ENGINE=MEMORY DEFAULT CHARSET=utf8; "

        conn.Open()
        With CMD
            .CommandText = newParams
            .Connection = conn

            .ExecuteNonQuery()
        End With
        conn.Close()

        Try
            conn.Open()
            newParams = " INSERT into art_Zaliha (Zaliha_PrMesto, Zaliha_Sifra, Zaliha_Kol) " _
                      & " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA FROM " _
                      & " ( SELECT Mat_ST_IN_Pr1                 AS PRODMESTO, Mat_ST_IN_Sifra           as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , 0                                 as QTYOUT" _
                      & " FROM mat_stavki_in        where DATE(Mat_ST_IN_Datum)           BETWEEN @Datum_Od AND @Datum_Do  AND Mat_St_In_Usluga = 0           GROUP BY Mat_ST_IN_Sifra ," _
                      & "          Mat_ST_IN_Pr1 " _
                      & " UNION ALL " _
                      & "  SELECT Mat_Stavki_Out_ProdMesto      AS PRODMESTO, Mat_Stavki_Out_Sifra      as IDs, 0                   as QTYIN, sum(Mat_Stavki_Out_Kolicina)       as QTYOUT" _
                      & " FROM mat_stavki_out       WHERE DATE(Mat_Stavki_Out_Datum)      BETWEEN @Datum_Od AND @Datum_Do  AND Mat_Stavki_Out_Usluga = 0      GROUP BY Mat_Stavki_Out_Sifra ," _
                      & "     Mat_Stavki_Out_ProdMesto  " _
                      & " UNION ALL " _
                      & "  SELECT Mat_Stavki_Out_Kasa_ProdMesto AS PRODMESTO, Mat_Stavki_Out_Kasa_Sifra as IDs, 0                   as QTYIN, Sum(Mat_Stavki_Out_Kasa_Kolicina)  as QTYOUT" _
                      & " FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN @Datum_Od AND @Datum_Do  AND Mat_Stavki_Out_Kasa_Usluga = 0 GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " _
                      & " ) AS a WHERE a.PRODMESTO = @Prodmesto AND " _
                      & " a.PRODMESTO IS NOT NULL AND a.IDs IS NOT NULL GROUP BY a.PRODMESTO, a.IDs ORDER BY a.PRODMESTO , a.IDs ASC;"

            With CMD
                .CommandText = newParams
                .Connection = conn
                ' CMD carries no parameters from the table rebuild, so adding them here without a
                ' Clear leaves exactly one set.
                .Parameters.AddWithValue("@Datum_Od", _Godina & "-01-01")
                .Parameters.AddWithValue("@Datum_Do", _Godina & "-12-31")
                .Parameters.AddWithValue("@Prodmesto", If(Prodmesto, ""))
                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            ' Only the insert step reports through this message box, and by then art_zaliha has
            ' already been emptied by the rebuild.
            MsgBox(ex.ToString)
        End Try
        End Using
    End Sub


End Module
