' Holds the validation and data-access helpers of the MatEX_Prodazba_Izlezni_Fakturi_Stavki form:
' a check of the DG grid and description box, single-statement MySQL commands against
' mat_stavki_out, mat_stavki_isprat_out, mat_nivelacija and mat_promet, and a loader that refills
' DG from stored rows. Each command helper opens its own connection from My.Settings.DBConnStr,
' binds its keys as parameters, runs once and shows any exception in a message box instead of
' rethrowing. As a result, the helpers share no transaction and callers get no failure signal.
' Par_Kupuvac, Par_VetUsluga and Par_MultiOE are form state that must be set before the helpers
' that read them run. Option Compare Text makes the string tests below case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The save button does no work of its own; it calls _F9.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Snimi.Click
        _F9()
    End Sub

    ''' <summary>
    ''' Returns False as soon as a cell holding "Infinity", "NaN" or "-Infinity" is found, tinting
    ''' that cell; cells visited before it are reset to white and cells after it keep their old
    ''' color. Only columns 0 to Count-19 are checked, so the last 18 columns are skipped; with 38
    ''' columns ic runs 0 to 19, and with fewer than 19 columns no cell is checked at all.
    ''' </summary>
    Public Function Kontrollo() As Boolean
        Dim value As String

        Dim PravaProverka As Boolean = True
        For ii As Integer = 0 To DG.Rows.Count - 1
            For ic As Integer = 0 To DG.Columns.Count - 19
                value = NotNull(DG.Item(ic, ii).Value, "")

                ' Because of Option Compare Text, "nan" or "INFINITY" in any letter case also
                ' matches.
                If value = "Infinity" Or value = "NaN" Or value = "-Infinity" Then
                    DG.Rows(ii).Cells(ic).Style.BackColor = Color.LightSalmon
                    PravaProverka = False
                    Return False
                Else
                    DG.Rows(ii).Cells(ic).Style.BackColor = Color.White
                End If
            Next
        Next
        ' Only reached when no grid cell failed, so setting PravaProverka True here cannot hide a
        ' grid failure; a description of 100 characters fails, one of 99 passes.
        If txt_Opis.TextLength > 99 Then
            PravaProverka = False
            txt_Opis.Appearance.BackColor = Color.LightSalmon
        Else
            PravaProverka = True
            txt_Opis.Appearance.BackColor = Color.White
        End If
        Return PravaProverka
    End Function

    ''' <summary>
    ''' No row is removed: every mat_stavki_isprat_out row with the given FID gets
    ''' Mat_Isprat_Out_Faktura set to 1.
    ''' </summary>
    Public Sub Delete_Ispratnica_Stavki(ByVal Fidja As String)
        Dim UpdateCMD As String = " UPDATE mat_stavki_isprat_out SET " & _
                                " Mat_Isprat_Out_Faktura=@Mat_Isprat_Out_Faktura" & _
                                " WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Dim InsertSqlCommand As New MySqlCommand
        Try
            ' The Using block closes the connection even when ExecuteNonQuery throws; the
            ' exception then reaches the Catch, which only displays it.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Fidja)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", 1)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Removes every mat_stavki_out row whose Mat_Stavki_Out_FID equals the argument.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim UpdateCMD As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID ;"

        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes only rows matching both the FID and Par_Kupuvac, so Par_Kupuvac must already hold
    ''' the intended value when this is called.
    ''' </summary>
    Public Sub Delete_MatStavki_Ispratnica_Old(ByVal MatFinDok_ID As String)
        Dim UpdateCMD As String = " DELETE FROM mat_stavki_isprat_out " & _
                                    "WHERE Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID AND Mat_Isprat_Out_Kupuvac = @Mat_Isprat_Out_Kupuvac ;"
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", MatFinDok_ID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Par_Kupuvac)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Removes all mat_nivelacija rows with the given Nivel_FID.
    ''' </summary>
    Public Sub Delete_Nivelacija_Old(ByVal NIVELACIJA_FID As String)
        Dim UpdateCMD As String = " DELETE FROM mat_nivelacija WHERE Nivel_FID=@Nivel_FID "
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Nivel_FID", NIVELACIJA_FID)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Narrows the delete to one document number; brdok is an Integer, so it is written into the
    ''' SQL text as digits while the FID is bound as a parameter.
    ''' </summary>
    Public Sub Delete_MatStavki_Ispratnica_Old_FID(ByVal IspratnicaFID As String, ByVal brdok As Integer)
        Dim UpdateCMD As String = " DELETE FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID " & _
                                    " AND mat_stavki_isprat_out.Mat_Isprat_Out_BrDok = " & brdok
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratnicaFID)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Matches on Mat_Stavki_Out_GUI rather than the FID, so only rows sharing that GUI value are
    ''' removed.
    ''' </summary>
    Public Sub Delete_MatStavki_Old_GUI(ByVal MatFinDok_ID As String)
        Dim UpdateCMD As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_GUI=@Mat_Stavki_Out_GUI"
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The two mat_promet deletes share the FID filter and differ in the second column: this one
    ''' also requires MatProm_DP to match, the next one MatProm_VidPlac.
    ''' </summary>
    Public Sub Delete_Promet_Old(ByVal Promet_FID As String, ByVal Prom_DP As String)
        Dim UpdateCMD As String = " DELETE FROM mat_promet WHERE MatProm_FID=@MatProm_FID and  MatProm_DP = @MatProm_DP"
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_FID", Promet_FID)
                .Parameters.AddWithValue("@MatProm_DP", Prom_DP)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Public Sub Delete_Promet_Old_Promet(ByVal Promet_FID As String, ByVal VidPlac As String)
        Dim UpdateCMD As String = " DELETE FROM mat_promet WHERE MatProm_FID=@MatProm_FID and  MatProm_VidPlac = @MatProm_VidPlac"
        Dim InsertSqlCommand As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With InsertSqlCommand
                .CommandText = UpdateCMD
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_FID", Promet_FID)
                .Parameters.AddWithValue("@MatProm_VidPlac", VidPlac)
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds DG from the stored rows for OldFID; existing rows are cleared first, so an empty
    ''' result or a failed query leaves the grid empty.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal OldFID As String, ByVal brdok As String)
        DG.Rows.Clear()
        Dim SqlCommand As String

        ' The comma join on Mat_Stavki_Out_Sifra = Art_NrIntern drops any item whose code has no
        ' art row, and ORDER BY Rbr fixes the grid row order. Positions used below follow this
        ' column list: 9 is Rbr, 23 Usluga, 28 PaketKol, 29 Art_Paket_Sasia, 40
        ' Art_Cmim_Shites_Gar, so reordering the SELECT shifts every mapping.
        SqlCommand = " SELECT Mat_Stavki_Out_ProdMesto,Mat_Stavki_Out_Kupuvac,Mat_Stavki_Out_TipDok,Mat_Stavki_Out_Datum,Mat_Stavki_Out_Rok,Mat_Stavki_Out_DatumDO,Mat_Stavki_Out_BrDok,Mat_Stavki_Out_BrFakt,Mat_Stavki_Out_Clen32,Mat_Stavki_Out_Rbr,Mat_Stavki_Out_Sifra,Mat_Stavki_Out_Naziv,Mat_Stavki_Out_EdMera,Mat_Stavki_Out_Kolicina,Mat_Stavki_Out_CenaBezDDV,Mat_Stavki_Out_CenaSoDDV,Mat_Stavki_Out_RabatPos,Mat_Stavki_Out_RabatDen,Mat_Stavki_Out_ProCenaBezDDV, "
        SqlCommand = SqlCommand & " Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, mat_stavki_out.Mat_Stavki_Out_Usluga, mat_stavki_out.Mat_Stavki_Out_DDVStapka, Art_MK, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_PaketKol, Art_Paket_Sasia, Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, Art_Cmimi_Plan_Furn,(Art_Cmimi_Plan_Furn * Mat_Stavki_Out_Kolicina),  Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar, Art_TipCena " & _
            " FROM mat_stavki_out, art " & _
            " WHERE Mat_Stavki_Out_Sifra = Art_NrIntern AND" & _
            " Mat_Stavki_Out_FID = @OldFID ORDER BY Mat_Stavki_Out_Rbr ASC; "
        Try

            Dim dt_Header As New DataTable
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            dt_Header.Clear()
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter(SqlCommand, conn)
            da.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            ' The table is filled while the connection is open; the grid is then filled from this
            ' in-memory copy after the connection closes.
            da.Fill(dt_Header)
            End Using

            If dt_Header.Rows.Count > 0 Then
                For kk As Integer = 0 To dt_Header.Rows.Count - 1
                    DG.Rows.Insert(kk)
                    ' Result columns 9 to 22 map to grid columns 0 to 13, each grid index being
                    ' the result index minus 9.
                    DG.Item(0, kk).Value = dt_Header.Rows(kk).Item(9)
                    DG.Item(1, kk).Value = dt_Header.Rows(kk).Item(10)
                    DG.Item(2, kk).Value = dt_Header.Rows(kk).Item(11)
                    DG.Item(3, kk).Value = dt_Header.Rows(kk).Item(12)
                    DG.Item(4, kk).Value = dt_Header.Rows(kk).Item(13)
                    DG.Item(5, kk).Value = dt_Header.Rows(kk).Item(14)
                    DG.Item(6, kk).Value = dt_Header.Rows(kk).Item(15)
                    DG.Item(7, kk).Value = dt_Header.Rows(kk).Item(16)
                    DG.Item(8, kk).Value = dt_Header.Rows(kk).Item(17)
                    DG.Item(9, kk).Value = dt_Header.Rows(kk).Item(18)
                    DG.Item(10, kk).Value = dt_Header.Rows(kk).Item(19)
                    DG.Item(11, kk).Value = dt_Header.Rows(kk).Item(20)
                    DG.Item(12, kk).Value = dt_Header.Rows(kk).Item(21)
                    DG.Item(13, kk).Value = dt_Header.Rows(kk).Item(22)
                    'Mat vredn Usluga
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, kk).Value = True
                    ElseIf dt_Header.Rows(kk).Item(23) = 0 Then
                        DG.Item(14, kk).Value = False
                    Else
                        DG.Item(14, kk).Value = True
                    End If
                    DG.Item(15, kk).Value = dt_Header.Rows(kk).Item(24)


                    ' Grid columns 16, 27 and 28 are not written by this loader.
                    DG.Item(17, kk).Value = dt_Header.Rows(kk).Item(38)
                    DG.Item(18, kk).Value = dt_Header.Rows(kk).Item(39)

                    ' Column 20 comes not from the query but from
                    ' Mat_Zaliha_Momentalno_Sifra_Art_Zaliha, called per row with
                    ' txt_PR1_konto.Text and the item code; it feeds column 35 below.
                    DG.Item(20, kk).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, dt_Header.Rows(kk).Item(10))
                    DG.Item(21, kk).Value = dt_Header.Rows(kk).Item(25)
                    DG.Item(22, kk).Value = dt_Header.Rows(kk).Item(26)
                    DG.Item(23, kk).Value = dt_Header.Rows(kk).Item(28)
                    DG.Item(24, kk).Value = dt_Header.Rows(kk).Item(29)
                    ' These form fields are overwritten on each pass, so after the loop they hold
                    ' the values of the last row.
                    txt_GUI.Text = dt_Header.Rows(kk).Item(27)
                    cmb_komercialist.Value = dt_Header.Rows(kk).Item(30)
                    txt_fakturaOpis.Text = dt_Header.Rows(kk).Item(31)
                    DG.Item(25, kk).Value = dt_Header.Rows(kk).Item(36)
                    'Art_Cmimi_Pakic
                    DG.Item(26, kk).Value = dt_Header.Rows(kk).Item(37)
                    DG.Item(29, kk).Value = dt_Header.Rows(kk).Item(32)
                    DG.Item(30, kk).Value = dt_Header.Rows(kk).Item(33)
                    DG.Item(31, kk).Value = dt_Header.Rows(kk).Item(34)
                    DG.Item(32, kk).Value = dt_Header.Rows(kk).Item(35)
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, kk).Value = 1
                    Else
                        DG.Item(19, kk).Value = dt_Header.Rows(kk).Item(23)
                    End If


                    ' Without Par_MultiOE both columns are set to empty strings rather than left
                    ' holding earlier values.
                    If Par_MultiOE = 1 Then
                        DG.Item(33, kk).Value = dt_Header.Rows(kk).Item(0)
                        DG.Item(34, kk).Value = _kthe_Org_Ed_Emrin(dt_Header.Rows(kk).Item(0))
                    Else
                        DG.Item(33, kk).Value = ""
                        DG.Item(34, kk).Value = ""
                    End If

                    ' Column 35 is column 20 divided by column 24 (Art_Paket_Sasia), passed
                    ' through NUmDec2 with 2; for example 25 over 10 gives 2.5. A zero or
                    ' non-numeric column 24 gives 0, so no division by zero occurs.
                    If IsNumeric(DG.Item(24, kk).Value) Then
                        If DG.Item(24, kk).Value = 0 Then
                            DG.Item(35, kk).Value = 0
                        Else
                            DG.Item(35, kk).Value = NUmDec2((NotNull(DG.Item(20, kk).Value, 0) / NotNull(DG.Item(24, kk).Value, 0)), 2)
                        End If
                    Else
                        DG.Item(35, kk).Value = 0
                    End If
                    DG.Item(36, kk).Value = dt_Header.Rows(kk).Item(40)
                    DG.Item(37, kk).Value = dt_Header.Rows(kk).Item(41)
                    ' _Kalkulo_Deviza runs only after every cell of row kk is set, so it sees the
                    ' loaded values.
                    _Kalkulo_Deviza(kk)

                Next
            End If

        Catch ex As Exception
            ' A failure part-way through the loop leaves the rows already inserted in the grid.
            MsgBox(ex.ToString)
        End Try


    End Sub

End Class
