' Fills and recalculates rows of the DG grid from the MySQL art table joined with llojtatimesh. A
' lookup by internal number copies unit, prices and the tax percentage into the current row. A
' name-prefix lookup with no match or several matches opens Mat_VlezniFakturi_Art_Browse, then
' writes Variables.AABrowse into column 1. The two Matematika routines turn the current row's
' price, quantity, discount percent and VAT rate into derived unit prices and line amounts, using
' the M_ fields as shared scratch space. Grup_Art_Change mirrors one row into the side editors,
' and Kthe_Kolicina and Kthe_Iznosin total the rows whose column 1 is numeric. Every grid access
' here goes by column index, so all methods rely on the same column layout.
Option Compare Text

Imports Jalvelix.Funkcionet_Perbashketa

Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, ArtID_Kerko copies the tax percentage from llojtatimesh into column 16; when
    ''' False that column gets 0, so the Matematika routines later compute with a zero VAT rate.
    ''' </summary>
    Dim DDVMK As Boolean

    ''' <summary>
    ''' Looks up one article by its internal number and, on a hit, overwrites columns 1 to 32 of the
    ''' grid's current row; on no hit the row is left as it was. Only the first result row is used
    ''' if several articles share the number.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)

        Dim Konekcioni_SQL As New MySqlConnection
        Dim SqlDataAdapter As MySqlDataAdapter
        Dim DtSet As New DataTable
        Dim sSQL As String
        Dim Rreshti As Integer

        Konekcioni_SQL.ConnectionString = My.Settings.DBConnStr
        ' The result column order is relied on below: 0 Art_ID, 1 Art_NrIntern, 2 Art_Emri, 4
        ' Art_Njesia, 5 and 6 retail price without and with VAT, 7 and 8 supplier price without
        ' and with VAT, 9 and 10 wholesale price without and with VAT, 13 Tatim_Perqin.
        sSQL = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin " & _
               " FROM 	art, 	llojtatimesh " & _
               "WHERE 	art.Art_NrIntern = @artikulli_id " & _
               " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"

        ' The connection is closed right after Fill, so all grid work below runs on the detached
        ' DataTable.
        Konekcioni_SQL.Open()

        SqlDataAdapter = New MySqlDataAdapter(sSQL, Konekcioni_SQL)
        SqlDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        SqlDataAdapter.Fill(DtSet)

        Konekcioni_SQL.Close()

        If DtSet.Rows.Count <> 0 Then

            ' DG.CurrentRow must exist, and the account text must have at least three characters,
            ' or these lines throw to the caller since they sit outside any Try.
            Rreshti = DG.CurrentRow.Index
            ' Accounts starting with 660 take the wholesale price as the sale price and get a
            ' computed margin; any other account uses the supplier price as the sale price.
            If txt_PR1_konto.Text.Substring(0, 3) = "660" Then


                DG.Item(1, Rreshti).Value = DtSet.Rows(0).Item(1)
                DG.Item(2, Rreshti).Value = DtSet.Rows(0).Item(2)
                DG.Item(3, Rreshti).Value = DtSet.Rows(0).Item(4)
                ' The quantity defaults to 1, and the discount, cost and margin columns 7 to 15
                ' start at 0 until a Matematika routine fills them.
                DG.Item(4, Rreshti).Value = 1
                DG.Item(5, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(6, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(7, Rreshti).Value = 0
                DG.Item(8, Rreshti).Value = 0
                DG.Item(9, Rreshti).Value = 0
                DG.Item(10, Rreshti).Value = 0
                DG.Item(11, Rreshti).Value = 0
                DG.Item(12, Rreshti).Value = 0
                DG.Item(13, Rreshti).Value = 0
                DG.Item(14, Rreshti).Value = 0
                DG.Item(15, Rreshti).Value = 0
                If DDVMK = True Then
                    DG.Item(16, Rreshti).Value = DtSet.Rows(0).Item(13)
                Else
                    DG.Item(16, Rreshti).Value = 0
                End If
                DG.Item(17, Rreshti).Value = 0
                DG.Item(18, Rreshti).Value = 0
                ' Columns 19 to 22 get the same net and gross wholesale pair twice.
                DG.Item(19, Rreshti).Value = DtSet.Rows(0).Item(9)
                DG.Item(20, Rreshti).Value = DtSet.Rows(0).Item(10)
                DG.Item(21, Rreshti).Value = DtSet.Rows(0).Item(9)
                DG.Item(22, Rreshti).Value = DtSet.Rows(0).Item(10)
                DG.Item(23, Rreshti).Value = 0
                DG.Item(24, Rreshti).Value = 0
                DG.Item(25, Rreshti).Value = ""
                ' Columns 26 to 32 keep the article's database ID and the raw retail, supplier and
                ' wholesale prices from the query, whichever branch runs.
                DG.Item(26, Rreshti).Value = DtSet.Rows(0).Item(0)
                DG.Item(27, Rreshti).Value = DtSet.Rows(0).Item(5)
                DG.Item(28, Rreshti).Value = DtSet.Rows(0).Item(6)
                DG.Item(29, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(30, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(31, Rreshti).Value = DtSet.Rows(0).Item(9)
                DG.Item(32, Rreshti).Value = DtSet.Rows(0).Item(10)

                Dim cena, cena1, Q As Double
                cena = NotNull(DtSet.Rows(0).Item(9), 0)
                cena1 = NotNull(DtSet.Rows(0).Item(7), 0)
                Try
                    ' Margin percent is the wholesale price over the supplier price. For example,
                    ' wholesale 120 and supplier 100 give (12000 - 10000) / 100 = 20 in column 17
                    ' and 120 - 100 = 20 in column 18. Division of Doubles does not throw, so a
                    ' zero supplier price yields an infinite or NaN value rather than reaching the
                    ' Catch.
                    Q = ((((100 * cena) - (100 * cena1)) / cena1))
                    DG.Item(17, Rreshti).Value = Q
                    DG.Item(18, Rreshti).Value = NotNull(DtSet.Rows(0).Item(9), 0) - NotNull(DtSet.Rows(0).Item(7), 0)
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            Else
                ' Same layout as above, except columns 19 to 22 take the supplier prices (items 7
                ' and 8), and margin columns 17 and 18 stay 0.
                DG.Item(1, Rreshti).Value = DtSet.Rows(0).Item(1)
                DG.Item(2, Rreshti).Value = DtSet.Rows(0).Item(2)
                DG.Item(3, Rreshti).Value = DtSet.Rows(0).Item(4)
                DG.Item(4, Rreshti).Value = 1
                DG.Item(5, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(6, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(7, Rreshti).Value = 0
                DG.Item(8, Rreshti).Value = 0
                DG.Item(9, Rreshti).Value = 0
                DG.Item(10, Rreshti).Value = 0
                DG.Item(11, Rreshti).Value = 0
                DG.Item(12, Rreshti).Value = 0
                DG.Item(13, Rreshti).Value = 0
                DG.Item(14, Rreshti).Value = 0
                DG.Item(15, Rreshti).Value = 0
                If DDVMK = True Then
                    DG.Item(16, Rreshti).Value = DtSet.Rows(0).Item(13)
                Else
                    DG.Item(16, Rreshti).Value = 0
                End If
                DG.Item(17, Rreshti).Value = 0
                DG.Item(18, Rreshti).Value = 0
                DG.Item(19, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(20, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(21, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(22, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(23, Rreshti).Value = 0
                DG.Item(24, Rreshti).Value = 0
                DG.Item(25, Rreshti).Value = ""
                DG.Item(26, Rreshti).Value = DtSet.Rows(0).Item(0)
                DG.Item(27, Rreshti).Value = DtSet.Rows(0).Item(5)
                DG.Item(28, Rreshti).Value = DtSet.Rows(0).Item(6)
                DG.Item(29, Rreshti).Value = DtSet.Rows(0).Item(7)
                DG.Item(30, Rreshti).Value = DtSet.Rows(0).Item(8)
                DG.Item(31, Rreshti).Value = DtSet.Rows(0).Item(9)
                DG.Item(32, Rreshti).Value = DtSet.Rows(0).Item(10)
            End If


        End If

    End Sub

    ''' <summary>
    ''' Resolves a typed name to an article code in column 1 of the current row. The code is also
    ''' left in Variables.AABrowse for the caller.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim Konekcioni_SQL As New MySqlConnection
        Dim SqlDataAdapter As MySqlDataAdapter
        Dim DtSet As New DataTable
        Dim sSQL As String


        Konekcioni_SQL.ConnectionString = My.Settings.DBConnStr

        sSQL = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin FROM art, llojtatimesh WHERE art.Art_Emri LIKE @artikulli_emri AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        Konekcioni_SQL.Open()
        DtSet.Clear()
        SqlDataAdapter = New MySqlDataAdapter(sSQL, Konekcioni_SQL)
        ' Only a trailing % is appended, so the search is a prefix match. Any % or _ the user
        ' types still acts as a LIKE wildcard.
        SqlDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        SqlDataAdapter.Fill(DtSet)
        Konekcioni_SQL.Close()
        ' No match opens the browse dialog seeded with the typed name. Whatever Variables.AABrowse
        ' holds after the dialog closes goes into column 1.
        If DtSet.Rows.Count = 0 Then
            Dim f As New Mat_VlezniFakturi_Art_Browse
            f.T_Art = artikulli_emri
            f.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
            Exit Sub
        End If

        ' A single match is taken directly, without showing the dialog.
        If DtSet.Rows.Count = 1 Then
            DG.Item(1, DG.CurrentRow.Index).Value = DtSet.Rows(0).Item(1)
            Variables.AABrowse = DtSet.Rows(0).Item(1)
            Exit Sub
        End If

        ' Several matches open the same dialog as the empty case, so the user picks one.
        If DtSet.Rows.Count > 1 Then
            Dim f As New Mat_VlezniFakturi_Art_Browse
            f.T_Art = artikulli_emri
            f.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Checks that an internal number exists. Only the row count of the query is used, not its
    ''' columns.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim Konekcioni_SQL As New MySqlConnection
        Dim SqlDataAdapter As MySqlDataAdapter
        Dim DtSet As New DataTable
        Dim sSQL As String


        Konekcioni_SQL.ConnectionString = My.Settings.DBConnStr

        sSQL = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK, " & _
               " art.Art_Sherbim, llojtatimesh.Tatim_Perqin " & _
               " FROM art , llojtatimesh " & _
               " WHERE art.Art_NrIntern = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        Konekcioni_SQL.Open()
        SqlDataAdapter = New MySqlDataAdapter(sSQL, Konekcioni_SQL)
        SqlDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        SqlDataAdapter.Fill(DtSet)
        Konekcioni_SQL.Close()
        If DtSet.Rows.Count = 0 Then
            Dim f As New Mat_VlezniFakturi_Art_Browse
            ' The dialog is seeded from the current value of column 1, not from the artikulli_id
            ' argument.
            f.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            f.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = Variables.AABrowse

        Else

            ' On a hit, column 1 is left untouched and only Variables.AABrowse is set, so callers
            ' reading AABrowse see the same code on both paths.
            Variables.AABrowse = artikulli_id

        End If

    End Sub

    ''' <summary>
    ''' Left-pads a number with zeros to six characters, e.g. 7 gives "000007", 42 gives "000042"
    ''' and 123456 stays "123456". A negative value lands in the first branch, so -3 gives
    ''' "00000-3", and a fraction is kept in the text.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        GenerateID = ""

        If vlera <= 9 Then
            GenerateID = "00000" & vlera
        ElseIf vlera <= 99 Then
            GenerateID = "0000" & vlera
        ElseIf vlera <= 999 Then
            GenerateID = "000" & vlera
        ElseIf vlera <= 9999 Then
            GenerateID = "00" & vlera
        ElseIf vlera <= 99999 Then
            GenerateID = "0" & vlera
        ElseIf vlera >= 100000 Then
            GenerateID = vlera.ToString
        End If
    End Function


    ''' <summary>
    ''' Copies one grid row into the group box caption and the numeric editors. Nothing is written
    ''' back to the grid.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)

        If DG.Rows.Count > 0 Then
            Try
                ' The caption shows column 15 and column 3, where column 3 is the unit that
                ' ArtID_Kerko copied from Art_Njesia. An out-of-range Row throws here and is
                ' swallowed by the empty Catch.
                GRP_BOX.Text = "BarCode: " & DG.Item(15, Row).Value & " Един. Мера:" & DG.Item(3, Row).Value
                A_Cena.Value = DG.Item(5, Row).Value
                ' Column 8 holds the discount for the whole line, so this divides by the quantity
                ' to show it per unit; a zero, empty or non-numeric quantity shows 0. Any failure
                ' in this block is swallowed, and editors already assigned keep their new values.
                If IsNumeric(DG.Item(4, Row).Value) AndAlso DG.Item(4, Row).Value <> 0 Then
                    A_Rabat.Value = DG.Item(8, Row).Value / DG.Item(4, Row).Value
                Else
                    A_Rabat.Value = 0
                End If
                ' The net figure is column 9. The gross editor shows column 9 plus column 13.
                a_CenaBezDDV.Value = DG.Item(9, Row).Value
                A_IznosDDV.Value = DG.Item(13, Row).Value
                A_CenaSoDDV.Value = DG.Item(9, Row).Value + DG.Item(13, Row).Value

            Catch ex As Exception

            End Try
        Else
            ' With no rows the editors are reset to 0, so no stale values remain from a previously
            ' shown row.
            GRP_BOX.Text = ""
            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Sums column 4 over every row whose column 1 is numeric, so blank or placeholder rows are
    ''' skipped. Example: rows with codes and quantities 2 and 3 plus an empty row give 5. There is
    ''' no Try, so a counted row with a quantity that cannot be added throws to the caller.
    ''' </summary>
    Public Function Kthe_Kolicina() As Double
        Dim Kolicina As Double = 0

        For i As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(1, i).Value) Then
                Kolicina = Kolicina + DG.Item(4, i).Value
            End If
        Next

        Return Kolicina
    End Function

    ''' <summary>
    ''' Sums column 5 times column 4 over the same rows as Kthe_Kolicina. Column 5 is the price
    ''' before discount, so the discount in column 7 is not reflected. Example: 2 x 10 plus 3 x 4
    ''' gives 32.
    ''' </summary>
    Public Function Kthe_Iznosin() As Double
        Dim Kolicina As Double = 0

        For i As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(1, i).Value) Then
                Kolicina = Kolicina + (DG.Item(5, i).Value * DG.Item(4, i).Value)
            End If
        Next

        Return Kolicina
    End Function

    ''' <summary>
    ''' Scratch values shared by both Matematika routines. Each call overwrites them for the current
    ''' row, so they hold only the last computed row and carry no state between rows.
    ''' </summary>
    Dim M_cena_bez_DDV As Double
    Dim M_kolicina As Double
    Dim M_Rabatposto As Double
    Dim M_Rabatden As Double
    Dim M_Edin_Cena_Bez_DDV As Double
    Dim M_Iznos_BezDDV As Double
    Dim M_DDV_Ed_Cena_Vlezen As Double
    Dim M_DDV_Iznos_Vlezen As Double
    Dim M_Stapka_DDV As Double
    Dim M_EdinTrosak As Double
    Dim M_Marza_Den As Double
    Dim M_ProdCenaBezDDV As Double
    Dim M_Prod_CenaSODDV As Double
    Dim M_Prod_IznosSoDDV As Double
    Dim M_Marza_Pos As Double
    Dim M_Cena_SO_DDV As Double
    Dim M_Edin_Cena_So_DDV As Double
    Dim M_Iznos_So_DDV As Double
    Dim M_Prod_IznosBezDDV As Double

    ' -------------------- 4 ------------------
    Public Sub Matematika_DDVMK_4()
        ' Recomputes every derived column of the current row from quantity (4), net price (5),
        ' discount percent (7) and VAT rate (16). It rewrites those inputs too.
        Dim Index As Integer

        ' CurrentRow is read outside the Try, so calling this with no current row throws to the
        ' caller.
        Index = DG.CurrentRow.Index

        ' A non-numeric quantity skips the whole recalculation. Any failure inside the Try is
        ' silently ignored.
        If IsNumeric(DG.Item(4, Index).Value) Then

            Try
                ' All grid reads happen before any grid write. A value that cannot convert to
                ' Double therefore leaves the row untouched, though the M_ fields read before it
                ' are already updated.
                M_Stapka_DDV = DG.Item(16, Index).Value
                M_cena_bez_DDV = DG.Item(5, Index).Value
                M_kolicina = DG.Item(4, Index).Value
                M_Rabatposto = DG.Item(7, Index).Value
                M_ProdCenaBezDDV = DG.Item(19, Index).Value

                M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV * (1 - (M_Rabatposto / 100))
                M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                M_EdinTrosak = 0
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina


                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_So_DDV - M_Edin_Cena_Bez_DDV
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                ' Margin is fixed at 0 here regardless of the prices loaded by ArtID_Kerko.
                M_Marza_Den = 0
                M_Marza_Pos = 0

                ' The value read from column 19 is replaced by the discounted purchase price, so
                ' after this runs the sale price equals the net unit price (90 in the example)
                ' whatever column 19 held.
                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                M_Prod_CenaSODDV = M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1)
                M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                ' Each result goes through NUmDec2 with 4 before being stored. Column 21 is
                ' written from the same product as M_Prod_IznosBezDDV.
                DG.Item(4, Index).Value = NUmDec2(M_kolicina, 4)                            ' Kolicina
                DG.Item(5, Index).Value = NUmDec2(M_cena_bez_DDV, 4)                        ' Cena bez DDV
                DG.Item(6, Index).Value = NUmDec2(M_Cena_SO_DDV, 4)                         ' Cena so DDV
                DG.Item(7, Index).Value = NUmDec2(M_Rabatposto, 4)                          ' Rabat
                DG.Item(8, Index).Value = NUmDec2(M_Rabatden, 4)                            ' RabatDen 
                DG.Item(9, Index).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)                   ' PravaVleznaCena
                DG.Item(10, Index).Value = NUmDec2(M_EdinTrosak, 4)                         ' Tovarenje
                DG.Item(11, Index).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)                   ' Vlezna Cena so DDV
                DG.Item(12, Index).Value = NUmDec2(M_Iznos_BezDDV, 4)
                DG.Item(13, Index).Value = NUmDec2(M_Iznos_So_DDV, 4)

                DG.Item(14, Index).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                DG.Item(15, Index).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                DG.Item(16, Index).Value = NUmDec2(M_Stapka_DDV, 4)                         ' Stapka DDV

                DG.Item(17, Index).Value = NUmDec2(M_Marza_Pos, 4)                          ' Marza %
                DG.Item(18, Index).Value = NUmDec2(M_Marza_Den, 4)                          ' Marza Den

                DG.Item(19, Index).Value = NUmDec2(M_ProdCenaBezDDV, 4)                     ' Prodazna Cena bez DDV
                DG.Item(20, Index).Value = NUmDec2(M_Prod_CenaSODDV, 4)                     ' Prodazna Cena so DDV
                DG.Item(21, Index).Value = NUmDec2((M_ProdCenaBezDDV * M_kolicina), 4)      ' Iznos bez DDV
                DG.Item(22, Index).Value = NUmDec2(M_Prod_IznosSoDDV, 4)                    ' Iznos so DDV

                DG.Item(23, Index).Value = 0
                DG.Item(24, Index).Value = 0

                ' Because M_Marza_Den is set to 0 above, this test is never true here, and columns
                ' 17 to 22 always end up LightGray.
                If M_Marza_Den < 0 Then
                    DG.Item(17, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(18, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(19, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(20, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(21, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(22, Index).Style.BackColor = Color.LightSalmon
                Else
                    DG.Item(17, Index).Style.BackColor = Color.LightGray
                    DG.Item(18, Index).Style.BackColor = Color.LightGray
                    DG.Item(19, Index).Style.BackColor = Color.LightGray
                    DG.Item(20, Index).Style.BackColor = Color.LightGray
                    DG.Item(21, Index).Style.BackColor = Color.LightGray
                    DG.Item(22, Index).Style.BackColor = Color.LightGray
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub

    ' ----------------------------------------------- 5 ----------------------------
    Public Sub Matematika_DDVMK_5()
        ' Same inputs, formulas, column writes and colouring as Matematika_DDVMK_4. The worked
        ' example given there applies unchanged.
        Dim Index As Integer

        Index = DG.CurrentRow.Index

        ' As in version 4, a non-numeric quantity skips everything, and conversion failures inside
        ' the Try are swallowed with no message.
        If IsNumeric(DG.Item(4, Index).Value) Then

            Try
                M_Stapka_DDV = DG.Item(16, Index).Value

                M_cena_bez_DDV = DG.Item(5, Index).Value
                M_kolicina = DG.Item(4, Index).Value
                M_Rabatposto = DG.Item(7, Index).Value
                M_ProdCenaBezDDV = DG.Item(19, Index).Value

                M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV * (1 - (M_Rabatposto / 100))
                M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                M_EdinTrosak = 0
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina


                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_So_DDV - M_Edin_Cena_Bez_DDV
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                M_Marza_Den = 0
                M_Marza_Pos = 0

                ' Here too, the sale price is overwritten with the discounted purchase price, so
                ' any price previously in column 19 is lost.
                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                M_Prod_CenaSODDV = M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1)
                M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina


                DG.Item(4, Index).Value = NUmDec2(M_kolicina, 4)                            ' Kolicina
                DG.Item(5, Index).Value = NUmDec2(M_cena_bez_DDV, 4)                        ' Cena bez DDV
                DG.Item(6, Index).Value = NUmDec2(M_Cena_SO_DDV, 4)                         ' Cena so DDV
                DG.Item(7, Index).Value = NUmDec2(M_Rabatposto, 4)                          ' Rabat
                DG.Item(8, Index).Value = NUmDec2(M_Rabatden, 4)   ' RabatDen 
                DG.Item(9, Index).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)     ' PravaVleznaCena
                DG.Item(10, Index).Value = NUmDec2(M_EdinTrosak, 4)                         ' Tovarenje
                DG.Item(11, Index).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)     ' Vlezna Cena so DDV
                DG.Item(12, Index).Value = NUmDec2(M_Iznos_BezDDV, 4)
                DG.Item(13, Index).Value = NUmDec2(M_Iznos_So_DDV, 4)

                DG.Item(14, Index).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                DG.Item(15, Index).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                DG.Item(16, Index).Value = NUmDec2(M_Stapka_DDV, 4)                         ' Stapka DDV

                DG.Item(17, Index).Value = NUmDec2(M_Marza_Pos, 4)                          ' Marza %
                DG.Item(18, Index).Value = NUmDec2(M_Marza_Den, 4)                          ' Marza Den

                DG.Item(19, Index).Value = NUmDec2(M_ProdCenaBezDDV, 4)                     ' Prodazna Cena bez DDV
                DG.Item(20, Index).Value = NUmDec2(M_Prod_CenaSODDV, 4)                     ' Prodazna Cena so DDV
                DG.Item(21, Index).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)      ' Iznos bez DDV
                DG.Item(22, Index).Value = NUmDec2(M_Prod_IznosSoDDV, 4)                    ' Iznos so DDV

                DG.Item(23, Index).Value = 0
                DG.Item(24, Index).Value = 0

                ' Margin is 0 at this point, so the LightGray branch is always the one taken.
                If M_Marza_Den < 0 Then
                    DG.Item(17, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(18, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(19, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(20, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(21, Index).Style.BackColor = Color.LightSalmon
                    DG.Item(22, Index).Style.BackColor = Color.LightSalmon
                Else
                    DG.Item(17, Index).Style.BackColor = Color.LightGray
                    DG.Item(18, Index).Style.BackColor = Color.LightGray
                    DG.Item(19, Index).Style.BackColor = Color.LightGray
                    DG.Item(20, Index).Style.BackColor = Color.LightGray
                    DG.Item(21, Index).Style.BackColor = Color.LightGray
                    DG.Item(22, Index).Style.BackColor = Color.LightGray
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

End Class
