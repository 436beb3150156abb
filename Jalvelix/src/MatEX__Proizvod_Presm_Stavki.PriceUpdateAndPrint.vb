' Backs a material document item grid: it totals grid columns, writes each row's prices back to
' the ART table, recalculates rows as cells are edited, deletes or inserts stored input and output
' lines, and prints the document. The print button drives the main path: Kontrollo validates, then
' in Insert and Update modes the prices are written, Incizo_BTN_F9 saves, and print_Stavki builds
' three report queries and opens the print form. Many methods read DG by fixed column indexes (1,
' 4, 7, 10, 13 and 14), so the grid layout and this code must change together. Option Compare Text
' makes string tests such as the llojforme cases ignore letter case.
Option Compare Text

Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handed to the print form as Par_Pr1 by print_Stavki.
    ''' </summary>
    Private _Pr1 As String
    ''' <summary>
    ''' Document FID that restricts all three report queries in print_Stavki and is passed on as
    ''' Par_FID, so it must hold the saved document's FID before printing.
    ''' </summary>
    Private NewFID As String

    ''' <summary>
    ''' Sums column kolona over every grid row and rounds the total with rumb; an empty grid gives
    ''' rumb(0). Each cell goes through CDbl, so a cell holding non-numeric text raises an exception
    ''' out of the method. Example: cells 2.5, 3 and 4 give 9.5 before rounding.
    ''' </summary>
    Public Function Kolona_Shuma_Kolona(ByVal kolona As Byte) As Double
        Dim Shuma As Double = 0

        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                Shuma = Shuma + CDbl(DG(kolona, i).Value)
            Next
        End If

        Return rumb(Shuma)
    End Function

    ''' <summary>
    ''' Returns the last day of MyDate's month at midnight, because the new DateTime takes only the
    ''' year, the month and the day count from DaysInMonth; any day in April gives the 30th, and a
    ''' leap-year February gives the 29th.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As DateTime) As DateTime

        Dim NumDaysInMonth As Integer = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim Qpafund As DateTime = New DateTime(MyDate.Year, MyDate.Month, NumDaysInMonth)
        Return Qpafund

    End Function

    ''' <summary>
    ''' Sums price times quantity (column 4) over only the rows whose column 14 equals tatimi,
    ''' giving one total per rate. Example: rows (price 10, qty 3, rate 18) and (price 5, qty 2,
    ''' rate 5) give 30 for tatimi 18 and 10 for tatimi 5, before rumb rounds.
    ''' </summary>
    Public Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double) As Double
        Dim Shuma As Double = 0

        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1

                ' The cell value is compared with tatimi as a number, so only an exact rate match
                ' counts: 18 matches 18.0, but 18.5 does not.
                If DG(14, i).Value = tatimi Then
                    Shuma = Shuma + (CDbl(DG(kolona, i).Value) * CDbl(DG(4, i).Value))
                End If

            Next
        End If

        Return rumb(Shuma)
    End Function

    ''' <summary>
    ''' Cancel hands straight to DILEXIT; this handler itself saves and prints nothing.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    ''' <summary>
    ''' Removes every input line whose FID and document number both match, so all lines of one
    ''' stored document go at once. Failures are shown with the full exception text and not
    ''' rethrown, so the caller carries on as if the delete had succeeded.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String, ByVal brdoki As Integer)

        Dim passder As String = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID AND Mat_ST_IN_BrDok = @Mat_ST_IN_BrDok"

        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            ' The Using block closes the connection even when ExecuteNonQuery throws.
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With command
                .CommandText = passder
                .Connection = conn
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdoki)
                .ExecuteNonQuery()
            End With
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Same delete for the output table, keyed on its own FID and document number columns, with the
    ''' same show-and-continue handling of errors.
    ''' </summary>
    Public Sub Delete_MatStavki_OUT_Old(ByVal MatFinDok_ID As String, ByVal brdoki As Integer)
        Dim passder As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID AND Mat_Stavki_Out_BrDok = @Mat_Stavki_Out_BrDok"

        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With command
                .CommandText = passder
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", MatFinDok_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", brdoki)
                .ExecuteNonQuery()
            End With
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ' ******************************** MAP 1 *************************************
    ' *                 Cmimi furnizues dhe DDV Artikujt                         *
    ' ****************************************************************************
    Public Sub Art_Ndrim_Cmim()
        ' The first three characters of the account text choose the branch in ART_UpdateCmimin;
        ' text shorter than three characters makes Substring throw, and nothing here catches it.
        Dim llojcmimi As String = txt_PR1_konto.Text.Substring(0, 3)
        ' *************************** MAP 1.1 ***********************************
        ' *                 Cmimi furnizues dhe DDV Artikujt                    *
        ' ***********************************************************************

        If DG.Rows.Count > 0 Then
            Dim kmimi_fur, cmimi_shites As Double
            Dim shifra As String

            ' Only rows with a numeric quantity in column 4 are written, so rows with a blank or
            ' text quantity are skipped.
            For i As Integer = 0 To DG.Rows.Count - 1
                If IsNumeric(DG(4, i).Value) Then

                    kmimi_fur = NUmDec2(DG(7, i).Value, 4)           'Nentotali dhe  Rummbullakoset
                    cmimi_shites = NUmDec2(DG(13, i).Value, 4)       'Nentotali dhe  Rummbullakoset

                    shifra = DG(1, i).Value
                    ' Column 1 is the article key matched against Art_NrIntern and column 10 is
                    ' passed as the VAT rate; one UPDATE runs per row, each on its own connection.
                    ART_UpdateCmimin(kmimi_fur, cmimi_shites, shifra, DG(10, i).Value, llojcmimi)
                End If
            Next
        End If
        ' *************************** FUND MAP 1.1 ***********************************


    End Sub

    ''' <summary>
    ''' Derives each gross price as net × (1 + rate/100): a supplier price of 100 at rate 18 gives
    ''' 118. The selling price and its gross figure are stored in both the Art_Cmimi_Shumic and the
    ''' Art_Cmimi_Pakic columns.
    ''' </summary>
    Public Sub ART_UpdateCmimin(ByVal CmimiFurnizues As Double, ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double, ByVal llojcmimi As String)
        Dim CmimiFurnizues_DDV As Double = CmimiFurnizues * (tatimi / 100 + 1)
        Dim CmimiShites_DDV As Double = CmimiShites * (tatimi / 100 + 1)

        Dim passder As String
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        ' Both branches write the same six values to the same article and differ only in the order
        ' of the SET list, so the account prefix does not change what is stored.
        If llojcmimi = "633" Or llojcmimi = "630" Then

            passder = " UPDATE ART SET " &
                                       " Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " &
                                       " Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, " &
                                       " Art_Cmimi_Shumic=@Art_Cmimi_Shumic, " &
                                       " Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, " &
                                       " Art_Cmimi_Pakic=@Art_Cmimi_Pakic, " &
                                       " Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV " &
                                       " WHERE Art_NrIntern=@Art_NrIntern; "
            Try
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                With command
                    .CommandText = passder
                    .Connection = conn

                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", CmimiFurnizues)
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", CmimiFurnizues_DDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", CmimiShites_DDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", CmimiShites_DDV)

                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)

                    .ExecuteNonQuery()
                End With
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        Else

            passder = " UPDATE ART SET " &
                                       " Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " &
                                       " Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, " &
                                       " Art_Cmimi_Pakic=@Art_Cmimi_Pakic, " &
                                       " Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, " &
                                       " Art_Cmimi_Shumic=@Art_Cmimi_Shumic, " &
                                       " Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV " &
                                       " WHERE Art_NrIntern=@Art_NrIntern; "

            Try
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                With command
                    .CommandText = passder
                    .Connection = conn

                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", CmimiFurnizues)
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", CmimiFurnizues_DDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", CmimiShites_DDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", CmimiShites_DDV)

                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)

                    .ExecuteNonQuery()
                End With
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Print.Click
        ' Nothing is written or printed until Kontrollo passes.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци . . . ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Select Case llojforme
            ' Insert and Update take the same path: prices go to ART first, then the document is
            ' saved, and printing follows only if the save reported no error. Because prices are
            ' written before the save, a failed save leaves the ART prices already changed.
            Case "Insert"
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                ' snimanje_Greska is read right after the save; on error the method returns before
                ' Me.Close, so the form stays open with the user's data.
                If snimanje_Greska Then Exit Sub
                print_Stavki()
                Me.Close()
            Case "Update"
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                If snimanje_Greska Then Exit Sub
                print_Stavki()
                Me.Close()
            ' UpdateP only reprints the stored document, without writing prices or saving. A
            ' llojforme value matching none of the cases does nothing.
            Case "UpdateP"
                print_Stavki()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal in the report queries; Nothing
    ''' becomes an empty string, so the concatenation cannot fail on it.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Fills the print form with three SQL texts, shows it modally and closes this form once the
    ''' user closes it. All three queries filter on the same document number, document type, account
    ''' and NewFID, so together they describe one document.
    ''' </summary>
    Public Sub print_Stavki()
        Dim F As New MatEX_Prodazba_Print

        ' Header query: GROUP BY on the document number collapses the matching lines into one row
        ' per document, carrying number, account, date and supplier name. The INNER JOIN drops
        ' lines whose supplier has no konplan_anal entry.
        F.Par_RPT_SQL = " SELECT mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, konplan_anal.Anal_Emri " &
                            " FROM mat_stavki_in " &
                            " INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto " &
                            "  WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & SqlText(TipDok) & "' " &
                            " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " &
                            " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & SqlText(txt_PR1_konto.Text) & "' " &
                            " AND mat_stavki_in.Mat_ST_IN_FID = '" & SqlText(NewFID) & "' " &
                            " GROUP BY mat_stavki_in.Mat_ST_IN_BrDok ; "

        ' Line query: every input line of the document in Rbr order with its article and supplier
        ' names; lines flagged Oprema or Usluga are left out, and the INNER JOIN on art drops
        ' lines whose code has no article.
        F.Par_RPT_SQL2 = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
                    " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " &
                    " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
                    " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
                    " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
                    " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " &
                    " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " &
                    " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, konplan_anal.Anal_Emri " &
                    " FROM " & vbTab & "mat_stavki_in INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
                    " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & SqlText(TipDok) & "' " &
                    " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " &
                    " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & SqlText(txt_PR1_konto.Text) & "' AND mat_stavki_in.Mat_ST_IN_FID = '" & SqlText(NewFID) & "'" &
                    " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC; "

        ' Output query: lines are grouped on every non-summed column, so output lines that agree
        ' on all of them merge into one row with summed quantity and amount. Here the account is
        ' matched against the Kupuvac column.
        F.Par_RPT_SQL3 = "SELECT mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, SUM(mat_stavki_out.Mat_Stavki_Out_Kolicina)  as Mat_Stavki_Out_Kolicina ," &
                        " mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV)  as Mat_Stavki_Out_IznosBezDDV, mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_ProdMesto " &
                        " FROM mat_stavki_out" &
                        " WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = '" & SqlText(TipDok) & "'" &
                        " AND mat_stavki_out.Mat_Stavki_Out_BrDok = " & txt_Br_Kalk.Value.ToString & " AND mat_stavki_out.Mat_Stavki_Out_Kupuvac = '" & SqlText(txt_PR1_konto.Text) & "' AND Mat_Stavki_Out_FID ='" & SqlText(NewFID) & "' " &
                        " GROUP BY mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_ProdMesto ;"
        ' This fixed key tells the print form which report to build from these queries.
        F.Par_llojPrint = "Proizvok_Kalk_RabNal"

        F.Par_LlojDokumenti = TipDok
        F.Par_BrDOk = txt_Br_Kalk.Value
        F.Par_Datum = cmb_Data.Value
        F.Par_FID = NewFID
        F.Par_Pr1 = _Pr1
        ' ShowDialog blocks until the print form closes; only then does this form close.
        F.ShowDialog()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs after a cell edit and branches on the current cell's column. Whatever the column,
    ''' mat_Shumat_Gjithsej then refreshes the document totals. Columns 0, 3 and 15 to 19 cause no
    ''' row recalculation.
    ''' </summary>
    Private Sub DG_CellEndEdit1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim rowNumber = DG.CurrentRow.Index         'Rreshti aktual

        Select Case DG.CurrentCell.ColumnIndex
            Case 0                                  'Numri rendor
            Case 1                                  'Sifra
                ' Cleared so that a value left by an earlier edit is never passed to ArtID_Kerko.
                AABrowse = ""
                Dim KeQkaNeText As String = DG(1, DG.CurrentRow.Index).Value

                If IsNumeric(KeQkaNeText) = True Then          'Kontrollo numri rendor
                    ' A numeric entry is treated as an article number and turned into an ID by
                    ' GenerateID before the existence check; text goes to the name check instead.
                    KeQkaNeText = GenerateID(CDbl(KeQkaNeText))
                    Art_ID_Nuk_Egziston(KeQkaNeText)            'Kontrollo Artikullin 
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()                  'Llogarit rreshtin 
                Else
                    Art_Emri_Nuk_Egziston(KeQkaNeText)            'Kontrollo Artikullin 
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()                  'Llogarit rreshtin 
                End If
            Case 2                                  'Artikulli
                AABrowse = ""
                Dim KeQkaNeTextArt As String = DG(2, DG.CurrentRow.Index).Value
                ' A numeric entry in the article column is ignored: there is no lookup and no row
                ' recalculation, only the totals refresh below.
                If IsNumeric(KeQkaNeTextArt) = True Then          'Kontrollo numri rendor


                Else
                    Art_Emri_Nuk_Egziston(KeQkaNeTextArt)            'Kontrollo Artikullin 
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()                  'Llogarit rreshtin 
                End If
            Case 3                                  'EM
            Case 4                                  'Kolicina

                Matematika_DDVMK_4()
            Case 5, 6                  'Rabatet

                Matematika_DDVMK_4()
            ' Each price or rate column has its own recalculation, since a different value is the
            ' input in each case; quantity and discount edits share Matematika_DDVMK_4.
            Case 11                     'Cmimi pa DDV
                Matematika_DDVMK_11()
            Case 13                     'Cmimi me DDV
                Matematika_DDVMK_13()
            Case 14                  'Stapka ne perqindje e DDV-se
                Matematika_DDVMK_14()

            Case 15, 16, 17, 18, 19

        End Select

        mat_Shumat_Gjithsej()
    End Sub

    ''' <summary>
    ''' Uses the grid's current row rather than e.RowIndex; when there is no current row, the
    ''' exception that follows is absorbed by the Catch.
    ''' </summary>
    Private Sub DG_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            ' The group is refreshed only for rows that already have a row number in column 0. It
            ' shows its own errors; any other error here is ignored.
            If IsNumeric(DG(0, DG.CurrentRow.Index).Value) = True Then
                Dim KeQkaNeTextArt As String = DG(1, DG.CurrentRow.Index).Value
                Grup_Art_Change(DG.CurrentRow.Index)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Delete removes the current row, then recalculates and refreshes the totals. Any exception,
    ''' such as the one DataGridView raises when asked to remove the uncommitted new row, is
    ''' swallowed, so the key press simply does nothing.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete 'delte KEY
                        DG.Rows.Remove(DG.CurrentRow)
                        Matematika_DDVMK_4()
                        mat_Shumat_Gjithsej()
                End Select

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Renumbers column 0 from 1 on every row entry, so the numbers stay consecutive after deletes
    ''' and inserts: deleting the second of four rows leaves 1, 2, 3. It counts every row in Rows,
    ''' including the new-row placeholder when the grid shows one.
    ''' </summary>
    Private Sub DG_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For a As Integer = 0 To DG.Rows.Count - 1
            DG(0, a).Value = a + 1
        Next
    End Sub


    ''' <summary>
    ''' Inserts one output line. Errors are passed on to the caller, whose per-row Catch in
    ''' Incizo_BTN_F9 shows them and stops the save.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki_OUT(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_Rok As Integer, ByVal Out_DatumDO As Date,
                                        ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String,
                                        ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double,
                                        ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double,
                                        ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As Date, ByVal dataora As String)
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim passder As String
        Dim command As MySql.Data.MySqlClient.MySqlCommand

        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            command = New MySql.Data.MySqlClient.MySqlCommand
            ' Twenty-eight columns, each bound to a parameter of the same name, so the column
            ' list, the VALUES list and the AddWithValue calls must be changed together.
            passder = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " &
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
            With command
                .CommandText = passder
                .Connection = conn

                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' dataora is appended to the format pattern, not to the result, so its characters
                ' act as format specifiers. With dataora "HH:mm:ss", the value becomes the date
                ' plus Out_Datum's own time of day.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' The due date is sent as a date-only string, while Out_DateTimeRec is passed as a
                ' Date value.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", Out_CenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", Out_CenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", Out_RabatPos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", Out_RabatDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", Out_ProCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", Out_ProCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", Out_IznosBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", Out_IznosSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", Out_PresDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)


                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its original stack trace.
            Throw
        Finally
            ' Closes the connection whether the insert succeeded or threw, including when Open
            ' itself failed.
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Chooses how DG3 is filled from a setting: the value 3 uses mbush_DG3_PlanskaCena and any
    ''' other value uses mbush_DG3_Prosecna, and both get the same code.
    ''' </summary>
    Public Overloads Sub mbush_DG3(ByVal Shifra As String)
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            mbush_DG3_PlanskaCena(Shifra)
        Else
            mbush_DG3_Prosecna(Shifra)
        End If
    End Sub

End Class
