Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Proizvod_Presm_Stavki_Kolicina
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TipDok filters the incoming stock queries and must be set before print_Stavki runs.
    ''' </summary>
    Public Property TipDok As String

    ''' <summary>
    ''' These fields are scratch values shared by the pricing routines and hold whatever the last
    ''' computed row left in them.
    ''' </summary>
    Dim M_kolicina As Double
    Dim M_Kolicina_Kalo As Double
    Dim M_Edin_Cena_Bez_DDV As Double
    Dim M_Vrednost_Kalo As Double
    Dim M_Troshoci As Double
    Dim M_Edin_Cena_So_Trosh As Double
    Dim M_Iznos_Bez_DDV As Double
    Dim M_Iznos_So_Trosh As Double
    Dim M_DDV_Stapka As Double
    Dim M_Marza_Pos As Double
    Dim M_Marza_Den As Double
    Dim M_Prod_Cena_Bez_DDV As Double
    Dim M_Prod_Cena_So_DDV As Double
    Dim M_Prod_Iznos_Bez_DDV As Double
    Dim M_Prod_Iznos_So_DDV As Double
    Dim M_DDV_Edin_Izlez As Double
    Dim M_DDV_Iznos_Izlez As Double
    ''' <summary>
    ''' Builds three queries for the print form: a header with one row per document, the incoming
    ''' detail lines with article and partner names, and the outgoing lines. All three filter on the
    ''' document number, the PR1 account text and the year of cmb_Data, so a document with the same
    ''' number from another year is not printed.
    ''' </summary>
    Sub print_Stavki()
        Dim RData As Date
        RData = CDate(cmb_Data.Value)
        Dim pr As New MatEX_Prodazba_Print
        pr.Par_RPT_SQL = " " &
     "SELECT mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, konplan_anal.Anal_Emri " &
     " FROM mat_stavki_in " &
     " INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto " &
     "  WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & MySqlHelper.EscapeString(TipDok) & "' " &
     " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " &
     " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "'  " &
     " AND YEAR(Mat_ST_IN_Datum) = '" & RData.Year & "' " &
     " GROUP BY mat_stavki_in.Mat_ST_IN_BrDok ; "
        pr.Par_RPT_SQL2 = " " &
      "SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, " &
      "mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
      " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, " &
      "mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " &
      " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, " &
      "mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
      " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
      "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
      " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
      " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " &
      " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " &
      "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " &
      " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, konplan_anal.Anal_Emri " &
      " FROM 	mat_stavki_in INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
      " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & MySqlHelper.EscapeString(TipDok) & "' " &
      " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " &
      " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " &
      " AND YEAR(Mat_ST_IN_Datum) = '" & RData.Year & "' " &
      "ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC; "

        ' Outgoing lines are summed per row number, article, price, VAT rate and place. Repeated
        ' entries of the same item therefore print once with total quantity and amount, while
        ' lines that differ in price stay separate. The buyer filter uses the same PR1 text that
        ' the incoming queries match on Pr1.
        pr.Par_RPT_SQL3 = "SELECT mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, SUM(mat_stavki_out.Mat_Stavki_Out_Kolicina)  as Mat_Stavki_Out_Kolicina , " &
     "mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV)  as Mat_Stavki_Out_IznosBezDDV, mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_ProdMesto " &
     " FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = '633010' AND mat_stavki_out.Mat_Stavki_Out_BrDok = " & txt_Br_Kalk.Value.ToString &
     " AND mat_stavki_out.Mat_Stavki_Out_Kupuvac = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "'     AND YEAR(Mat_Stavki_Out_Datum) = '" & RData.Year & "'  GROUP BY mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_ProdMesto ;"
        pr.Par_llojPrint = "Proizvok_Kalk_RabNal"
        pr.Par_FID = NewFID
        pr.ShowDialog()
        ' ShowDialog blocks until the print form closes, so this form closes only after printing
        ' ends.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Routes an edit by column index, so these numbers must match the grid layout: 3 quantity, 4
    ''' waste, 7 expenses, 12 margin percent, 14 price without VAT, 15 price with VAT. Totals are
    ''' recomputed after every edit.
    ''' </summary>
    Private Sub DG_CellEndEdit1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit

        Dim n As Integer
        n = DG.CurrentRow.Index

        Select Case DG.CurrentCell.ColumnIndex
            Case 0
                ' AABrowse is cleared first, so ArtID_Kerko_Proizvod receives only what this
                ' lookup leaves in it.
                AABrowse = ""
                Dim CellValue As String
                CellValue = DG.Item(0, DG.CurrentRow.Index).Value
                ' A numeric entry is treated as an article ID and passed through GenerateID; any
                ' other text is looked up as a name.
                If IsNumeric(CellValue) Then
                    CellValue = GenerateID(CellValue)
                    Art_ID_Nuk_Egziston(CellValue)
                    ArtID_Kerko_Proizvod(AABrowse)
                Else
                    Art_Emri_Nuk_Egziston(CellValue)
                    ArtID_Kerko_Proizvod(AABrowse)
                End If
            ' Quantity, waste and expense edits reprice all rows, because the unit cost depends on
            ' the quantities in every row.
            Case 3 'KOLICINA
                Matematika_DG_3()
            Case 4 'KOLICINA KALO
                Matematika_DG_3()
            Case 7 'TROSHOCI
                Matematika_DG_3()
            Case 12
                matematika_DG_12()
            Case 14
                matematika_DG_14()
            Case 15
                matematika_DG_15()
        End Select
        mat_Shumat_Gjithsej()
    End Sub
    ''' <summary>
    ''' Spreads Nab_Cena_Iznos over the total quantity of all rows, counting both the kept quantity
    ''' and the waste, then reprices every row with a numeric quantity. For example, 1000 over rows
    ''' (90 kept, 10 waste) and (100 kept, 0 waste) gives 200 units and a unit cost of 5.00.
    ''' </summary>
    Sub Matematika_DG_3()


        If DG.Rows.Count > 0 Then
            If DG.Rows.Count > 0 Then

                Dim Vkup_Kol = 0.00
                Dim Nab_Cena_Edin As Double = 0.00
                Dim K As Integer
                Dim T As Integer

                For K = 0 To (DG.Rows.Count - 1)
                    If IsNumeric(DG.Item(3, K).Value) Then
                        Vkup_Kol = Vkup_Kol + DG.Item(3, K).Value + DG.Item(4, K).Value
                    End If
                Next
                ' When the summed quantity is zero, Double division yields Infinity or NaN, and
                ' that value flows into every row below.
                Nab_Cena_Edin = Nab_Cena_Iznos / Vkup_Kol

                For T = 0 To (DG.Rows.Count - 1)
                    If IsNumeric(DG.Item(3, T).Value) Then

                        M_kolicina = DG.Item(3, T).Value 'KOLICINA OSTANALA
                        M_Kolicina_Kalo = DG.Item(4, T).Value   'KOLICINA NA OTPAD
                        M_DDV_Stapka = DG.Item(11, T).Value
                        M_Troshoci = DG.Item(7, T).Value
                        M_Prod_Cena_Bez_DDV = DG.Item(14, T).Value

                        ' The waste is valued at the shared unit cost and loaded onto the kept
                        ' units, while expenses (column 7) are added per unit as typed. With a
                        ' unit cost of 5, waste of 10, a kept quantity of 90 and expenses of 0.5,
                        ' the result is 5 + 50/90 + 0.5 = 6.0556.
                        M_Edin_Cena_Bez_DDV = Nab_Cena_Edin
                        M_Vrednost_Kalo = M_Kolicina_Kalo * M_Edin_Cena_Bez_DDV
                        M_Edin_Cena_So_Trosh = M_Edin_Cena_Bez_DDV + (M_Vrednost_Kalo / M_kolicina) + M_Troshoci
                        M_Iznos_Bez_DDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_Trosh = M_Edin_Cena_So_Trosh * M_kolicina

                        ' The sale price in column 14 is kept as entered, and everything else
                        ' follows from it. A price of 8 at a rate of 18 gives 8*18/100 + 8 = 9.44
                        ' before rumb.
                        M_Prod_Cena_So_DDV = rumb((M_Prod_Cena_Bez_DDV * M_DDV_Stapka) / 100 + M_Prod_Cena_Bez_DDV)
                        M_Prod_Iznos_Bez_DDV = rumb(M_Prod_Cena_Bez_DDV * M_kolicina)
                        M_Prod_Iznos_So_DDV = rumb(M_Prod_Cena_Bez_DDV * M_kolicina * M_DDV_Stapka / 100 + M_Prod_Cena_Bez_DDV * M_kolicina)

                        ' This is the VAT per unit, i.e. price*rate/100. In the example above it
                        ' is 1.44.
                        M_DDV_Edin_Izlez = (((M_Prod_Cena_Bez_DDV * M_DDV_Stapka) / 100) + M_Prod_Cena_Bez_DDV) - M_Prod_Cena_Bez_DDV
                        M_DDV_Iznos_Izlez = M_DDV_Edin_Izlez * M_kolicina
                        ' The margin percent is measured against the cost including waste and
                        ' expenses. Here (8 - 6.0556) / 6.0556 * 100 is about 32.11.
                        M_Marza_Pos = (M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh) / M_Edin_Cena_So_Trosh * 100
                        M_Marza_Den = M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh

                        ' The cost columns are written back through NUmDec2. The column 12, 14 and
                        ' 15 handlers read column 8 from the grid, so they work from what NUmDec2
                        ' returned, not from M_Edin_Cena_So_Trosh.
                        DG.Item(3, T).Value = M_kolicina
                        DG.Item(4, T).Value = M_Kolicina_Kalo
                        DG.Item(5, T).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 2)
                        DG.Item(6, T).Value = NUmDec2(M_Vrednost_Kalo, 2)
                        DG.Item(7, T).Value = NUmDec2(M_Troshoci, 2)
                        DG.Item(8, T).Value = NUmDec2(M_Edin_Cena_So_Trosh, 2)
                        DG.Item(9, T).Value = NUmDec2(M_Iznos_Bez_DDV, 2)
                        DG.Item(10, T).Value = NUmDec2(M_Iznos_So_Trosh, 2)
                        DG.Item(11, T).Value = M_DDV_Stapka
                        DG.Item(12, T).Value = NUmDec2(M_Marza_Pos, 2)
                        DG.Item(13, T).Value = NUmDec2(M_Marza_Den, 2)
                        DG.Item(14, T).Value = rumb(M_Prod_Cena_Bez_DDV)
                        DG.Item(15, T).Value = M_Prod_Cena_So_DDV
                        DG.Item(16, T).Value = M_Prod_Iznos_Bez_DDV
                        DG.Item(17, T).Value = M_Prod_Iznos_So_DDV
                        DG.Item(18, T).Value = NUmDec2(M_DDV_Edin_Izlez, 2)
                        DG.Item(19, T).Value = NUmDec2(M_DDV_Iznos_Izlez, 2)
                    End If
                Next

            End If
        End If


    End Sub
    ''' <summary>
    ''' A margin percent edit drives the price forward, for the current row only. A cost of 6.06
    ''' with a 25 margin gives 7.575, and 8.9385 with VAT at 18. Unlike Matematika_DG_3, columns 15
    ''' to 17 here are not passed through rumb.
    ''' </summary>
    Sub matematika_DG_12()
        Dim i As Integer
        i = DG.CurrentRow.Index
        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then


            M_kolicina = DG.Item(3, i).Value
            M_DDV_Stapka = DG.Item(11, i).Value
            M_Edin_Cena_So_Trosh = DG.Item(8, i).Value
            M_Marza_Pos = DG.Item(12, i).Value

            M_Prod_Cena_Bez_DDV = (M_Edin_Cena_So_Trosh * M_Marza_Pos) / 100 + M_Edin_Cena_So_Trosh
            M_Prod_Cena_So_DDV = M_Prod_Cena_Bez_DDV * M_DDV_Stapka / 100 + M_Prod_Cena_Bez_DDV
            M_Prod_Iznos_Bez_DDV = M_Prod_Cena_Bez_DDV * M_kolicina
            M_Prod_Iznos_So_DDV = M_Prod_Cena_So_DDV * M_kolicina
            M_Marza_Den = M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh
            M_DDV_Edin_Izlez = M_Prod_Cena_So_DDV - M_Prod_Cena_Bez_DDV
            M_DDV_Iznos_Izlez = M_DDV_Edin_Izlez * M_kolicina

            DG.Item(12, i).Value = NUmDec2(M_Marza_Pos, 2)
            DG.Item(13, i).Value = NUmDec2(M_Marza_Den, 2)
            DG.Item(14, i).Value = rumb(M_Prod_Cena_Bez_DDV)
            DG.Item(15, i).Value = M_Prod_Cena_So_DDV
            DG.Item(16, i).Value = M_Prod_Iznos_Bez_DDV
            DG.Item(17, i).Value = M_Prod_Iznos_So_DDV
            DG.Item(18, i).Value = NUmDec2(M_DDV_Edin_Izlez, 2)
            DG.Item(19, i).Value = NUmDec2(M_DDV_Iznos_Izlez, 2)
        End If
    End Sub
    ''' <summary>
    ''' A price-without-VAT edit derives the margin for the current row only. A zero cost in column
    ''' 8 makes the margin percent Infinity or NaN.
    ''' </summary>
    Sub matematika_DG_14()
        Dim i As Integer
        i = DG.CurrentRow.Index
        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then


            M_kolicina = DG.Item(3, i).Value
            M_DDV_Stapka = DG.Item(11, i).Value
            M_Edin_Cena_So_Trosh = DG.Item(8, i).Value
            M_Prod_Cena_Bez_DDV = DG.Item(14, i).Value

            M_Prod_Cena_So_DDV = M_Prod_Cena_Bez_DDV * M_DDV_Stapka / 100 + M_Prod_Cena_Bez_DDV
            M_Prod_Iznos_Bez_DDV = M_Prod_Cena_Bez_DDV * M_kolicina
            M_Prod_Iznos_So_DDV = M_Prod_Cena_So_DDV * M_kolicina
            M_Marza_Den = M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh
            M_Marza_Pos = (M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh) / M_Edin_Cena_So_Trosh * 100
            M_DDV_Edin_Izlez = M_Prod_Cena_So_DDV - M_Prod_Cena_Bez_DDV
            M_DDV_Iznos_Izlez = M_DDV_Edin_Izlez * M_kolicina

            DG.Item(12, i).Value = NUmDec2(M_Marza_Pos, 2)
            DG.Item(13, i).Value = NUmDec2(M_Marza_Den, 2)
            DG.Item(14, i).Value = rumb(M_Prod_Cena_Bez_DDV)
            DG.Item(15, i).Value = M_Prod_Cena_So_DDV
            DG.Item(16, i).Value = M_Prod_Iznos_Bez_DDV
            DG.Item(17, i).Value = M_Prod_Iznos_So_DDV
            DG.Item(18, i).Value = NUmDec2(M_DDV_Edin_Izlez, 2)
            DG.Item(19, i).Value = NUmDec2(M_DDV_Iznos_Izlez, 2)
        End If
    End Sub
    ''' <summary>
    ''' A price-with-VAT edit backs out the net price, e.g. 9.44 / 1.18 = 8, and keeps column 15 as
    ''' typed.
    ''' </summary>
    Sub matematika_DG_15()
        Dim i As Integer
        i = DG.CurrentRow.Index
        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then

            M_kolicina = DG.Item(3, i).Value
            M_DDV_Stapka = DG.Item(11, i).Value
            M_Edin_Cena_So_Trosh = DG.Item(8, i).Value

            M_Prod_Cena_So_DDV = DG.Item(15, i).Value

            M_Prod_Cena_Bez_DDV = M_Prod_Cena_So_DDV / ((M_DDV_Stapka / 100) + 1)
            M_Prod_Iznos_Bez_DDV = M_Prod_Cena_Bez_DDV * M_kolicina
            M_Prod_Iznos_So_DDV = M_Prod_Cena_So_DDV * M_kolicina
            M_Marza_Den = M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh
            M_Marza_Pos = (M_Prod_Cena_Bez_DDV - M_Edin_Cena_So_Trosh) / M_Edin_Cena_So_Trosh * 100
            M_DDV_Edin_Izlez = M_Prod_Cena_So_DDV - M_Prod_Cena_Bez_DDV
            M_DDV_Iznos_Izlez = M_DDV_Edin_Izlez * M_kolicina

            DG.Item(12, i).Value = NUmDec2(M_Marza_Pos, 2)
            DG.Item(13, i).Value = NUmDec2(M_Marza_Den, 2)
            DG.Item(14, i).Value = rumb(M_Prod_Cena_Bez_DDV)
            DG.Item(15, i).Value = M_Prod_Cena_So_DDV
            DG.Item(16, i).Value = M_Prod_Iznos_Bez_DDV
            DG.Item(17, i).Value = M_Prod_Iznos_So_DDV
            DG.Item(18, i).Value = NUmDec2(M_DDV_Edin_Izlez, 2)
            DG.Item(19, i).Value = NUmDec2(M_DDV_Iznos_Izlez, 2)
        End If
    End Sub
    ''' <summary>
    ''' Delete removes the current row and then reprices the remaining ones, since a removed row
    ''' changes the total quantity and so the unit cost of every other row. Any exception raised
    ''' here is caught and dropped without a message.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown

        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        Matematika_DG_3()
                        mat_Shumat_Gjithsej()
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Inserts one outgoing line on its own connection, so lines saved by earlier calls stay saved
    ''' if a later call fails. Errors are passed on to the caller, whose per-row Catch in
    ''' Incizo_BTN_F9 shows them and stops the save.
    ''' </summary>
    Sub Insert_Incizo_Stavki_OUT(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String,
                                 ByVal Out_TipDok As String, ByVal Out_Datum As Date,
                                 ByVal Out_Rok As Integer, ByVal Out_DatumDO As Date,
                                 ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String,
                                 ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String,
                                 ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double,
                                 ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double,
                                 ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double,
                                 ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String,
                                 ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal dataora As String)
        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlCom As New MySqlCommand
            Dim Sql As String
            Sql = "INSERT INTO mat_stavki_Out (" &
                    " Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " &
                    " Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " &
                    " Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " &
                    " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " &
                    " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec " &
                    " ) " &
                " VALUES ( " &
                    " @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " &
                    " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv, " &
                    " @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen, " &
                    " @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " &
                    " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec " &
                    " ) "


            conn.Open()
            With sqlCom
                .CommandText = Sql
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' dataora is appended to the format pattern, not to the text. Its characters are
                ' read as format specifiers, and only literal-safe ones pass through unchanged.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' The end date is stored without a time part.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantities, prices and amounts go through NUmDec2 with 4 places; Usluga and the
                ' VAT rate are passed as given.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", NUmDec2(Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
