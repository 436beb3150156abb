' Writes, flags and reads accounting and stock documents in a MySQL database, plus two small UI
' helpers: a tax-rate table and grid row numbers. One method inserts a single outgoing line row.
' Another adds a value to a settings table only when it is absent. A group sets an edit flag on
' every row of a document found by FID or by type and number, one reads that flag back, and others
' delete a document's rows or overwrite a paid amount. Each database method opens its own
' connection from My.Settings.DBConnStr, so calls share no state, but a change spread over several
' calls is not one transaction. Option Compare Text makes VB string comparisons in this file
' case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System
Imports TelerikReporting = Telerik.Reporting
Imports TelerikReportViewer = Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports System.Drawing.Printing
Imports BarcodeLib.Barcode
Imports System.Security.Cryptography
Imports UART
Imports System.Net.Sockets

Imports DunaComputers.Fiscal


Imports Infragistics.Win.UltraWinGrid

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Inserts one outgoing line row into mat_stavki_Out from 42 arguments. The argument names do
    ''' not always match their columns: Opisi goes to Mat_Stavki_Out_Opis, Out_OpisIsp to
    ''' Opis_Faktura and art_Paket to PaketKol. The signature lists Col_Serija before Col_Rok, while
    ''' the column order is the reverse; this works because binding is by parameter name. On any
    ''' error the message is shown and the caller is not told.
    ''' </summary>
    Public Sub Insert_Mat_Stavki_Out(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_Rok As Integer, ByVal Out_DatumDO As Date, _
                                        ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, _
                                        ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, _
                                        ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, _
                                        ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String _
                                    , ByVal art_Paket As Double, ByVal Out_Valuta As String, ByVal Out_Kurs As Double, ByVal Out_Dev_Cena As Double, ByVal Out_Dev_Iznos As Double, ByVal Out_Komercialist As String, ByVal Out_OpisIsp As String, ByVal Out_Col_Serija As String, ByVal Out_Col_Rok As String, ByVal Kupuvac_ID As Integer, ByVal Multioe As Integer)
        Try

            ' The Using block disposes the connection even when ExecuteNonQuery throws, before
            ' control reaches the Catch.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            ' SQL pairs the column list with the VALUES list by position, so an added or removed
            ' column must be changed at the same place in both lists. The AddWithValue calls below
            ' bind by name, so their order does not matter.
            sqlQuery = "INSERT INTO mat_stavki_Out ( " &
            "Mat_Stavki_Out_ProdMesto, " &
            "Mat_Stavki_Out_Kupuvac, " &
            "Mat_Stavki_Out_TipDok, " &
            "Mat_Stavki_Out_Datum, " &
            "Mat_Stavki_Out_Rok, " &
            "Mat_Stavki_Out_DatumDO, " &
            " Mat_Stavki_Out_BrDok, " &
            "Mat_Stavki_Out_BrFakt, " &
            "Mat_Stavki_Out_Clen32, " &
            "Mat_Stavki_Out_Rbr, " &
            "Mat_Stavki_Out_Sifra, " &
            "Mat_Stavki_Out_Naziv, " &
            " Mat_Stavki_Out_EdMera, " &
            "Mat_Stavki_Out_Kolicina, " &
            "Mat_Stavki_Out_CenaBezDDV, " &
            "Mat_Stavki_Out_CenaSoDDV, " &
            "Mat_Stavki_Out_RabatPos, " &
            "Mat_Stavki_Out_RabatDen, " &
            " Mat_Stavki_Out_ProCenaBezDDV, " &
            "Mat_Stavki_Out_ProCenaSoDDV, " &
            "Mat_Stavki_Out_IznosBezDDV, " &
            "Mat_Stavki_Out_IznosSoDDV, " &
            "Mat_Stavki_Out_PresDDV, " &
            "Mat_Stavki_Out_Usluga, " &
            " Mat_Stavki_Out_DDVStapka, " &
            "Mat_Stavki_Out_FID, " &
            "Mat_Stavki_Out_User, " &
            "Mat_Stavki_Out_DateTimeRec, " &
            "Mat_Stavki_Out_Opis, " &
            "Mat_Stavki_Out_Art_Opis, " &
            "Mat_Stavki_Out_GUI, " &
             " Mat_Stavki_Out_PaketKol, " &
             "Mat_Stavki_Out_Dev_Valuta, " &
             "Mat_Stavki_Out_Dev_Kurs, " &
             "Mat_Stavki_Out_Dev_Cena, " &
             "Mat_Stavki_Out_Dev_Iznos, " &
             "Mat_Stavki_Out_Komercialist, " &
             "Mat_Stavki_Out_Opis_Faktura, " &
             "Mat_Stavki_Out_Col_Rok, " &
            "Mat_Stavki_Out_Col_Serija, " &
            "Mat_Stavki_Out_Kupuvac_ID, " &
            "Mat_Stavki_Out_MultiOE   ) " & " VALUES (  " &
            "@Mat_Stavki_Out_ProdMesto, " &
            "@Mat_Stavki_Out_Kupuvac, " &
            "@Mat_Stavki_Out_TipDok, " &
            "@Mat_Stavki_Out_Datum, " &
            "@Mat_Stavki_Out_Rok, " &
            "@Mat_Stavki_Out_DatumDO, " &
            " @Mat_Stavki_Out_BrDok, " &
            "@Mat_Stavki_Out_BrFakt, " &
            "@Mat_Stavki_Out_Clen32, " &
            "@Mat_Stavki_Out_Rbr, " &
            "@Mat_Stavki_Out_Sifra, " &
            "@Mat_Stavki_Out_Naziv, " &
            " @Mat_Stavki_Out_EdMera, " &
            "@Mat_Stavki_Out_Kolicina, " &
            "@Mat_Stavki_Out_CenaBezDDV, " &
            "@Mat_Stavki_Out_CenaSoDDV, " &
            "@Mat_Stavki_Out_RabatPos, " &
            "@Mat_Stavki_Out_RabatDen, " &
            " @Mat_Stavki_Out_ProCenaBezDDV, " &
            "@Mat_Stavki_Out_ProCenaSoDDV, " &
            "@Mat_Stavki_Out_IznosBezDDV, " &
            "@Mat_Stavki_Out_IznosSoDDV, " &
            "@Mat_Stavki_Out_PresDDV, " &
            "@Mat_Stavki_Out_Usluga, " &
            " @Mat_Stavki_Out_DDVStapka, " &
            "@Mat_Stavki_Out_FID, " &
            "@Mat_Stavki_Out_User, " &
            "@Mat_Stavki_Out_DateTimeRec, " &
            "@Mat_Stavki_Out_Opis, " &
             "@Mat_Stavki_Out_Art_Opis, " &
             "@Mat_Stavki_Out_GUI " &
             ", @Mat_Stavki_Out_PaketKol, " &
             "@Mat_Stavki_Out_Dev_Valuta, " &
             "@Mat_Stavki_Out_Dev_Kurs, " &
             "@Mat_Stavki_Out_Dev_Cena, " &
             "@Mat_Stavki_Out_Dev_Iznos, " &
             "@Mat_Stavki_Out_Komercialist, " &
             "@Mat_Stavki_Out_Opis_Faktura, " &
             "@Mat_Stavki_Out_Col_Rok, " &
            "@Mat_Stavki_Out_Col_Serija, " &
            "@Mat_Stavki_Out_Kupuvac_ID, " &
            "@Mat_Stavki_Out_MultiOE  ) "

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' Datum is sent as text with the time of day, DatumDO as a date only, and
                ' DateTimeRec further down as an unformatted Date.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                ' Prices, discounts, amounts and the tax amount go through NUmDec2 with 5, while
                ' quantity, service, tax rate, package quantity and exchange rate go unchanged.
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 5))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PaketKol", art_Paket)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Kurs", Out_Kurs)
                ' The foreign-currency price and amount use 2 in NUmDec2 rather than the 5 used
                ' for the other prices.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", NUmDec2(Out_Dev_Cena, 2))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", NUmDec2(Out_Dev_Iznos, 2))
                ' Only these four text fields pass through NotNull; the other string arguments are
                ' bound exactly as given.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Out_OpisIsp, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Out_Col_Rok, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Out_Col_Serija, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Kupuvac_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", Multioe)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds vlera to the cmd_setting column named by tabela, unless that column already holds the
    ''' value. Any error is swallowed without a message, so the caller cannot tell whether the
    ''' insert happened.
    ''' </summary>
    Public Sub mbush_cmb_settings(ByVal tabela As String, ByVal vlera As String)

        Try
            ' Both inputs are trimmed first, so " abc" and "abc" are checked and stored as the
            ' same value.
            tabela = Trim(tabela)
            vlera = Trim(vlera)

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            conn.Open()
            ' tabela is joined into the SQL text as a column name, because a parameter can only
            ' carry a value. It must therefore be an existing column of cmd_setting, or the query
            ' fails and the error is silently dropped.
            Dim sqlQuery As String = "SELECT " & tabela & " FROM cmd_setting WHERE " & tabela & "=@vlera GROUP BY " & tabela & ";"
            Dim sqlCmd As New MySqlCommand
            Dim adp As New MySqlDataAdapter(sqlQuery, conn)
            adp.SelectCommand.Parameters.AddWithValue("@vlera", vlera)
            adp.Fill(Dt)
            conn.Close()

            ' Any matching row means the value is present. Exit Sub still leaves through the Using
            ' block, so the connection is disposed.
            If Dt.Rows.Count > 0 Then
                Exit Sub
            End If


            ' The new row sets only the tabela column; every other column of cmd_setting is left
            ' to the table's own defaults.
            sqlQuery = "INSERT INTO cmd_setting  (" & tabela & ") VALUES (@vlera);"


            With sqlCmd

                .CommandText = sqlQuery
                ' The same connection object, closed after the Fill, is opened again for the
                ' insert.
                conn.Open()
                .Connection = conn
                .Parameters.AddWithValue("@vlera", vlera)
                .ExecuteNonQuery()
                conn.Close()

            End With
            End Using

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the edit flag on every dispatch row sharing this FID, so the whole document changes
    ''' state at once. An FID with no rows changes nothing. Failures are shown to the user.
    ''' </summary>
    Public Sub _Ispratnica_Edit_mode(ByVal FID As String, ByVal ONOF As Byte)

        Try


            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String
            sqlQuery = "UPDATE mat_stavki_isprat_out SET Mat_Isprat_Out_Edit = @Mat_Isprat_Out_Edit WHERE Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID"
            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_Edit", ONOF)
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", FID)
                .ExecuteNonQuery()


            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same flag update for outgoing line rows by FID. Failures are shown to the user.
    ''' </summary>
    Public Sub _MatStavki_OUT_Edit_mode(ByVal FID As String, ByVal ONOF As Byte)

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE mat_stavki_out SET Mat_Stavki_Out_Edit = @Mat_Stavki_Out_Edit WHERE Mat_Stavki_Out_FID = @Mat_Stavki_Out_FID"

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_Edit", ONOF)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", FID)
                .ExecuteNonQuery()


            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same flag update for incoming line rows by FID. Failures are shown to the user.
    ''' </summary>
    Public Sub _MatStavki_IN_Edit_mode(ByVal FID As String, ByVal ONOF As Byte)

        Try


            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE mat_stavki_in SET Mat_ST_IN_Edit = @Mat_ST_IN_Edit WHERE Mat_ST_IN_FID = @Mat_ST_IN_FID"

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_ST_IN_Edit", ONOF)
                .Parameters.AddWithValue("@Mat_ST_IN_FID", FID)
                .ExecuteNonQuery()


            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same flag update for incoming finance documents by FID. Failures are shown to the user.
    ''' </summary>
    Public Sub _MatFinDok_IN_Edit_mode(ByVal FID As String, ByVal ONOF As Byte)
        Try


            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE mat_findok SET Mat_FinDok_Edit = @Mat_FinDok_Edit WHERE Mat_FinDok_FID = @Mat_FinDok_FID"

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_FinDok_Edit", ONOF)
                .Parameters.AddWithValue("@Mat_FinDok_FID", FID)
                .ExecuteNonQuery()


            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the edit flag on every mat_findok_out row of the FID, so the outgoing finance document
    ''' changes state as a whole. An FID with no rows changes nothing. Failures are shown to the
    ''' user.
    ''' </summary>
    Public Sub _MatFinDok_OUT_Edit_mode(ByVal FID As String, ByVal ONOF As Byte)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE mat_findok_out SET Mat_FinDok_Out_Edit = @Mat_FinDok_Out_Edit WHERE Mat_FinDok_Out_FID = @Mat_FinDok_Out_FID"

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_FinDok_Out_Edit", ONOF)
                .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FID)
                .ExecuteNonQuery()


            End With

            conn.Close()


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the edit flag on ledger rows keyed by document type and number rather than by FID.
    ''' Every row matching both values is updated. ONOF is an Integer here, unlike the Byte used by
    ''' the FID-based flag methods.
    ''' </summary>
    Public Sub _Fin_Stav_Edit_mode(ByVal BrDok As Integer, ByVal TipDok As Integer, ByVal ONOF As Integer)

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE fin_stav SET Fin_Stav_Edit = @Fin_Stav_Edit WHERE Fin_Stav_tip_nal_ID = @Fin_Stav_tip_nal_ID AND Fin_Stav_Br_nalog=@Fin_Stav_Br_nalog"

            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_Edit", ONOF)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", TipDok)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", BrDok)
                .ExecuteNonQuery()

            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reads back the edit flag of a ledger document. GROUP BY returns one row per distinct flag
    ''' value, so a value is returned only when all of the document's rows agree. Example: flags 1
    ''' and 1 give one group and the result is 1. Flags 0 and 1 give two groups, so the result falls
    ''' through to 0. A document with no rows also returns 0.
    ''' </summary>
    Public Function _Fin_Stav_Edit_mode_Chek(ByVal BrDok As Integer, ByVal TipDok As Integer) As Integer

        Try


            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            conn.Open()
            ' TipDok and BrDok are Integers, so joining them into the text can only add digits to
            ' the query.
            Dim sqlQuery As String = "SELECT  Fin_Stav_Edit FROM Fin_stav WHERE Fin_Stav_tip_nal_ID = " & TipDok & " AND Fin_Stav_Br_nalog = " & BrDok & " GROUP BY Fin_Stav_Edit;"
            Dim sqlCmd As New MySqlCommand

            Dim adp As New MySqlDataAdapter(sqlQuery, conn)
            adp.Fill(Dt)
            conn.Close()

            ' A NULL flag makes CInt throw, and the error is passed on to the caller.
            If Dt.Rows.Count = 1 Then
                Return CInt(Dt.Rows(0).Item(0))
            End If

            Return 0
            End Using

        Catch ex As Exception
            ' Unlike the other methods here, errors go back to the caller, and no message box is
            ' shown.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Builds a two-column table of tax rates (Double) and tax names (String) from llojtatimesh.
    ''' Rows are copied one by one into a table with fixed column types, so a rate that cannot
    ''' convert to Double throws. Any error is swallowed and the table comes back holding the rows
    ''' added before it, possibly none.
    ''' </summary>
    Public Function DT_Tatime() As DataTable
        Dim Dtx As New DataTable
        Dtx.Columns.Add("Tatimi", GetType(Double))
        Dtx.Columns.Add("TatimiEmri", GetType(String))

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            conn.Open()
            Dim sqlQuery As String = "SELECT  Tatim_Perqin, Tatim_Emri FROM llojtatimesh;"
            Dim sqlCmd As New MySqlCommand

            Dim adp As New MySqlDataAdapter(sqlQuery, conn)
            adp.Fill(Dt)
            conn.Close()
            Dim i As Integer
            If Dt.Rows.Count > 0 Then
                For i = 0 To Dt.Rows.Count - 1
                    Dtx.Rows.Add(Dt.Rows(i).Item(0), Dt.Rows(i).Item(1))
                Next
            End If

            Return Dtx
        Catch ex As Exception

        End Try
        Return Dtx

    End Function

    ''' <summary>
    ''' Writes 1-based numbers into the row headers, for example "1" to "12" for twelve rows. The
    ''' numbers are fixed text taken from row.Index at call time, so after rows are added, removed
    ''' or sorted the method must be called again to renumber them.
    ''' </summary>
    Friend Sub setRowNumber(ByVal dgv As DataGridView)

        For Each row As DataGridViewRow In dgv.Rows
            row.HeaderCell.Value = (row.Index + 1).ToString()
            row.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        ' Widens the header column to fit the longest number, so going from 99 to 100 rows makes
        ' room for a third digit.
        dgv.AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)

    End Sub

    ''' <summary>
    ''' Deletes every Fin_Stav row whose description column equals the given FID. This assumes the
    ''' description of those ledger rows holds the FID string. A value that matches no row deletes
    ''' nothing.
    ''' </summary>
    Public Sub Delete_Nagol_Old(ByVal FistavFID As String)

        Dim sqlQuery As String = " DELETE FROM Fin_Stav  WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim sqlCmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With sqlCmd
                .CommandText = sqlQuery
                .Connection = conn

                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)

                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every mat_findok_out row of the FID. Nothing is deleted if no row matches, and
    ''' failures are shown to the user.
    ''' </summary>
    Public Sub Delete_Findok_OUT_Old(ByVal FistavFID As String)
        Dim sqlQuery As String = " DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID=@Mat_FinDok_Out_FID"
        Dim sqlCmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With sqlCmd
                .CommandText = sqlQuery
                .Connection = conn

                .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FistavFID)

                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every mat_findok row of the FID, the incoming counterpart of Delete_Findok_OUT_Old.
    ''' Failures are shown to the user.
    ''' </summary>
    Public Sub Delete_Findok_IN_Old(ByVal FistavFID As String)
        Dim sqlQuery As String = " DELETE FROM mat_findok  WHERE Mat_FinDok_FID=@Mat_FinDok_FID;"
        Dim sqlCmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With sqlCmd
                .CommandText = sqlQuery
                .Connection = conn

                .Parameters.AddWithValue("@Mat_FinDok_FID", FistavFID)

                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the paid amount on every incoming line row of the FID rather than adding to it.
    ''' The caller must pass the running total, not a single payment. The amount is Integer, so any
    ''' fraction is lost before it arrives. Failures are shown to the user.
    ''' </summary>
    Public Sub _Incizo_Uplata_Vlezna_Faktura(ByVal FID As String, ByVal Iznos As Integer)

        Try


            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "UPDATE mat_stavki_in SET Mat_ST_IN_PlatenoIznos = @Mat_ST_IN_PlatenoIznos " & _
                        " WHERE Mat_ST_IN_FID = @Mat_ST_IN_FID "


            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_ST_IN_PlatenoIznos", Iznos)
                ' Rows are matched by FID alone, so an FID with no incoming line rows changes
                ' nothing and raises no error.
                .Parameters.AddWithValue("@Mat_ST_IN_FID", FID)

                .ExecuteNonQuery()


            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Module
