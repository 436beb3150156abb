' Handles the print, invoice and payment actions for the grid DG of foreign-currency incoming
' calculations. Every action reads the grid by column index: 0 and 1 hold account codes, 2 a date,
' 3 the document number and 17 the document identifier passed on as FID. The print actions either
' load every row into a print table or read the current row, then open a modal report form with
' parameters or a built SQL string. The invoice and payment actions also read the current row, and
' afterwards refreshGrid re-reads the grid. Option Compare Text makes the string tests here, such
' as the "663" and "310" prefix checks, case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.WinControls

Partial Public Class Vlezni_Devizni_Kal_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the whole grid rather than the current row. Each row with a document number is copied
    ''' into the print table, and then the report opens for the date range from cmb_OD and cmb_Do.
    ''' </summary>
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' Must run before the loop, because the loop writes every row through
        ' _Inser_FinDok_Stavki_Print after this call.
        Funkcionet_Perbashketa.Krijo_Tabela_FinDok_Print()

        For i As Integer = 0 To DG.Rows.Count - 1


            ' A row with no document number is skipped, because the CInt conversion of column 3 in
            ' the insert below cannot take DBNull.
            If IsDBNull(DG.Item(3, i).Value) Then
                Continue For
            End If

            ' Text columns default to "" and numeric columns default to 0 through NotNull, and the
            ' document type is always "000007". The argument order does not follow the column
            ' order: 8, 9, 10, then 7 and 11. One argument is derived as column 15 minus the sum
            ' of columns 9 and 10. For example, 1000 - (150 + 50) gives 800. That arithmetic runs
            ' late-bound on the Object values before CDbl converts the result.
            Funkcionet_Perbashketa._Inser_FinDok_Stavki_Print(CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, i).Value, "")), CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(1, i).Value, "")), "", CDate(DG.Item(2, i).Value), "000007", CInt(DG.Item(3, i).Value), CStr(DG.Item(4, i).Value), CStr(DG.Item(5, i).Value), CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(6, i).Value, "")), "", "", CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(8, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(9, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(10, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(7, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(11, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(15, i).Value, 0) - (Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(9, i).Value, 0) + Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(10, i).Value, 0))), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(9, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(10, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(15, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(18, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(19, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(20, i).Value, 0)), CDbl(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(21, i).Value, 0)), 0)


        Next

        ' ShowDialog is modal, so the handler ends only after the report window closes.
        Dim Prer As New MatEX_Prodazba_Print
        Prer.Par_llojPrint = "Mat_Kalkulacija_Devizna"
        Prer.par_DatumOD = cmb_OD.Value
        Prer.par_DatumDO = cmb_Do.Value
        Prer.ShowDialog()


    End Sub
    Private Sub ШтампајToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ШтампајToolStripMenuItem.Click
        _Print_Devizna_Kalkulacija()
    End Sub

    ''' <summary>
    ''' Prints the current row only. The route depends on the first three characters of columns 0
    ''' and 1. A row whose column 0 prefix is neither 663 nor 660, and whose column 1 prefix is not
    ''' 310, prints nothing.
    ''' </summary>
    Public Sub _Print_Devizna_Kalkulacija()
        ' Needs at least one grid row before DG.CurrentRow is read.
        If DG.Rows.Count > 0 Then
            If DG.CurrentRow.Index >= 0 Then
                ' An empty or null column 0 stays "", so none of the prefix branches below match
                ' on it.
                Dim PrimenoVo1 As String = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, DG.CurrentRow.Index).Value, ""))
                ' Comparing a string with Nothing treats Nothing as "", so both tests in this
                ' condition check for an empty value.
                If PrimenoVo1 = Nothing Or PrimenoVo1 = "" Then
                Else
                    ' Keeps only the prefix, so "663001" becomes "663". Substring(0, 3) requires a
                    ' non-empty value to have at least three characters.
                    PrimenoVo1 = DG.Item(0, DG.CurrentRow.Index).Value.Substring(0, 3)
                End If

                Dim PrimenoVo2 As String = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(1, DG.CurrentRow.Index).Value, ""))
                If PrimenoVo2 = Nothing Or PrimenoVo2 = "" Then
                Else
                    PrimenoVo2 = DG.Item(1, DG.CurrentRow.Index).Value.Substring(0, 3)
                End If

                ' A column 0 prefix of 663 or 660 takes priority over the 310 check on column 1.
                If PrimenoVo1 = "663" Or (PrimenoVo1 = "660") Then
                    Dim Prev = New Vlezni_Devizni_Kal_Print
                    ' This branch passes the three-character prefixes, while the fallback further
                    ' down passes the full column values.
                    Prev.Par_PrimenoVo1 = PrimenoVo1
                    Prev.Par_PrimenoVo2 = PrimenoVo2
                    Prev.Par_Dobavuvac = DG.Item(4, DG.CurrentRow.Index).Value
                    Prev.Par_BrFakturaDev = DG.Item(6, DG.CurrentRow.Index).Value
                    Prev.Par_Datum = DG.Item(2, DG.CurrentRow.Index).Value
                    Prev.Par_UCDBroj = ""
                    Prev.Par_Kurs = DG.Item(19, DG.CurrentRow.Index).Value
                    Prev.Par_Valuta = ""
                    Prev.Par_FID = DG.Item(17, DG.CurrentRow.Index).Value
                    Prev.Par_BrDok = DG.Item(3, DG.CurrentRow.Index).Value
                    Prev.ShowDialog()

                ElseIf PrimenoVo2 = "310" Then
                    ' A setting value of 3 selects the plan-price receipt report built from SQL.
                    ' Any other value uses the same calculation print form as the 663/660 branch.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        ' Each name column comes from the analytic account chart first. IFNULL
                        ' falls back to the client whose sub-account matches when no chart name is
                        ' found. Pr1 is matched with LIKE '%310%', so any account containing 310
                        ' qualifies, not only those starting with it. The document number goes
                        ' through CInt, and the text values are escaped before they are
                        ' concatenated. Lines come back in Rbr order.
                        Dim sSQL As String = " SELECT mat_stavki_in.Mat_ST_IN_Pr1 as OEKONTO, IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = OEKONTO) , (SELECT klient.Klient_Emri from klient WHERE klient.Klient_Konto_Sub = OEKONTO)) AS OEIME, mat_stavki_in.Mat_ST_IN_Dobavuvac as DOBKONTO, IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = DOBKONTO) , (SELECT klient.Klient_Emri from klient WHERE klient.Klient_Konto_Sub = DOBKONTO)) AS DOBIME, mat_stavki_in.Mat_ST_IN_BrDok as BRDOK, mat_stavki_in.Mat_ST_IN_BrFaktura as BRFAKTURA, mat_stavki_in.Mat_ST_IN_Datum as DATUM, mat_stavki_in.Mat_ST_IN_Rbr as RBR, mat_stavki_in.Mat_ST_IN_Sifra as SIFRA,  (SELECT art.Art_Emri FROM art WHERE art.Art_NrIntern = SIFRA )as ARTNAZIV ,  mat_stavki_in.Mat_ST_IN_EdMera as EDMERA, mat_stavki_in.Mat_ST_IN_Kol as KOLICINA, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV as NABCENABEZDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV as NABIZNOSBEZDDV, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez as NABDDV, mat_stavki_in.Mat_ST_IN_DDVStapka as DDVSTAPKA, mat_stavki_in.Mat_ST_IN_Plan_Cena AS PROCENA, mat_stavki_in.Mat_ST_IN_Plan_Iznos AS PROIZNOS, mat_stavki_in.Mat_ST_IN_Plan_Razlika AS PRODDV, mat_stavki_in.Mat_ST_IN_KIznosSoDDV as NABIZNOSSODDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV as PROIZNOSSODDV FROM 	mat_stavki_in " &
                             " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & CInt(DG.Item(3, DG.CurrentRow.Index).Value) & ")" &
                             " AND mat_stavki_in.Mat_ST_IN_TipDok = '" & "000007" & "' " &
                            " AND mat_stavki_in.Mat_ST_IN_Pr1 like  '%" & MySqlHelper.EscapeString(PrimenoVo2) & "%' AND " &
                           " mat_stavki_in.Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(17, DG.CurrentRow.Index).Value, ""))) & "' " &
                           " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
                        Dim Prev = New MatEX_Prodazba_Print
                        Prev.Par_llojPrint = "Priemnica310PLancena"
                        Prev.Par_RPT_SQL = sSQL
                        Prev.Par_LlojDokumenti = "000007"
                        Prev.Par_BrDOk = DG.Item(3, DG.CurrentRow.Index).Value
                        ' Par_Pr1 gets the full column 1 value, not the "310" prefix used in the
                        ' SQL filter.
                        Prev.Par_Pr1 = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(1, DG.CurrentRow.Index).Value, ""))
                        Prev.ShowDialog()
                    Else


                        ' This fallback fills the same form as the 663/660 branch, but gives
                        ' PrimenoVo1 and PrimenoVo2 the untruncated column values.
                        Dim Prev = New Vlezni_Devizni_Kal_Print
                        Prev.Par_PrimenoVo1 = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, DG.CurrentRow.Index).Value, ""))
                        Prev.Par_PrimenoVo2 = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(1, DG.CurrentRow.Index).Value, ""))
                        Prev.Par_Dobavuvac = DG.Item(4, DG.CurrentRow.Index).Value
                        Prev.Par_BrFakturaDev = DG.Item(6, DG.CurrentRow.Index).Value
                        Prev.Par_Datum = DG.Item(2, DG.CurrentRow.Index).Value
                        Prev.Par_UCDBroj = ""
                        Prev.Par_Kurs = DG.Item(19, DG.CurrentRow.Index).Value
                        Prev.Par_Valuta = ""
                        Prev.Par_FID = DG.Item(17, DG.CurrentRow.Index).Value
                        Prev.Par_BrDok = DG.Item(3, DG.CurrentRow.Index).Value
                        Prev.ShowDialog()
                    End If

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Prints the calculation of the current row's document. Unlike _Print_Devizna_Kalkulacija, it
    ''' does not check first that the grid has rows. Equipment lines (Oprema = 0) and service lines
    ''' (Usluga = 0) are left out, and only lines whose Pr1 equals column 0 are selected.
    ''' </summary>
    Public Sub _Print_Kalkulacija()
        Dim uslugi As String = ""
        ' The year of this date limits the lines to the same calendar year as the selected row.
        Dim Datum As Date = DG.Item(2, DG.CurrentRow.Index).Value
        ' Both queries return the supplier name under the alias Anal_Emri, so the report reads one
        ' column name in either mode. With the setting at 0, the INNER JOIN on konplan_anal drops
        ' any line whose supplier has no account there. Otherwise the name comes from a klient
        ' subquery that yields NULL when nothing matches.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            uslugi = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
           " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " &
           " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
           " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
           " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
           " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " &
           " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " &
           " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) as Art_Emri, konplan_anal.Anal_Emri  FROM 	mat_stavki_in " &
           "INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto " &
                                               "INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
           " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & CInt(DG.Item(3, DG.CurrentRow.Index).Value) & ")" &
           " AND mat_stavki_in.Mat_ST_IN_TipDok = '" & "000007" & "' " &
           " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, DG.CurrentRow.Index).Value, ""))) & "' " &
            " AND YEAR(Mat_ST_IN_Datum) = '" & Datum.Year & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

        Else
            uslugi = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
           " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " &
           " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
           " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
           " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
           " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " &
           " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " &
           " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) as Art_Emri, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) as Anal_Emri  FROM 	mat_stavki_in " &
                                               "INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
           " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & CInt(DG.Item(3, DG.CurrentRow.Index).Value) & ")" &
           " AND mat_stavki_in.Mat_ST_IN_TipDok = '" & "000007" & "' " &
           " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, DG.CurrentRow.Index).Value, ""))) & "' " &
            " AND YEAR(Mat_ST_IN_Datum) = '" & Datum.Year & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

        End If

        ' The report form gets the built SQL together with the row's FID, document number, column
        ' 0 code and date.
        Dim Prev = New Mat_VlezniFakt_Print_PLT_DDVMK
        Prev.Par_FID = DG.Item(17, DG.CurrentRow.Index).Value
        Prev.PrintSQL = uslugi
        Prev.TIP_DOK = "000007"
        Prev.Br_DOK = DG.Item(3, DG.CurrentRow.Index).Value
        Prev.Par_Prod_mesto = CStr(Funkcionet_Perbashketa.NotNull(Of Object)(DG.Item(0, DG.CurrentRow.Index).Value, ""))
        Prev.Par_ProdMestoEmri = ""
        Prev.Par_Datumi = Datum
        Prev.ShowDialog()
    End Sub

    Private Sub ШтампајКАЛКУЛАЦИЈАToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ШтампајКАЛКУЛАЦИЈАToolStripMenuItem.Click
        _Print_Kalkulacija()
    End Sub

    ''' <summary>
    ''' Opens the domestic invoice dialog, with document type "663550", seeded with the current
    ''' row's FID.
    ''' </summary>
    Private Sub НаправиДОМАШНАФАКТУРАToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles НаправиДОМАШНАФАКТУРАToolStripMenuItem.Click


        Dim PrevF = New MatEX_Prodazba_Izlezna_Faktura_Par
        ' var(1) declares two elements, indices 0 and 1. Only index 0 is set, so index 1 stays
        ' Nothing.
        Dim var(1) As String
        var(0) = DG.Item(17, DG.CurrentRow.Index).Value
        PrevF.Par_ispfakt = var
        PrevF.Par_llojforme = "faktura-plt"
        PrevF.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
        PrevF.Par_TipDok = "663550"
        PrevF.Par_Klient = ""
        PrevF.Par_Opis = ""
        PrevF.ShowDialog()
        ' Runs after the modal dialog closes, so the grid shows whatever that dialog changed.
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the domestic invoice, but opens the foreign-currency invoice
    ''' dialog with type "663700".
    ''' </summary>
    Private Sub НаправиДЕВИЗНАФАКТУРАToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles НаправиДЕВИЗНАФАКТУРАToolStripMenuItem.Click
        Dim PrevF = New MatEX_DeviznaFakturi_Par()
        Dim var(1) As String
        var(0) = DG.Item(17, DG.CurrentRow.Index).Value
        PrevF.Par_ispfakt = var
        PrevF.Par_llojforme = "faktura-plt"
        PrevF.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
        PrevF.Par_TipDok = "663700"
        PrevF.Par_Klient = ""
        PrevF.Par_Opis = ""
        PrevF.ShowDialog()
        refreshGrid()

    End Sub


    ''' <summary>
    ''' Re-reads the grid each time focus leaves cmb_plateno, whether or not its value changed.
    ''' </summary>
    Private Sub cmb_plateno_Leave(sender As Object, e As EventArgs) Handles cmb_plateno.Leave
        refreshGrid()
    End Sub
    ''' <summary>
    ''' Sets the paid flag on every mat_findok row whose FID matches. A Nothing FID is sent as "",
    ''' so it matches only rows with an empty FID. The values go in as parameters rather than
    ''' concatenated text.
    ''' </summary>
    Public Sub Update_Mt_Stavki_Uplata(_Plateno As Integer, _fid As String)

        Dim sSQL As String
        sSQL = "UPDATE mat_findok SET Mat_FinDok_Plateno = @Plateno WHERE Mat_FinDok_FID = @fid;"
        Dim cmd As New MySqlCommand
        Try
            ' The Using block closes the connection even when the update throws.
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            With cmd
                .CommandText = sSQL
                .Parameters.AddWithValue("@Plateno", _Plateno)
                .Parameters.AddWithValue("@fid", If(_fid, ""))
                .Connection = cn
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            ' Errors are shown and then swallowed, so callers carry on and refresh the grid even
            ' when the update failed.
            MsgBox(ex.ToString)
        End Try


    End Sub


    ''' <summary>
    ''' Marks the current document paid (1). This happens only when column 3 holds a numeric
    ''' document number, so rows without one are ignored.
    ''' </summary>
    Private Sub ОзначиПЛАТЕНОToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОзначиПЛАТЕНОToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            If (IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) = True) Then
                Call Update_Mt_Stavki_Uplata(1, DG.Item(17, DG.CurrentRow.Index).Value)
                refreshGrid()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Does the reverse of the paid action, writing 0 under the same document-number check.
    ''' </summary>
    Private Sub ОзначиНеплатеноToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОзначиНеплатеноToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            If (IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) = True) Then
                Call Update_Mt_Stavki_Uplata(0, DG.Item(17, DG.CurrentRow.Index).Value)
                refreshGrid()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Calls _MatFinDok_IN_Edit_mode with 0 for the current row's FID. Unlike the paid actions, it
    ''' does not check column 3 first.
    ''' </summary>
    Private Sub ОслободиПромениНаДокументToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОслободиПромениНаДокументToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            Funkcionet_Perbashketa._MatFinDok_IN_Edit_mode(DG.Item(17, DG.CurrentRow.Index).Value, 0)
            refreshGrid()
        End If
    End Sub



End Class
