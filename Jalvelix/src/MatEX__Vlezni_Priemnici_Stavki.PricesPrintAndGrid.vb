' Handles a grid of incoming document lines on this form: it sums its columns, reacts to cell
' edits and deletions by calling the Matematika_DDVMK routines and mat_Shumat_Gjithsej, and prints
' the stored lines. On print, the grid is checked with Kontrollo. In Insert and Update modes the
' article prices are then written back to the ART table from the grid, and Incizo_BTN_F9 runs.
' After that, a report query over mat_stavki_in is built and passed to a report form. Option
' Compare Text makes string comparisons case-insensitive, so the Select Case tests on llojforme
' and TipDok also match other casings.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only by print_Stavki, as the Mat_ST_IN_FID filter in the query and as the report's
    ''' Par_FID. Nothing is coalesced before escaping in the query but handed to the report
    ''' unchanged.
    ''' </summary>
    Dim NewFID As String

#Region "Function & SUB pwe perdorim"

    ''' <summary>
    ''' Sums column kolona over every grid row and passes the total through rumb. CDbl turns an
    ''' empty (Nothing) cell into 0. Text that is not a number throws, and nothing here catches it.
    ''' </summary>
    Public Function Kolona_Shuma_Kolona(ByVal kolona As Byte) As Double
        Dim Shuma As Double
        Shuma = 0

        If DG.Rows.Count > 0 Then
            For rreshti = 0 To DG.Rows.Count - 1
                Shuma = Shuma + CDbl(DG.Item(kolona, rreshti).Value)
            Next
        End If

        Kolona_Shuma_Kolona = rumb(Shuma)
    End Function

    ''' <summary>
    ''' Despite the variable name, returns the last day of the month of MyDate, at midnight. Any
    ''' date in February of a leap year gives day 29, and any date in April gives day 30.
    ''' </summary>
    Public Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim LastDay As Integer
        Dim firstdate As Date

        LastDay = Date.DaysInMonth(MyDate.Year, MyDate.Month)
        firstdate = New Date(MyDate.Year, MyDate.Month, LastDay)
        Return firstdate
    End Function


    ''' <summary>
    ''' Sums column kolona multiplied by column 4, but only for rows whose column 14 equals tatimi.
    ''' The comparison is late-bound against an Object cell. Example: a row with column 14 = 18,
    ''' kolona = 50 and column 4 = 3 adds 150 when tatimi is 18; rows with another rate add nothing.
    ''' </summary>
    Public Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double) As Double
        Dim Shuma As Double
        Shuma = 0

        If DG.Rows.Count > 0 Then
            For rreshti = 0 To DG.Rows.Count - 1
                If DG.Item(14, rreshti).Value = tatimi Then
                    Shuma = Shuma + CDbl(DG.Item(kolona, rreshti).Value) * CDbl(DG.Item(4, rreshti).Value)
                End If
            Next
        End If

        Kolona_Shuma = rumb(Shuma)
    End Function

    ''' <summary>
    ''' DILEXIT is called directly; no save or check happens on this path.
    ''' </summary>
    Private Sub btn_Otkazi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    ''' <summary>
    ''' Removes every mat_stavki_in row carrying the given FID in one parameterised statement. Any
    ''' error is shown in a message box and swallowed, so callers cannot tell whether the delete
    ''' happened.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim sqlString As String
        sqlString = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID"

        Dim cmd As New MySqlCommand
        Dim conn As MySqlConnection = Nothing

        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlString
                .Connection = conn
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Runs even when Open or ExecuteNonQuery threw, so the connection is released on both
            ' paths.
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Walks the grid and pushes each row's price to the ART table. Rows whose column 4 is not
    ''' numeric are skipped. Both the supplier price and the selling price are taken from column 9
    ''' through NUmDec2 with 4. The article code comes from column 1 and the rate from column 16.
    ''' </summary>
    Public Sub Art_Ndrim_Cmim()
        If DG.Rows.Count > 0 Then

            Dim Cmimi, CmimiFurnizues As Double
            Dim Shifra As String

            For rreshti = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(4, rreshti).Value) Then
                    Cmimi = NUmDec2(DG.Item(9, rreshti).Value, 4)
                    CmimiFurnizues = NUmDec2(DG.Item(9, rreshti).Value, 4)
                    Shifra = DG.Item(1, rreshti).Value
                    ART_UpdateCmimin(CmimiFurnizues:=CmimiFurnizues, CmimiShites:=Cmimi, SHIFRA:=Shifra, tatimi:=DG.Item(16, rreshti).Value)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes net and rate-inclusive prices for one article, matched on Art_NrIntern. Each gross
    ''' value is net × (1 + tatimi/100); for example, 100 at rate 18 becomes 118. The Pakic and
    ''' Shumic columns both receive the selling price.
    ''' </summary>
    Public Sub ART_UpdateCmimin(ByVal CmimiFurnizues As Double, ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double)
        Dim myCmdLog As New MySqlCommand
        Dim sSqlLog As String
        Dim CmimiFurnizuesDDV As Double = CmimiFurnizues * ((tatimi / 100) + 1)
        Dim CmimiShitesDDV As Double = CmimiShites * ((tatimi / 100) + 1)

        sSqlLog = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

        Try
            ' Using disposes the connection even if ExecuteNonQuery throws into the Catch below.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With myCmdLog
                .CommandText = sSqlLog
                .Connection = conn
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", CmimiFurnizues)
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", CmimiFurnizuesDDV)
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", CmimiShites)
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", CmimiShitesDDV)
                .Parameters.AddWithValue("@Art_Cmimi_Shumic", CmimiShites)
                .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", CmimiShitesDDV)
                .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Kontrollo must pass before anything is written or printed. A False result stops here with
    ''' nothing changed.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        ' Insert and Update follow identical steps. UpdateP only prints. Any other llojforme value
        ' does nothing and leaves the form open.
        Select Case llojforme
            Case "Insert"
                UseWaitCursor = True
                ' print_Stavki reads rows back from mat_stavki_in rather than from the grid, so
                ' these calls run first. If either throws out of this handler, UseWaitCursor stays
                ' True.
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                UseWaitCursor = False
                print_Stavki()
                ' ShowDialog in print_Stavki blocks until the report is closed, so this form
                ' closes only after that.
                Me.Close()
            Case "Update"
                UseWaitCursor = True
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                UseWaitCursor = False
                print_Stavki()
                Me.Close()
            Case "UpdateP"
                print_Stavki()
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Only TipDok 000005 produces a report; every other type returns without showing anything.
    ''' </summary>
    Public Sub print_Stavki()
        Select Case TipDok
            Case "000005"
                Dim Dt As Date = cmb_Data.Value
                Dim Sql_Stavki_Kalk_Insert As String

                ' The two queries differ only in Anal_Emri. With Prg_Fin_Subanalitika = 0 it is
                ' the joined client's Klient_Konto. Otherwise it is the Klient_Emri of the client
                ' whose Klient_Konto_Sub equals the line's Mat_ST_IN_Dobavuvac.
                If (My.Settings.Prg_Fin_Subanalitika = 0) Then
                    ' The comma joins mean a line with no matching klient or art row is left out
                    ' of the report. The rows are filtered by document number, type, PR1 account,
                    ' the year of cmb_Data and NewFID. Rows with Oprema or Usluga set are
                    ' excluded, and the rest are ordered by Rbr.
                    Sql_Stavki_Kalk_Insert = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " & _
                                             " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " & _
                                             " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " & _
                                             " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " & _
                                             " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " & _
                                             " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
                                             " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " & _
                                             " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, Klient_Konto AS Anal_Emri, Klient_ZiroLlog1 " & _
                                             " FROM " & vbTab & "mat_stavki_in, klient, art   " & _
                                             " WHERE Mat_ST_IN_Klient_ID = Klient_ID AND Mat_ST_IN_Sifra = Art_NrIntern AND (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & _
                                             TipDok & "' " & _
                                             " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " & _
                                             " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " & _
                                             " AND YEAR(Mat_ST_IN_Datum) = '" & Dt.Year & "' AND Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(If(NewFID, "")) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
                Else
                    ' The scalar subquery must find at most one client per Klient_Konto_Sub, or
                    ' MySQL rejects the query with a more-than-one-row error.
                    Sql_Stavki_Kalk_Insert = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " & _
                                             " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " & _
                                             " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " & _
                                             " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " & _
                                             " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " & _
                                             " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
                                             " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " & _
                                             " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) as Anal_Emri , Klient_ZiroLlog1 " & _
                                             " FROM " & vbTab & "mat_stavki_in, klient, art " & _
                                             " WHERE Mat_ST_IN_Klient_ID = Klient_ID AND Mat_ST_IN_Sifra = Art_NrIntern AND (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & _
                                             TipDok & "' " & _
                                             " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 " & _
                                             " AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " & _
                                             " AND YEAR(Mat_ST_IN_Datum) = '" & Dt.Year & "' AND Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(If(NewFID, "")) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
                End If

                ' The report receives the finished SQL plus the header values it shows, taken from
                ' the current form controls. The query is not run here.
                Dim frm_Rep As New Mat_VlezniFakt_Print_PLT_DDVMK()
                frm_Rep.Par_FID = NewFID
                frm_Rep.PrintSQL = Sql_Stavki_Kalk_Insert
                frm_Rep.TIP_DOK = TipDok
                frm_Rep.Br_DOK = CInt(txt_Br_Kalk.Value)
                frm_Rep.Par_Prod_mesto = txt_PR1_konto.Text
                frm_Rep.Par_ProdMestoEmri = txt_Pr1_Emri.Text
                frm_Rep.Par_Datumi = Dt
                frm_Rep.ShowDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Dispatches on the column just edited, then always recomputes the totals with
    ''' mat_Shumat_Gjithsej. Columns 0, 3 and 8 to 13 only trigger that recomputation.
    ''' </summary>
    Private Sub DG_CellEndEdit1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim i As Integer
        Dim ArtST As String
        i = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex
            Case 0
            Case 1
                ' AABrowse is cleared before each lookup so that ArtID_Kerko is not handed a value
                ' left over from an earlier edit.
                AABrowse = ""
                ArtST = DG.Item(1, DG.CurrentRow.Index).Value
                ' Numeric input is treated as a code and normalised by GenerateID before the
                ' lookup. Any other text goes to the lookup by name.
                If IsNumeric(ArtST) Then
                    ArtST = GenerateID(CDbl(ArtST))
                    Art_ID_Nuk_Egziston(ArtST)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()
                Else
                    Art_Emri_Nuk_Egziston(ArtST)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()
                End If
            Case 2
                AABrowse = ""
                ArtST = DG.Item(2, DG.CurrentRow.Index).Value
                ' A numeric entry in column 2 is ignored; only text triggers the lookup by name.
                If IsNumeric(ArtST) Then
                Else
                    Art_Emri_Nuk_Egziston(ArtST)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()
                End If
            Case 3
            Case 4
                ' Columns 4 to 7 each map to their own Matematika_DDVMK routine, numbered after
                ' the column.
                Matematika_DDVMK_4()
            Case 5
                Matematika_DDVMK_5()
            Case 6
                Matematika_DDVMK_6()
            Case 7
                Matematika_DDVMK_7()
            Case 8
            Case 9
            Case 10
            Case 11
            Case 12
            Case 13
        End Select

        mat_Shumat_Gjithsej()
    End Sub

    ''' <summary>
    ''' When the row's column 1 holds a six-character number, Grup_Art_Change runs for that row. Any
    ''' exception, such as having no current row, is silently ignored.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) Then
                Dim vlera As String = DG.Item(1, DG.CurrentRow.Index).Value
                If vlera.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Delete removes the current row and then recalculates with Matematika_DDVMK_4 and
    ''' mat_Shumat_Gjithsej, which work on whichever row becomes current. A failed removal, such as
    ''' on the uncommitted new row, is swallowed.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        Matematika_DDVMK_4()
                        mat_Shumat_Gjithsej()
                End Select
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Renumbers column 0 to 1, 2, 3 and so on every time a row is entered, so the numbering closes
    ''' any gaps left by deletions. Because this writes into cells of every row, it runs on each row
    ''' change.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub

#End Region

End Class
