' Recalculates and fills the rows of the form's DG grid for articles and their norm components.
' Art_ID_Nuk_Egziston checks an article number against the database and, when it is missing, lets
' the user pick one in a browse dialog whose result comes back through AABrowse. Grup_Art_Change
' copies the selected row's prices into editors and reloads DG2 with the article's norm
' components, then totals them into txt_Nor_Cena. The Matematika_DDVMK routines recompute the
' price, DDV and margin columns of the current row, passing intermediate values through the shared
' M_ fields, and act only when txt_PR1_konto starts with 633 or 630. Option Compare Text makes
' string comparisons here case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.ReportViewer

Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch values for the Matematika_DDVMK routines. Each routine reloads every field it reads
    ''' from the current row before computing, so nothing carries over from one call to the next.
    ''' </summary>
    Private M_cena_bez_DDV As Double
    Private M_kolicina As Double
    Private M_Iznos_BezDDV As Double
    Private M_Stapka_DDV As Double
    Private M_EdinTrosak As Double
    Private M_Marza_Den As Double
    Private M_Edin_Cena_so_Troshak As Double
    Private M_KIznos_So_Troshak As Double
    Private M_ProdCenaBezDDV As Double
    Private M_Prod_CenaSODDV As Double
    Private M_Prod_IznosSoDDV As Double
    Private M_Marza_Pos As Double
    Private M_Cena_SO_DDV As Double
    Private M_Prod_IznosBezDDV As Double

    ''' <summary>
    ''' Looks up the article by internal number, joined to its tax type. Only the row count matters:
    ''' if no row is found, the browse form opens modally and whatever AABrowse holds afterwards
    ''' goes into column 1 of the current row; otherwise AABrowse is set to the given number.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim dbcon As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable

        dbcon.ConnectionString = My.Settings.DBConnStr

        Dim sql As String

        sql = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " + _
             "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK, " + _
             " art.Art_Sherbim, llojtatimesh.Tatim_Perqin " + _
             " FROM art , llojtatimesh " + _
             " WHERE art.Art_NrIntern = @Art_NrIntern AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        dbcon.Open()

        da = New MySqlDataAdapter(sql, dbcon)
        da.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", artikulli_id)
        da.Fill(dt)

        dbcon.Close()

        If dt.Rows.Count = 0 Then

            Dim frm As New Mat_VlezniFakturi_Art_Browse

            ' The dialog is seeded from what is already in column 1 of the current row, not from
            ' artikulli_id, so DG.CurrentRow must not be Nothing.
            frm.T_Art = DG.Item(1, DG.CurrentRow.Index).Value

            frm.Par_Prodhim = 1

            frm.ShowDialog()

            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        Else

            AABrowse = artikulli_id

        End If

    End Sub
    ''' <summary>
    ''' Left-pads whole numbers to six characters by range: 42 gives "000042" and 123456 gives
    ''' "123456". Values above 99999 are returned as they are, and fractional values keep their
    ''' decimals after the padding, so 7.5 gives "000007.5".
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String

        Dim Broj_NOv As String = ""

        If vlera <= 9 Then

            Broj_NOv = "00000" & vlera

        ElseIf vlera <= 99 Then
            Broj_NOv = "0000" & vlera

        ElseIf vlera <= 999 Then
            Broj_NOv = "000" & vlera

        ElseIf vlera <= 9999 Then
            Broj_NOv = "00" & vlera

        ElseIf vlera <= 99999 Then
            Broj_NOv = "0" & vlera

        ElseIf vlera > 99999 Then
            Broj_NOv = vlera.ToString
        End If

        Return Broj_NOv

    End Function
    ''' <summary>
    ''' A Prg_Odluka_NabCeni setting of 3 selects stored norm prices. Any other value selects prices
    ''' computed per year. Both variants fill the same editors and DG2 columns.
    ''' </summary>
    Sub Grup_Art_Change(ByVal Row As Integer)
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            Call Grup_Art_Change_Planska(Row)
        Else
            Call Grup_Art_Change_Prosecna(Row)
        End If
    End Sub
    ''' <summary>
    ''' Shows the chosen row in GRP_BOX and the editors, then rebuilds DG2 from mat_normativ for the
    ''' article in column 1. Each component is priced through Prosecna_Nabavna_Cena for the year of
    ''' cmb_Data. With an empty DG only the editors are zeroed, and DG2 and txt_Nor_Cena keep their
    ''' old content.
    ''' </summary>
    Sub Grup_Art_Change_Prosecna(ByVal Row As Integer)

        Dim Prosecna_NabavnaCena As Double
        Dim Mydate As Date = cmb_Data.Value

        If DG.Rows.Count > 0 Then
            ' Any error after this point, such as a Row outside DG, is shown and leaves the editors
            ' as far as they got.
            Try
                GRP_BOX.Text = "BarCode: " & DG.Rows(Row).Cells(20).Value & " Един. Мера:" & DG.Rows(Row).Cells(3).Value

                A_Cena.Value = DG.Rows(Row).Cells(5).Value ' Cena? Bez DDV NEODmet Cena
                A_Rabat.Value = DG.Rows(Row).Cells(7).Value 'Stapka na Rabat
                a_CenaBezDDV.Value = DG.Rows(Row).Cells(12).Value ' Cena BEZ DDV
                A_IznosDDV.Value = DG.Rows(Row).Cells(13).Value ' IZNOS DDV
                A_CenaSoDDV.Value = DG.Rows(Row).Cells(14).Value ' Cena SO DDV

                ' Clearing first keeps components of the previously selected article from staying
                ' in DG2. Rows are inserted at index i, so they appear in query order.
                DG2.Rows.Clear()

                Dim sql As String

                ' ProsNabCena is returned as a constant 0. Column 3 of DG2 is filled by
                ' Prosecna_Nabavna_Cena instead.
                sql = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, " + _
                    "0 AS ProsNabCena, mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd " + _
                    "FROM mat_normativ " + _
                    " WHERE mat_normativ.normativ_nrintern = @normativ_nrintern"

                ' A database error shows a message, but the total below still runs over whatever
                ' rows DG2 received.
                Try
                    Dim dbcon As New MySqlConnection(My.Settings.DBConnStr)
                    Dim ds As New DataTable
                    Dim da As MySqlDataAdapter

                    dbcon.Open()

                    ds.Clear()

                    Dim cmd As New MySqlCommand

                    da = New MySqlDataAdapter(sql, dbcon)
                    da.SelectCommand.Parameters.AddWithValue("@normativ_nrintern", DG.Rows(Row).Cells(1).Value)
                    da.Fill(ds)

                    dbcon.Close()

                    If ds.Rows.Count > 0 Then
                        For i As Integer = 0 To ds.Rows.Count - 1

                            DG2.Rows.Insert(i)

                            DG2.Item(0, i).Value = ds.Rows(i)(0)
                            DG2.Item(1, i).Value = ds.Rows(i)(1)
                            DG2.Item(2, i).Value = ds.Rows(i)(2)
                            ' The price is looked up by component code, by normativ_OrgEd (result
                            ' column 5) and by the year of the document date.
                            DG2.Item(3, i).Value = Prosecna_Nabavna_Cena(ds.Rows(i)(0).ToString, ds.Rows(i)(5).ToString, Mydate.Year)
                            DG2.Item(4, i).Value = ds.Rows(i)(4)
                            ' Column 5 is quantity times unit price, passed through NUmDec2 with
                            ' 5. For example, 2.5 × 10.2 gives 25.5.
                            DG2.Item(5, i).Value = NUmDec2((ds.Rows(i)(2) * DG2.Item(3, i).Value), 5)

                        Next
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try

                ' Adds column 5 only for rows whose quantity cell is numeric. For example,
                ' components of 25.5 and 4.0 give 29.5. Unlike the stored-price variant, the total
                ' is not passed through rumb.
                Prosecna_NabavnaCena = 0.0
                For i As Integer = 0 To DG2.Rows.Count - 1
                    If IsNumeric(DG2.Item(2, i).Value) Then
                        Prosecna_NabavnaCena = Prosecna_NabavnaCena + DG2.Item(5, i).Value
                    End If
                Next
                txt_Nor_Cena.Value = Prosecna_NabavnaCena
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Else
            GRP_BOX.Text = ""

            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Grup_Art_Change_Prosecna, except that the unit price is normativ_cena stored on
    ''' each mat_normativ row, no date is needed, and the total goes through rumb.
    ''' </summary>
    Sub Grup_Art_Change_Planska(ByVal Row As Integer)

        Dim Prosecna_NabavnaCena As Double

        If DG.Rows.Count > 0 Then
            Try
                GRP_BOX.Text = "BarCode: " & DG.Rows(Row).Cells(20).Value & " Един. Мера:" & DG.Rows(Row).Cells(3).Value

                A_Cena.Value = DG.Rows(Row).Cells(5).Value ' Cena? Bez DDV NEODmet Cena
                A_Rabat.Value = DG.Rows(Row).Cells(7).Value 'Stapka na Rabat
                a_CenaBezDDV.Value = DG.Rows(Row).Cells(12).Value ' Cena BEZ DDV
                A_IznosDDV.Value = DG.Rows(Row).Cells(13).Value ' IZNOS DDV
                A_CenaSoDDV.Value = DG.Rows(Row).Cells(14).Value ' Cena SO DDV

                DG2.Rows.Clear()

                Dim sql As String

                sql = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, " + _
                    "mat_normativ.normativ_cena AS ProsNabCena, mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd " + _
                    "FROM mat_normativ " + _
                    " WHERE mat_normativ.normativ_nrintern = @normativ_nrintern"


                Try
                    Dim dbcon As New MySqlConnection(My.Settings.DBConnStr)
                    Dim ds As New DataTable
                    Dim da As MySqlDataAdapter

                    dbcon.Open()

                    ds.Clear()

                    Dim cmd As New MySqlCommand

                    da = New MySqlDataAdapter(sql, dbcon)
                    da.SelectCommand.Parameters.AddWithValue("@normativ_nrintern", DG.Rows(Row).Cells(1).Value)
                    da.Fill(ds)

                    dbcon.Close()

                    If ds.Rows.Count > 0 Then
                        For i As Integer = 0 To ds.Rows.Count - 1

                            DG2.Rows.Insert(i)

                            DG2.Item(0, i).Value = ds.Rows(i)(0)
                            DG2.Item(1, i).Value = ds.Rows(i)(1)
                            DG2.Item(2, i).Value = ds.Rows(i)(2)
                            DG2.Item(3, i).Value = ds.Rows(i)(3)
                            DG2.Item(4, i).Value = ds.Rows(i)(4)
                            ' Multiplies the values just written to DG2, which are the same
                            ' quantity and stored price read from the query.
                            DG2.Item(5, i).Value = NUmDec2((DG2.Item(2, i).Value * DG2.Item(3, i).Value), 5)
                        Next
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try

                Prosecna_NabavnaCena = 0.0

                For i As Integer = 0 To DG2.Rows.Count - 1
                    If IsNumeric(DG2.Item(2, i).Value) Then
                        Prosecna_NabavnaCena = Prosecna_NabavnaCena + DG2.Item(5, i).Value
                    End If
                Next

                txt_Nor_Cena.Value = rumb(Prosecna_NabavnaCena)
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Else
            GRP_BOX.Text = ""

            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Totals column 4 over all DG rows, skipping non-numeric cells such as a blank new row. An
    ''' empty grid gives 0.
    ''' </summary>
    Public Function Kthe_Kolicina() As Double

        Dim rez As Double = 0.0

        For i As Integer = 0 To DG.Rows.Count - 1

            If IsNumeric(DG.Item(4, i).Value) Then

                rez = rez + DG.Item(4, i).Value

            End If


        Next

        Return rez

    End Function
    ''' <summary>
    ''' Sums column 5 × column 4 for rows whose column 4 is numeric. For example, rows (qty 2, price
    ''' 10) and (qty 3, price 4) give 32. Only column 4 is checked, so column 5 in those rows must
    ''' convert to Double.
    ''' </summary>
    Public Function Kthe_Iznosin() As Double

        Dim rez As Double = 0.0

        For i As Integer = 0 To DG.Rows.Count - 1

            If IsNumeric(DG.Item(4, i).Value) Then

                rez = rez + (DG.Item(5, i).Value * DG.Item(4, i).Value)

            End If


        Next

        Return rez

    End Function

    ''' <summary>
    ''' Full recalculation of the current row from quantity, price, unit cost, DDV rate, margin and
    ''' sale price. A sale price above 0 in column 13 drives the margin; otherwise the margin in
    ''' column 11 drives the sale price. Columns 4 to 18 are rewritten, and columns 11 to 16 are
    ''' colored by the sign of the money margin.
    ''' </summary>
    Sub Matematika_DDVMK_4()

        ' txt_PR1_konto needs at least three characters, or Substring throws outside any Try. Or
        ' evaluates both comparisons.
        If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
            Dim sel_row As Integer = DG.CurrentRow.Index

            ' Rows with a non-numeric quantity are left untouched, with no message.
            If IsNumeric(DG.Item(4, sel_row).Value) Then
                ' Any non-numeric cell ends the calculation with a message. The grid keeps only what was
                ' written before the failure.
                Try
                    M_kolicina = DG.Item(4, sel_row).Value
                    M_cena_bez_DDV = DG.Item(5, sel_row).Value
                    M_EdinTrosak = DG.Item(6, sel_row).Value

                    M_Stapka_DDV = DG.Item(10, sel_row).Value
                    M_Marza_Pos = DG.Item(11, sel_row).Value

                    M_Cena_SO_DDV = (M_cena_bez_DDV) * ((M_Stapka_DDV / 100) + 1)

                    M_ProdCenaBezDDV = DG.Item(13, sel_row).Value

                    ' Cost per unit is price plus unit cost, and both amounts scale by quantity.
                    ' For example, price 100, cost 10 and quantity 3 give 110, 300 and 330.
                    M_Edin_Cena_so_Troshak = M_cena_bez_DDV + M_EdinTrosak
                    M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                    M_KIznos_So_Troshak = M_Edin_Cena_so_Troshak * M_kolicina

                    If M_ProdCenaBezDDV > 0 Then

                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_so_Troshak

                        ' The margin percent is (sale − cost) / cost × 100, so sale 132 over cost
                        ' 110 gives 20. A zero cost gives an infinite or NaN Double here rather
                        ' than an exception.
                        M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_so_Troshak)) / M_Edin_Cena_so_Troshak

                    Else

                        ' The sale price is raised from cost by the margin percent. With cost 110,
                        ' margin 20, DDV rate 18 and quantity 3, this gives 132, then 155.76 with
                        ' DDV, then amounts of 396 and 467.28.
                        M_ProdCenaBezDDV = (M_Edin_Cena_so_Troshak * M_Marza_Pos / 100) + M_Edin_Cena_so_Troshak

                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_so_Troshak

                    End If

                    ' Inputs are written back through NUmDec2 with 4 as well, so the grid's input
                    ' cells are normalized too, not only the derived ones.
                    DG.Item(4, sel_row).Value = NUmDec2(M_kolicina, 4)
                    DG.Item(5, sel_row).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG.Item(6, sel_row).Value = NUmDec2(M_EdinTrosak, 4)
                    DG.Item(7, sel_row).Value = NUmDec2(M_Edin_Cena_so_Troshak, 4)
                    DG.Item(8, sel_row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG.Item(9, sel_row).Value = NUmDec2(M_KIznos_So_Troshak, 4)

                    DG.Item(10, sel_row).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG.Item(11, sel_row).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Item(12, sel_row).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Item(13, sel_row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Item(14, sel_row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Item(15, sel_row).Value = NUmDec2(M_Prod_IznosBezDDV, 4)
                    DG.Item(16, sel_row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)

                    ' DDV per unit and per row. In the example above, 155.76 − 132 gives 23.76,
                    ' and times 3 gives 71.28.
                    DG.Item(17, sel_row).Value = NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 4)
                    DG.Item(18, sel_row).Value = NUmDec2((M_Prod_CenaSODDV - M_ProdCenaBezDDV) * M_kolicina, 4)

                    ' A negative money margin, meaning a sale price below the cost per unit, marks
                    ' the six sales columns in salmon. Any other result resets them to light gray.
                    If M_Marza_Den < 0 Then
                        DG.Item(11, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(12, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(13, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(14, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(15, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(16, sel_row).Style.BackColor = Color.LightSalmon
                    Else

                        DG.Item(11, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(12, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(13, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(14, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(15, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(16, sel_row).Style.BackColor = Color.LightGray
                    End If

                Catch ex As Exception
                    MsgBox(ex.ToString)


                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Recalculates after a margin edit. It reads the cost per unit already in column 7 and always
    ''' derives the sale price from column 11, ignoring any sale price in column 13. Columns 4 to 10
    ''' are not recomputed.
    ''' </summary>
    Sub Matematika_DDVMK_11()


        If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
            Dim sel_row As Integer = DG.CurrentRow.Index

            If IsNumeric(DG.Item(4, sel_row).Value) Then


                Try
                    M_kolicina = DG.Item(4, sel_row).Value

                    M_Edin_Cena_so_Troshak = DG.Item(7, sel_row).Value
                    M_Stapka_DDV = DG.Item(10, sel_row).Value
                    M_Marza_Pos = DG.Item(11, sel_row).Value


                    M_ProdCenaBezDDV = (M_Edin_Cena_so_Troshak * M_Marza_Pos / 100) + M_Edin_Cena_so_Troshak

                    M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                    M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_so_Troshak


                    DG.Item(11, sel_row).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Item(12, sel_row).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Item(13, sel_row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Item(14, sel_row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Item(15, sel_row).Value = NUmDec2(M_Prod_IznosBezDDV, 4)
                    DG.Item(16, sel_row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)

                    DG.Item(17, sel_row).Value = NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 4)
                    DG.Item(18, sel_row).Value = NUmDec2((M_Prod_CenaSODDV - M_ProdCenaBezDDV) * M_kolicina, 4)



                    If M_Marza_Den < 0 Then
                        DG.Item(11, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(12, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(13, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(14, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(15, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(16, sel_row).Style.BackColor = Color.LightSalmon
                    Else

                        DG.Item(11, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(12, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(13, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(14, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(15, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(16, sel_row).Style.BackColor = Color.LightGray

                    End If

                Catch ex As Exception
                    MsgBox(ex.ToString)


                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Recalculates after a sale price edit. It keeps column 13 as given and derives both margins
    ''' from it and the cost in column 7. Here a sale price of 0 is not special and gives a margin
    ''' of −100%.
    ''' </summary>
    Sub Matematika_DDVMK_13()

        If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
            Dim sel_row As Integer = DG.CurrentRow.Index

            If IsNumeric(DG.Item(4, sel_row).Value) Then


                Try
                    M_kolicina = DG.Item(4, sel_row).Value

                    M_Edin_Cena_so_Troshak = DG.Item(7, sel_row).Value
                    M_Stapka_DDV = DG.Item(10, sel_row).Value
                    M_ProdCenaBezDDV = DG.Item(13, sel_row).Value

                    M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                    M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_so_Troshak

                    ' For example, cost 110 and sale 99 give a money margin of −11 and a percent
                    ' of −10, so the row turns salmon.
                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_so_Troshak)) / M_Edin_Cena_so_Troshak

                    DG.Item(11, sel_row).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Item(12, sel_row).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Item(13, sel_row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Item(14, sel_row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Item(15, sel_row).Value = NUmDec2(M_Prod_IznosBezDDV, 4)
                    DG.Item(16, sel_row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)

                    DG.Item(17, sel_row).Value = NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 4)
                    DG.Item(18, sel_row).Value = NUmDec2((M_Prod_CenaSODDV - M_ProdCenaBezDDV) * M_kolicina, 4)

                    If M_Marza_Den < 0 Then
                        DG.Item(11, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(12, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(13, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(14, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(15, sel_row).Style.BackColor = Color.LightSalmon
                        DG.Item(16, sel_row).Style.BackColor = Color.LightSalmon
                    Else

                        DG.Item(11, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(12, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(13, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(14, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(15, sel_row).Style.BackColor = Color.LightGray
                        DG.Item(16, sel_row).Style.BackColor = Color.LightGray

                    End If

                Catch ex As Exception
                    MsgBox(ex.ToString)


                End Try

            End If
        End If

    End Sub

End Class
