' Loads the lines of one incoming document (type '000005') from mat_stavki_in into the DG grid,
' fills the current grid row from an article looked up by code, resolves a typed article name or
' code through a browse dialog, and reads totals and row details back out of the grid. Every
' method works on DG by fixed column index, so the column layout written by the loaders must match
' the one the readers expect. The name and code resolvers communicate through Variables.AABrowse,
' which either the browse dialog or the resolver itself leaves holding the chosen article code.
' Option Compare Text makes VB string comparisons in this file case-insensitive, but it does not
' affect the ordinal StartsWith test or the SQL LIKE.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI
Imports Telerik.ReportViewer.WinForms
Imports System.Windows.Forms
Imports System.Data.SqlClient
Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwritten with each loaded line's Mat_ST_IN_FID. Because the query filters on that FID,
    ''' every row carries the same value, so after a load this equals the OldFid_Ja passed in. If a
    ''' load returns no rows, the previous value stays.
    ''' </summary>
    Private Stavki_FID As String

#Region "Procedures"

    ''' <summary>
    ''' Rebuilds DG from the stored lines of document number brdoki for sales point Prodmesto and
    ''' FID OldFid_Ja, in line-number order. The comma join is an inner join, so a line whose code
    ''' has no art row is left out.
    ''' </summary>
    Sub Update_Mbushe_DG(ByVal brdoki As Integer, ByVal Prodmesto As String, ByVal OldFid_Ja As String)
        ' The grid is cleared before the query runs, so it stays empty if the query fails.
        DG.Rows.Clear()
        Dim Selekto As String = ""
        ' For grid columns 0 to 22, grid column k takes query column k+2. For example, grid column
        ' 4 gets item 6, Mat_ST_IN_Kol. Query columns 25 and 26 are selected but never copied.
        ' Column 27 goes to Stavki_FID, and columns 28 to 33 (the planned values) go to grid
        ' columns 33 to 38.
        Selekto &= " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, art.Art_Emri,"
        Selekto &= " mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol,  mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, mat_stavki_in.Mat_ST_IN_KRabatPos,"
        Selekto &= " mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDVBezTrosh, mat_stavki_in.Mat_ST_IN_KVkupTrosak, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV,"
        Selekto &= " mat_stavki_in.Mat_ST_IN_KIznosSoDDV,  mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer,"
        Selekto &= " mat_stavki_in.Mat_ST_IN_MarzaDen, mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosBezDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV,"
        Selekto &= " mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_FID, Mat_ST_IN_Plan_Cena, Mat_ST_IN_Plan_Iznos, Mat_ST_IN_Plan_ProdCena,"
        Selekto &= " Mat_ST_IN_Plan_Prod_Iznos, Mat_ST_IN_Plan_Razlika, Mat_ST_IN_Plan_Prod_Razlika  FROM mat_stavki_in, art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra AND  mat_stavki_in.Mat_ST_IN_Pr1 = @Prodmesto"
        Selekto &= " AND mat_stavki_in.Mat_ST_IN_TipDok = '000005' AND mat_stavki_in.Mat_ST_IN_BrDok = @BrDok AND mat_stavki_in.Mat_ST_IN_FID = @OldFid " _
                    & " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
        Try

            Using conn_db As New MySqlConnection(My.Settings.DBConnStr)
            Dim data_table As New DataTable
            conn_db.Open()
            data_table.Clear()
            Dim data_adapter As MySqlDataAdapter
            data_adapter = New MySqlDataAdapter(Selekto, conn_db)
            ' If(x, "") turns Nothing into an empty string, so the parameter is never bound as
            ' null.
            data_adapter.SelectCommand.Parameters.AddWithValue("@Prodmesto", If(Prodmesto, ""))
            data_adapter.SelectCommand.Parameters.AddWithValue("@BrDok", brdoki)
            data_adapter.SelectCommand.Parameters.AddWithValue("@OldFid", If(OldFid_Ja, ""))
            data_adapter.Fill(data_table)
            conn_db.Close()
            If data_table.Rows.Count > 0 Then
                For i As Integer = 0 To data_table.Rows.Count - 1
                    ' After the clear, inserting at index i places each row at the end, which
                    ' keeps the Rbr order of the query.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = data_table.Rows(i).Item(2)
                    DG.Item(1, i).Value = data_table.Rows(i).Item(3)
                    DG.Item(2, i).Value = data_table.Rows(i).Item(4)
                    DG.Item(3, i).Value = data_table.Rows(i).Item(5)
                    DG.Item(4, i).Value = data_table.Rows(i).Item(6)
                    DG.Item(5, i).Value = data_table.Rows(i).Item(7)
                    DG.Item(6, i).Value = data_table.Rows(i).Item(8)
                    DG.Item(7, i).Value = data_table.Rows(i).Item(9)
                    DG.Item(8, i).Value = data_table.Rows(i).Item(10)
                    DG.Item(9, i).Value = data_table.Rows(i).Item(11)
                    DG.Item(10, i).Value = data_table.Rows(i).Item(12)
                    DG.Item(11, i).Value = data_table.Rows(i).Item(13)
                    DG.Item(12, i).Value = data_table.Rows(i).Item(14)
                    DG.Item(13, i).Value = data_table.Rows(i).Item(15)
                    DG.Item(14, i).Value = data_table.Rows(i).Item(16)
                    DG.Item(15, i).Value = data_table.Rows(i).Item(17)
                    DG.Item(16, i).Value = data_table.Rows(i).Item(18)
                    DG.Item(17, i).Value = data_table.Rows(i).Item(19)
                    DG.Item(18, i).Value = data_table.Rows(i).Item(20)
                    DG.Item(19, i).Value = data_table.Rows(i).Item(21)
                    DG.Item(20, i).Value = data_table.Rows(i).Item(22)
                    DG.Item(21, i).Value = data_table.Rows(i).Item(23)
                    DG.Item(22, i).Value = data_table.Rows(i).Item(24)
                    Stavki_FID = data_table.Rows(i).Item(27)
                    DG.Item(33, i).Value = data_table.Rows(i).Item(28)
                    DG.Item(34, i).Value = data_table.Rows(i).Item(29)
                    DG.Item(35, i).Value = data_table.Rows(i).Item(30)
                    DG.Item(36, i).Value = data_table.Rows(i).Item(31)
                    DG.Item(37, i).Value = data_table.Rows(i).Item(32)
                    DG.Item(38, i).Value = data_table.Rows(i).Item(33)



                Next
            End If
            End Using
        Catch ex As Exception
            ' The full exception text is shown. Rows inserted before the failure stay in the grid.
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Looks up one article by its internal number, joined to its tax rate, and writes it into DG's
    ''' current row. If there is no match, nothing changes. If there are several matches, only the
    ''' first is used. Query items: 0 Art_ID, 1 code, 2 name, 4 unit, 5/6 retail price, 7/8 supplier
    ''' price, 9/10 wholesale price (each pair without and with VAT), 13 tax percent, 14/15 plan
    ''' supplier and plan sale price.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)
        Dim conn_db As New MySqlConnection
        Dim data_adapter As MySqlDataAdapter
        Dim data_table As New DataTable
        conn_db.ConnectionString = My.Settings.DBConnStr
        Dim sql_query As String
        sql_query = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, " _
        & "art.Art_Cmimi_Furnizues_DDV, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Plan_Furn, art.Art_Cmimi_Plan_Shit " _
        & " FROM 	art, 	llojtatimesh " _
        & "WHERE 	art.Art_NrIntern = @artikulli_id " _
        & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        ' Open sits outside the Try, so a connection failure propagates to the caller. The Finally
        ' closes the connection even when Fill fails.
        conn_db.Open()
        Try
        data_adapter = New MySqlDataAdapter(sql_query, conn_db)
        data_adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        data_adapter.Fill(data_table)
        Finally
        conn_db.Close()
        End Try

        If data_table.Rows.Count <> 0 Then
            Dim _Row As Integer
            ' Requires DG to have a current row.
            _Row = DG.CurrentRow.Index

            ' Account numbers starting with "660" take the wholesale price (fields 9 and 10) as
            ' sale price and get a computed margin. Other accounts reuse the supplier price
            ' (fields 7 and 8), so the margin stays 0. Account text shorter than three characters
            ' takes the other branch.
            If Me.txt_PR1_konto.Text.StartsWith("660", StringComparison.Ordinal) Then
                DG.Item(1, _Row).Value = data_table.Rows(0).Item(1)
                DG.Item(2, _Row).Value = data_table.Rows(0).Item(2)
                DG.Item(3, _Row).Value = data_table.Rows(0).Item(4)
                DG.Item(4, _Row).Value = 1
                DG.Item(5, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(6, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(7, _Row).Value = 0
                DG.Item(8, _Row).Value = 0
                DG.Item(9, _Row).Value = 0
                DG.Item(10, _Row).Value = 0
                DG.Item(11, _Row).Value = 0
                DG.Item(12, _Row).Value = 0
                DG.Item(13, _Row).Value = 0
                DG.Item(14, _Row).Value = 0
                DG.Item(15, _Row).Value = 0
                ' Column 16 gets the tax percent only while DDVMK is set. Otherwise it gets 0.
                If Me.DDVMK Then
                    DG.Item(16, _Row).Value = data_table.Rows(0).Item(13)
                Else
                    DG.Item(16, _Row).Value = 0
                End If
                DG.Item(17, _Row).Value = 0
                DG.Item(18, _Row).Value = 0
                DG.Item(19, _Row).Value = data_table.Rows(0).Item(9)
                DG.Item(20, _Row).Value = data_table.Rows(0).Item(10)
                DG.Item(21, _Row).Value = data_table.Rows(0).Item(9)
                DG.Item(22, _Row).Value = data_table.Rows(0).Item(10)
                DG.Item(23, _Row).Value = 0
                DG.Item(24, _Row).Value = 0
                DG.Item(25, _Row).Value = ""
                DG.Item(26, _Row).Value = data_table.Rows(0).Item(0)
                DG.Item(27, _Row).Value = data_table.Rows(0).Item(5)
                DG.Item(28, _Row).Value = data_table.Rows(0).Item(6)
                DG.Item(29, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(30, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(31, _Row).Value = data_table.Rows(0).Item(9)
                DG.Item(32, _Row).Value = data_table.Rows(0).Item(10)
                ' Each plan price is written to two columns: plan supplier price to 33 and 34,
                ' plan sale price to 35 and 36.
                DG.Item(33, _Row).Value = data_table.Rows(0).Item(14)
                DG.Item(34, _Row).Value = data_table.Rows(0).Item(14)
                DG.Item(35, _Row).Value = data_table.Rows(0).Item(15)
                DG.Item(36, _Row).Value = data_table.Rows(0).Item(15)
                Dim Stmk As Double = NotNull(data_table.Rows(0).Item(9), 0)
                Dim Cplan As Double = NotNull(data_table.Rows(0).Item(7), 0)
                Try
                    ' Margin percent is (wholesale − supplier) × 100 / supplier. For wholesale 120
                    ' and supplier 100 this gives 20, and column 18 gets the money difference,
                    ' also 20. A zero supplier price does not throw with Double division: it gives
                    ' infinity, or NaN when both prices are 0.
                    Dim KPijaz As Double = ((100 * Stmk) - (100 * Cplan)) / Cplan
                    DG.Item(17, _Row).Value = KPijaz
                    DG.Item(18, _Row).Value = NotNull(data_table.Rows(0).Item(9), 0) - NotNull(data_table.Rows(0).Item(7), 0)

                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try


            Else
                ' Same layout as the "660" branch, except that columns 19 to 22 take the supplier
                ' prices and columns 17 and 18 stay 0.
                DG.Item(1, _Row).Value = data_table.Rows(0).Item(1)
                DG.Item(2, _Row).Value = data_table.Rows(0).Item(2)
                DG.Item(3, _Row).Value = data_table.Rows(0).Item(4)
                DG.Item(4, _Row).Value = 1
                DG.Item(5, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(6, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(7, _Row).Value = 0
                DG.Item(8, _Row).Value = 0
                DG.Item(9, _Row).Value = 0
                DG.Item(10, _Row).Value = 0
                DG.Item(11, _Row).Value = 0
                DG.Item(12, _Row).Value = 0
                DG.Item(13, _Row).Value = 0
                DG.Item(14, _Row).Value = 0
                DG.Item(15, _Row).Value = 0
                If Me.DDVMK Then
                    DG.Item(16, _Row).Value = data_table.Rows(0).Item(13)
                Else
                    DG.Item(16, _Row).Value = 0
                End If
                DG.Item(17, _Row).Value = 0
                DG.Item(18, _Row).Value = 0
                DG.Item(19, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(20, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(21, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(22, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(23, _Row).Value = 0
                DG.Item(24, _Row).Value = 0
                DG.Item(25, _Row).Value = ""
                DG.Item(26, _Row).Value = data_table.Rows(0).Item(0)
                DG.Item(27, _Row).Value = data_table.Rows(0).Item(5)
                DG.Item(28, _Row).Value = data_table.Rows(0).Item(6)
                DG.Item(29, _Row).Value = data_table.Rows(0).Item(7)
                DG.Item(30, _Row).Value = data_table.Rows(0).Item(8)
                DG.Item(31, _Row).Value = data_table.Rows(0).Item(9)
                DG.Item(32, _Row).Value = data_table.Rows(0).Item(10)
                DG.Item(33, _Row).Value = data_table.Rows(0).Item(14)
                DG.Item(34, _Row).Value = data_table.Rows(0).Item(14)
                DG.Item(35, _Row).Value = data_table.Rows(0).Item(15)
                DG.Item(36, _Row).Value = data_table.Rows(0).Item(15)
            End If



        End If


    End Sub

    ''' <summary>
    ''' Resolves a typed article name into a code in column 1 of the current row. Exactly one prefix
    ''' match is written directly and also stored in Variables.AABrowse. No match or several matches
    ''' open the browse dialog, pre-filled with the typed text.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim conn_db As New MySqlConnection
        Dim data_adapter As MySqlDataAdapter
        Dim data_table As New DataTable
        conn_db.ConnectionString = My.Settings.DBConnStr
        Dim sql_query As String = ""
        sql_query = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, " _
        & " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin " _
        & "FROM art, llojtatimesh " _
        & "WHERE art.Art_Emri LIKE @artikulli_emri " _
        & "AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        conn_db.Open()
        Try
        data_table.Clear()
        data_adapter = New MySqlDataAdapter(sql_query, conn_db)
        ' The appended % makes this a prefix match, so "Mil" finds every name starting with "Mil".
        ' Any % or _ typed by the user also acts as a wildcard.
        data_adapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        data_adapter.Fill(data_table)
        Finally
        conn_db.Close()
        End Try

        If data_table.Rows.Count = 0 Then
            Dim Forma As New Mat_VlezniFakturi_Art_Browse()
            Forma.T_Art = artikulli_emri
            Forma.ShowDialog()
            ' Column 1 takes whatever Variables.AABrowse holds once the dialog has closed.
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
        ElseIf data_table.Rows.Count = 1 Then
            DG.Item(1, DG.CurrentRow.Index).Value = data_table.Rows(0).Item(1)
            Variables.AABrowse = data_table.Rows(0).Item(1)
        Else
            Dim Forma As New Mat_VlezniFakturi_Art_Browse()
            Forma.T_Art = artikulli_emri
            Forma.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
        End If
    End Sub

    ''' <summary>
    ''' Checks that a typed code exists. If it does, only Variables.AABrowse is set and column 1 is
    ''' left as it is. If it does not, the browse dialog opens and its result replaces column 1.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Dim conn_db As New MySqlConnection
        Dim data_adapter As MySqlDataAdapter
        Dim data_table As New DataTable
        conn_db.ConnectionString = My.Settings.DBConnStr
        Dim sql_query As String = ""
        sql_query = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic," _
        & " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin " _
        & " FROM art , llojtatimesh " _
        & " WHERE art.Art_NrIntern = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        conn_db.Open()
        Try
        data_adapter = New MySqlDataAdapter(sql_query, conn_db)
        data_adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        data_adapter.Fill(data_table)
        Finally
        conn_db.Close()
        End Try

        If data_table.Rows.Count = 0 Then
            Dim Forma As New Mat_VlezniFakturi_Art_Browse()
            ' The dialog is seeded from the cell's current value, not from the artikulli_id
            ' argument.
            Forma.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            Forma.ShowDialog()

            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
        Else
            Variables.AABrowse = artikulli_id
        End If
    End Sub

    ''' <summary>
    ''' Left-pads a number to six characters with zeros. For example, 42 becomes "000042", and
    ''' 123456 or more is returned unpadded. The value is concatenated as a Double, so 5.5 gives
    ''' "000005.5", and a value between 99999 and 100000, such as 99999.5, matches no branch and
    ''' returns an empty string.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim _ID As String = ""
        If vlera <= 9 Then
            _ID = "00000" & vlera
        ElseIf vlera <= 99 Then
            _ID = "0000" & vlera
        ElseIf vlera <= 999 Then
            _ID = "000" & vlera
        ElseIf vlera <= 9999 Then
            _ID = "00" & vlera
        ElseIf vlera <= 99999 Then
            _ID = "0" & vlera
        ElseIf vlera >= 100000 Then
            _ID = vlera.ToString
        End If

        Return _ID

    End Function

    ''' <summary>
    ''' Shows the details of grid row Row in the group box and the A_ controls, or zeroes them all
    ''' when the grid is empty. Row is not range-checked: any exception, including a bad index, is
    ''' swallowed, which can leave the controls partly updated.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)
        Dim _Row As Integer = Row
        If DG.Rows.Count > 0 Then
            Try
                GRP_BOX.Text = "BarCode: " & DG.Item(15, _Row).Value & " Един. Мера:" & DG.Item(3, _Row).Value

                Me.A_Cena.Value = DG.Item(5, _Row).Value
                ' Column 8 holds the discount amount for the whole line, so it is divided by the
                ' quantity to get a per-unit discount. For example, 30 over 3 pieces gives 10. A
                ' zero, empty or non-numeric quantity shows 0.
                If IsNumeric(DG.Item(4, _Row).Value) AndAlso DG.Item(4, _Row).Value <> 0 Then
                    Me.A_Rabat.Value = DG.Item(8, _Row).Value / DG.Item(4, _Row).Value
                Else
                    Me.A_Rabat.Value = 0
                End If
                Me.a_CenaBezDDV.Value = DG.Item(9, _Row).Value
                Me.A_IznosDDV.Value = DG.Item(14, _Row).Value
                ' Price with VAT is column 9 plus column 14. For example, 100 + 18 gives 118.
                Me.A_CenaSoDDV.Value = DG.Item(9, _Row).Value + DG.Item(14, _Row).Value

            Catch ex As Exception
            End Try
        Else
            Me.GRP_BOX.Text = ""
            Me.A_Cena.Value = 0
            Me.A_Rabat.Value = 0
            Me.a_CenaBezDDV.Value = 0
            Me.A_IznosDDV.Value = 0
            Me.A_CenaSoDDV.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Sums column 4 over the rows whose column 1 holds a numeric code, which skips blank rows. For
    ''' example, filled rows with quantities 2 and 3 plus an empty new row give 5.
    ''' </summary>
    Public Function Kthe_Kolicina() As Double
        Dim Kolicina As Double
        Dim i As Integer
        Kolicina = 0
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(1, i).Value) Then
                Kolicina += DG.Item(4, i).Value
            End If
        Next
        Return Kolicina
    End Function

    ''' <summary>
    ''' Sums price (column 5) times quantity (column 4) over the rows with a numeric code. For
    ''' example, 2 × 10 + 3 × 4 gives 32. An empty grid returns 0.
    ''' </summary>
    Public Function Kthe_Iznosin() As Double
        Dim Iznosi As Double
        Dim i As Integer
        Iznosi = 0
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(1, i).Value) Then
                Iznosi += (DG.Item(5, i).Value * DG.Item(4, i).Value)
            End If
        Next
        Return Iznosi
    End Function

#End Region


#Region "Events"

#End Region

End Class
