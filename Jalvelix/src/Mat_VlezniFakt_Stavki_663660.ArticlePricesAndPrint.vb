' Writes edited supplier and selling prices from the grid back to the ART table, deletes stored
' document and line rows, prints the document, and recalculates grid rows as cells are edited.
' Btn_Print_Click drives the main path: it validates, then Art_Ndrim_Cmim compares each row's new
' prices with the stored ones and sends only the changed prices to the ART_NdoCmimin_* updaters,
' and then the document is printed and the form closed. Each database method opens its own
' connection and shows any exception in a message box instead of rethrowing, so callers carry on
' after a failed statement. Fixed grid column indexes are the contract that the edit handler and
' the price updater share. Option Compare Text makes string comparisons such as the TipDok and
' account-prefix checks case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form state used by print_Stavki both as the Mat_ST_IN_FID filter in its SQL and as Par_FID
    ''' for the report form, so it must hold the document's FID before printing.
    ''' </summary>
    Dim NewFID As String
    ''' <summary>
    ''' Removes one mat_findok header row by its integer key. If no row matches, nothing is deleted
    ''' and no error is raised.
    ''' </summary>
    Public Sub Delete_MatFinDok_Old(ByVal MatFinDok_ID As Integer)
        Dim sSQL As String
        sSQL = " DELETE FROM mat_findok  WHERE Mat_FinDok_ID=@Mat_FinDok_ID"
        Dim SQLcmd As New MySqlCommand

        Try
            ' The connection is disposed at End Using even if ExecuteNonQuery throws, so the
            ' explicit Close is needed only on the success path.
            Using Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            With SQLcmd
                .CommandText = sSQL
                .Connection = Conn
                .Parameters.AddWithValue("@Mat_FinDok_ID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            Conn.Close()
            End Using

        Catch ex As Exception
            ' The exception is shown, not rethrown, so the caller cannot tell that the delete
            ' failed.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Removes every mat_stavki_in line whose Mat_ST_IN_FID equals the given string. This deletes
    ''' the lines belonging to one document, which may be many rows or none.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim sSQL As String
        sSQL = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID"
        Dim SQLcmd As New MySqlCommand

        Try
            Using Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            With SQLcmd
                .CommandText = sSQL
                .Connection = Conn
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            Conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Detects price changes row by row. Column 1 holds the article code, columns 28 and 30 hold
    ''' the stored supplier and selling prices, and columns 10 and 19 hold the edited ones. Column
    ''' 15 is passed as the tax percentage.
    ''' </summary>
    Public Sub Art_Ndrim_Cmim()
        Dim I As Integer
        Dim iRowCount As Integer
        Dim CmimiFurnizues As Double
        Dim CmimiShites As Double
        Dim idshifra As String
        Dim CmimiFurnizues_NEW As Double
        Dim CmimiShites_New As Double
        Dim Konto_PR1 As String
        ' The first three characters of the PR1 account choose which selling-price updater runs.
        ' The text must be at least three characters long, or Substring throws before any row is
        ' processed.
        Konto_PR1 = Me.txt_PR1_konto.Text.Substring(0, 3)
        iRowCount = DG.Rows.Count

        If iRowCount > 0 Then
            For I = 0 To iRowCount - 1
                ' Rows without a numeric code, such as the blank new row or a name typed into
                ' column 1, are skipped entirely.
                If IsNumeric(DG.Item(1, I).Value) Then
                    CmimiFurnizues = DG.Item(28, I).Value
                    CmimiShites = DG.Item(30, I).Value
                    CmimiFurnizues_NEW = DG.Item(10, I).Value
                    CmimiShites_New = DG.Item(19, I).Value
                    idshifra = DG.Item(1, I).Value
                    ' The values are compared as Doubles, so re-entering the same price writes
                    ' nothing. Even a tiny difference triggers an update.
                    If CmimiFurnizues_NEW <> CmimiFurnizues Then
                        ' Updates run one article at a time on separate connections. A failure
                        ' shows a message and the loop continues with the next row, so earlier
                        ' rows stay updated.
                        ART_NdoCmimin_Furnizues(CmimiFurnizues_NEW, idshifra, DG.Item(15, I).Value)
                    End If
                    If CmimiShites_New <> CmimiShites Then
                        ' Only the prefix 660 uses the Shumic updater. Prefix 663 and every other
                        ' prefix use ART_NdoCmimin_Shites.
                        If Konto_PR1 = "663" Then
                            ART_NdoCmimin_Shites(CmimiShites_New, idshifra, DG.Item(15, I).Value)
                        ElseIf Konto_PR1 = "660" Then
                            ART_NdoCmimin_Shites_Shumic(CmimiShites_New, idshifra, DG.Item(15, I).Value)
                        Else
                            ART_NdoCmimin_Shites(CmimiShites_New, idshifra, DG.Item(15, I).Value)
                        End If

                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' The incoming price includes tax, and the net price is derived from it. For example, 118 with
    ''' tatimi 18 gives 118 / 1.18 = 100. With tatimi 0 the net equals the gross, which is the case
    ''' for rows whose column 15 was zeroed by the Oprema or Usluga checkbox.
    ''' </summary>
    Public Sub ART_NdoCmimin_Shites_Shumic(ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double)
        Dim CmimiNeto As Double
        Dim CmimiBrutoMeDDV As Double
        CmimiBrutoMeDDV = CmimiShites
        CmimiNeto = CmimiShites / ((tatimi / 100) + 1)

        Dim sSQCommand As String

        ' When this setting is 2, the Pakic columns receive the same net and gross values as the
        ' Shumic columns. Any other value updates only the Shumic pair.
        If My.Settings.Prg_Odluka_Zadolzenie = 2 Then

            sSQCommand = " UPDATE ART SET Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim SQLcmd As New MySqlCommand

            Try
                Using Conn As New MySqlConnection(My.Settings.DBConnStr)
                Conn.Open()
                With SQLcmd
                    .CommandText = sSQCommand
                    .Connection = Conn

                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                Conn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Else
            sSQCommand = " UPDATE ART SET Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim SQLcmd As New MySqlCommand

            Try
                Using Conn As New MySqlConnection(My.Settings.DBConnStr)
                Conn.Open()
                With SQLcmd
                    .CommandText = sSQCommand
                    .Connection = Conn

                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                Conn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Same gross-to-net derivation as the selling-price updaters, but it always writes only the
    ''' supplier price pair, regardless of any setting.
    ''' </summary>
    Public Sub ART_NdoCmimin_Furnizues(ByVal CmimiFurnizues As Double, ByVal SHIFRA As String, ByVal tatimi As Double)
        Dim CmimiNeto As Double
        Dim CmimiBrutoMeDDV As Double
        CmimiBrutoMeDDV = CmimiFurnizues
        CmimiNeto = CmimiFurnizues / ((tatimi / 100) + 1)

        Dim sSQCommand As String
        sSQCommand = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV WHERE Art_NrIntern=@Art_NrIntern; "

        Dim SQLcmd As New MySqlCommand

        Try
            Using Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            With SQLcmd
                .CommandText = sSQCommand
                .Connection = Conn

                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(CmimiNeto, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                .ExecuteNonQuery()
            End With
            Conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Mirror of ART_NdoCmimin_Shites_Shumic with the roles swapped. Here the Pakic pair is always
    ''' written, and the Shumic pair is also written only when Prg_Odluka_Zadolzenie is 2.
    ''' </summary>
    Public Sub ART_NdoCmimin_Shites(ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double)
        Dim CmimiNeto As Double
        Dim CmimiBrutoMeDDV As Double
        CmimiBrutoMeDDV = CmimiShites
        CmimiNeto = CmimiShites / ((tatimi / 100) + 1)

        Dim sSQCommand As String

        If My.Settings.Prg_Odluka_Zadolzenie = 2 Then

            sSQCommand = " UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim SQLcmd As New MySqlCommand

            Try
                Using Conn As New MySqlConnection(My.Settings.DBConnStr)
                Conn.Open()
                With SQLcmd
                    .CommandText = sSQCommand
                    .Connection = Conn

                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    ' Parameters are matched by name, not position, so adding them in a different
                    ' order from the placeholders in the SQL is harmless.
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                Conn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        Else
            sSQCommand = " UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim SQLcmd As New MySqlCommand

            Try
                Using Conn As New MySqlConnection(My.Settings.DBConnStr)
                Conn.Open()
                With SQLcmd
                    .CommandText = sSQCommand
                    .Connection = Conn

                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiNeto, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiBrutoMeDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                Conn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' If Kontrollo fails, nothing is saved or printed and the form stays open. The warning says
    ''' the margin cannot be negative and a line cannot be both Oprema and Usluga.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Print.Click
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Me.UseWaitCursor = True
        ' Article prices are written to ART before Incizo_BTN_F9 runs. The wait cursor is reset
        ' before printing because the print form is modal.
        Art_Ndrim_Cmim()
        Incizo_BTN_F9()
        Me.UseWaitCursor = False
        print_Stavki()
        ' The form closes after the print dialog returns, whether or not anything was printed.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Only document type 000001 produces a printout. Any other TipDok falls through the Select and
    ''' nothing happens.
    ''' </summary>
    Public Sub print_Stavki()

        Select Case TipDok

            Case "000001"

                ' The two queries differ only in how the supplier is resolved. With subanalytics
                ' off, the name comes from konplan_anal through Anal_konto and the account through
                ' klient.Klient_Konto. Otherwise both come from klient through Klient_Konto_Sub,
                ' and the name is aliased as Anal_Emri so the report sees the same column names.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Dim dDataj As Date = cmb_Data.Value
                    ' Oprema and Usluga lines are excluded, and the INNER JOINs drop any line
                    ' whose article or supplier is not found. The year filter uses the date
                    ' picker's year, and lines are ordered by Rbr. String values are escaped with
                    ' MySqlHelper.EscapeString, while the numeric document number is concatenated
                    ' unquoted.
                    Dim sSQL As String = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " & _
           " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " & _
           " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " & _
           " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " & _
           " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " & _
           " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
           " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " & _
           " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, konplan_anal.Anal_Emri , (SELECT klient.Klient_ZiroLlog1 from klient where Mat_ST_IN_Dobavuvac = klient.Klient_Konto) as Klient_ZiroLlog1 " & _
           " FROM " & vbTab & "mat_stavki_in INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " & _
           " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & MySqlHelper.EscapeString(TipDok) & "' " & _
           " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " & _
           " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " & _
           " AND   YEAR(mat_ST_IN_Datum) = '" & dDataj.Year & "' AND Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(NewFID) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

                    ' The report form receives both the finished SQL and the same filter values
                    ' separately as parameters.
                    Dim MF_Prenos As New Mat_VlezniFakt_Print_PLT_DDVMK() With {.PrintSQL = sSQL, .TIP_DOK = TipDok, .Br_DOK = txt_Br_Kalk.Value, .Par_Prod_mesto = txt_PR1_konto.Text, .Par_ProdMestoEmri = txt_Pr1_Emri.Text, .Par_Datumi = cmb_Data.Value, .Par_FID = NewFID}
                    MF_Prenos.ShowDialog()

                Else
                    Dim dDataj As Date = cmb_Data.Value
                    Dim sSQL As String = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " & _
           " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " & _
           " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " & _
           " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " & _
           " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " & _
           " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
           " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " & _
           " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, klient.Klient_Emri as Anal_Emri , (SELECT klient.Klient_ZiroLlog1 from klient where Mat_ST_IN_Dobavuvac = klient.Klient_Konto_Sub) as Klient_ZiroLlog1 " & _
           " FROM " & vbTab & "mat_stavki_in INNER JOIN klient ON  klient.Klient_Konto_Sub =  mat_stavki_in.Mat_ST_IN_Dobavuvac INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " & _
           " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & MySqlHelper.EscapeString(TipDok) & "' " & _
           " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " & _
           " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " & _
           " AND   YEAR(mat_ST_IN_Datum) = '" & dDataj.Year & "'  AND Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(NewFID) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

                    Dim MF_Prenos As New Mat_VlezniFakt_Print_PLT_DDVMK() With {.PrintSQL = sSQL, .TIP_DOK = TipDok, .Br_DOK = txt_Br_Kalk.Value, .Par_Prod_mesto = txt_PR1_konto.Text, .Par_ProdMestoEmri = txt_Pr1_Emri.Text, .Par_Datumi = cmb_Data.Value, .Par_FID = NewFID}
                    MF_Prenos.ShowDialog()
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Recalculates a row after a cell edit, branching on the column index. The current row is
    ''' taken from DG.CurrentRow rather than from e. Columns with an empty Case, or with no Case at
    ''' all, trigger no row recalculation, but the category refresh and totals below still run after
    ''' every edit.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object,
                      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit

        Dim RowIndex As Int32 = Me.DG.CurrentRow.Index
        Select Case Me.DG.CurrentCell.ColumnIndex


            Case 0


            Case 1
                ' Shifra '
                AABrowse = ""
                Dim Rekord_Provjera As String
                Rekord_Provjera = Me.DG.Item(1, Me.DG.CurrentRow.Index).Value
                ' A numeric entry is treated as a code and passed through GenerateID before the
                ' existence check. Any other text is treated as an article name.
                If IsNumeric(Rekord_Provjera) Then
                    Rekord_Provjera = GenerateID(Rekord_Provjera)
                    Art_ID_Nuk_Egziston(Rekord_Provjera)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4_7(RowIndex)
                Else
                    Art_Emri_Nuk_Egziston(Rekord_Provjera)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4_7(RowIndex)
                End If


            Case 2

                ' Emri '
                AABrowse = ""
                Dim Rekord_Provjera As String
                Rekord_Provjera = Me.DG.Item(2, Me.DG.CurrentRow.Index).Value
                ' In the name column a numeric entry is ignored. Only text triggers the name
                ' lookup, and no row recalculation follows.
                If IsNumeric(Rekord_Provjera) Then
                Else
                    Art_Emri_Nuk_Egziston(Rekord_Provjera)
                    ArtID_Kerko(AABrowse)
                End If

            Case 3


            Case 4
                ' Ed_Mera '
                Matematika_DDVMK_4_7(RowIndex)


            Case 5
                ' Kol '
                Matematika_DDVMK_5(RowIndex)

            Case 6
                ' KCenaBezDDV '
                Matematika_DDVMK_6(RowIndex)


            Case 7
                ' KCenaSoDDV '
                Matematika_DDVMK_4_7(RowIndex)


            Case 8
                ' KRabatPer '
                Matematika_DDVMK_8(RowIndex)


            Case 9

            Case 10
                ' KCenaBezRabat '


            Case 11
                ' KCenaSoRabat '
                Matematika_DDVMK_11(RowIndex)


            Case 12
                Matematika_DDVMK_12(RowIndex)

            Case 13


            Case 14

            Case 15


            Case 16
                Matematika_DDVMK_16(RowIndex)

            Case 18
                Matematika_DDVMK_18(RowIndex)


            Case 19
                Matematika_DDVMK_19(RowIndex)



            Case 23
                'isOpremaClick '
                If Me.DG.Item(23, RowIndex).Value = True Then
                    Me.DG.Item(13, RowIndex).Value = 0
                    Me.DG.Item(14, RowIndex).Value = 0
                    Me.DG.Item(15, RowIndex).Value = 0
                    Me.DG.Item(16, RowIndex).Value = 0
                    Me.DG.Item(17, RowIndex).Value = 0
                    Me.DG.Item(18, RowIndex).Value = 0
                    Me.DG.Item(25, RowIndex).Value = 0

                Else

                    Matematika_DDVMK_4_7(RowIndex)
                End If
            Case 24
                'isUsluga '
                If Me.DG.Item(24, RowIndex).Value = True Then
                    Me.DG.Item(13, RowIndex).Value = 0
                    Me.DG.Item(14, RowIndex).Value = 0
                    Me.DG.Item(15, RowIndex).Value = 0
                    Me.DG.Item(16, RowIndex).Value = 0
                    Me.DG.Item(17, RowIndex).Value = 0
                    Me.DG.Item(18, RowIndex).Value = 0
                    Me.DG.Item(25, RowIndex).Value = 0
                Else
                    Matematika_DDVMK_4_7(RowIndex)
                End If

        End Select


        'kategoriorja
        Try
            ' The article group panel is refreshed only for numeric codes of exactly six
            ' characters. Errors here, such as having no current row, are swallowed so the totals
            ' below are still recomputed.
            If IsNumeric(Me.DG.Item(1, Me.DG.CurrentRow.Index).Value) Then
                Dim artiki As String
                artiki = Me.DG.Item(1, Me.DG.CurrentRow.Index).Value
                If artiki.Length = 6 Then
                    Grup_Art_Change(Me.DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception

        End Try

        ' The grand totals are recomputed after every cell edit, including edits in columns that
        ' have no Case.
        mat_Shumat_Gjithsej()
    End Sub

    ''' <summary>
    ''' Keeps the group panel in step with the row being entered. A six-character numeric code loads
    ''' its group, and a non-numeric or empty code clears the panel. A numeric code of any other
    ''' length leaves the panel showing the previous row's values.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object,
                          ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter

        'kategoriorja
        Try
            ' Any exception, for example when no row is current, is ignored and the panel is left
            ' unchanged.
            If IsNumeric(Me.DG.Item(1, Me.DG.CurrentRow.Index).Value) Then
                Dim artiki As String
                artiki = Me.DG.Item(1, Me.DG.CurrentRow.Index).Value

                If artiki.Length = 6 Then
                    Grup_Art_Change(Me.DG.CurrentRow.Index)
                End If
            Else
                GRP_BOX.Text = ""

                A_Cena.Value = 0
                A_Rabat.Value = 0
                a_CenaBezDDV.Value = 0
                A_IznosDDV.Value = 0
                A_CenaSoDDV.Value = 0
                A_CenaSoDDV2.Value = 0
                A_Marzha_Per.Value = 0
                A_Prod_cenabezDDV.Value = 0
                A_Prod_IznosDDV.Value = 0
                A_Prod_Iznos_SoDDV.Value = 0

            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
