Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Proizvod_Presm_Stavki_Kolicina
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmb_Data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txt_PR1_konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Br_Kalk As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents DG2 As EnterAsTabDataGridView

    Dim Stavki_FID As String
    Dim NewFID As String
    Dim Nab_Cena_Iznos As Double
    Private snimanje_Greska As Boolean

    Public Sub Incizo_BTN_F9()
        snimanje_Greska = False
        ' A new FID is made on every save and shared by the incoming and outgoing lines written
        ' below. On Update, the old lines are deleted under Stavki_FID and the replacements are
        ' written under this new FID.
        NewFID = Krijo_FID()
        ' Captured once, so every outgoing line of this save carries the same time string.
        Dim dataen As String = Format(Now(), "HH:mm:ss")
        Dim frm_pr As New frm_progress
        frm_pr.Show()
        ' The bar is sized only from DG. The DG2 loop does not advance it.
        frm_pr.progress(0, DG.Rows.Count)
        ' Any llojforme other than "Insert" or "Update" writes nothing, but the progress form is
        ' still shown and closed.
        Select Case llojforme
            Case "Insert"
                ' With no incoming rows, no outgoing rows are written either, even if DG2 has
                ' some.
                If DG.Rows.Count > 0 Then

                    For j = 0 To DG.Rows.Count - 1
                        ' Only rows with a numeric quantity in column 3 are saved. The line number
                        ' stays j + 1, so skipped rows leave gaps in the numbering.
                        If IsNumeric(DG.Rows(j).Cells(3).Value) Then

                            Try
                                ' VAT prices use price * (rate / 100 + 1), so 100 at a rate of 18
                                ' gives 118. Nab_Cena_Iznos is the same for every row. The last
                                ' argument is column 7 times the quantity.
                                Insert_Incizo_Stavki(TipDok, txt_PR1_konto.Text, txt_PR1_konto.Text, txt_Br_Kalk.Value, "П : " & txt_Br_Kalk.Text, cmb_Data.Value, j + 1, DG.Rows(j).Cells(0).Value, DG.Rows(j).Cells(2).Value, DG.Rows(j).Cells(3).Value, DG.Rows(j).Cells(4).Value, DG.Rows(j).Cells(6).Value, Nab_Cena_Iznos, DG.Rows(j).Cells(7).Value, DG.Rows(j).Cells(5).Value, DG.Rows(j).Cells(5).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(5).Value, DG.Rows(j).Cells(8).Value, DG.Rows(j).Cells(8).Value, DG.Rows(j).Cells(8).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(10).Value, DG.Rows(j).Cells(10).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(9).Value, DG.Rows(j).Cells(10).Value, DG.Rows(j).Cells(11).Value, DG.Rows(j).Cells(12).Value, DG.Rows(j).Cells(13).Value, DG.Rows(j).Cells(14).Value, DG.Rows(j).Cells(15).Value, DG.Rows(j).Cells(16).Value, DG.Rows(j).Cells(17).Value, DG.Rows(j).Cells(18).Value, DG.Rows(j).Cells(19).Value, NewFID, My.Settings.App_user_id, Now, 0, DG.Rows(j).Cells(7).Value * DG.Rows(j).Cells(3).Value)
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                snimanje_Greska = True
                                Exit Select
                            End Try
                        End If
                        frm_pr.progress(j, DG.Rows.Count)
                    Next
                    For j = 0 To DG2.Rows.Count - 1
                        ' An outgoing line needs a numeric article code in column 0 and a numeric
                        ' quantity in column 6.
                        If IsNumeric(DG2.Rows(j).Cells(0).Value) And IsNumeric(DG2.Rows(j).Cells(6).Value) Then
                            Try
                                ' The amount is price (column 7) times quantity (column 6): 2.5 *
                                ' 4 = 10, or 11.8 with VAT at 18.
                                Insert_Incizo_Stavki_OUT(DG2.Rows(j).Cells(0).Value, txt_PR1_konto.Text, "633010", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, j + 1, DG2.Rows(j).Cells(2).Value, DG2.Rows(j).Cells(3).Value, DG2.Rows(j).Cells(4).Value, DG2.Rows(j).Cells(6).Value, DG2.Rows(j).Cells(7).Value, DG2.Rows(j).Cells(7).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), 0, 0, DG2.Rows(j).Cells(7).Value, DG2.Rows(j).Cells(7).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), DG2.Rows(j).Cells(7).Value * DG2.Rows(j).Cells(6).Value, DG2.Rows(j).Cells(7).Value * DG2.Rows(j).Cells(6).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), 0, 0, DG2.Rows(j).Cells(11).Value, NewFID, My.Settings.App_user_id, Now(), dataen)
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                snimanje_Greska = True
                                Exit Select
                            End Try
                        End If
                    Next
                End If
            Case "Update"
                If DG.Rows.Count > 0 Then
                    ' The old lines are removed before the grid is re-inserted; without this step
                    ' an edited document would hold its lines twice. A delete that fails shows its
                    ' error and ends the save here (snimanje_Greska), so nothing is inserted twice.
                    Delete_MatStavki_Old(Stavki_FID, txt_Br_Kalk.Value)
                    If snimanje_Greska Then Exit Select
                    Delete_MatStavki_OUT_Old(Stavki_FID, txt_Br_Kalk.Value)
                    If snimanje_Greska Then Exit Select
                    For j = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Rows(j).Cells(3).Value) Then
                            ' On Update, a row with an empty column 1 is skipped even when its
                            ' quantity is numeric.
                            If DG.Rows(j).Cells(1).Value = Nothing Then GoTo Vazhdo
                            Try
                                Insert_Incizo_Stavki(TipDok, txt_PR1_konto.Text, txt_PR1_konto.Text, txt_Br_Kalk.Value, "П : " & txt_Br_Kalk.Text, cmb_Data.Value, j + 1, DG.Rows(j).Cells(0).Value, DG.Rows(j).Cells(2).Value, DG.Rows(j).Cells(3).Value, DG.Rows(j).Cells(4).Value, DG.Rows(j).Cells(6).Value, Nab_Cena_Iznos, DG.Rows(j).Cells(7).Value, DG.Rows(j).Cells(5).Value, DG.Rows(j).Cells(5).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(5).Value, DG.Rows(j).Cells(8).Value, DG.Rows(j).Cells(8).Value, DG.Rows(j).Cells(8).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(10).Value, DG.Rows(j).Cells(10).Value * ((DG.Rows(j).Cells(11).Value / 100) + 1), DG.Rows(j).Cells(9).Value, DG.Rows(j).Cells(10).Value, DG.Rows(j).Cells(11).Value, DG.Rows(j).Cells(12).Value, DG.Rows(j).Cells(13).Value, DG.Rows(j).Cells(14).Value, DG.Rows(j).Cells(15).Value, DG.Rows(j).Cells(16).Value, DG.Rows(j).Cells(17).Value, DG.Rows(j).Cells(18).Value, DG.Rows(j).Cells(19).Value, NewFID, My.Settings.App_user_id, Now, 0, DG.Rows(j).Cells(7).Value * DG.Rows(j).Cells(3).Value)
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                snimanje_Greska = True
                                Exit Select
                            End Try
Vazhdo:
                        End If
                        frm_pr.progress(j, DG.Rows.Count)
                    Next
                    For j = 0 To DG2.Rows.Count - 1
                        If IsNumeric(DG2.Rows(j).Cells(0).Value) And IsNumeric(DG2.Rows(j).Cells(6).Value) Then
                            Try
                                Insert_Incizo_Stavki_OUT(DG2.Rows(j).Cells(0).Value, txt_PR1_konto.Text, "633010", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, j + 1, DG2.Rows(j).Cells(2).Value, DG2.Rows(j).Cells(3).Value, DG2.Rows(j).Cells(4).Value, DG2.Rows(j).Cells(6).Value, DG2.Rows(j).Cells(7).Value, DG2.Rows(j).Cells(7).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), 0, 0, DG2.Rows(j).Cells(7).Value, DG2.Rows(j).Cells(7).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), DG2.Rows(j).Cells(7).Value * DG2.Rows(j).Cells(6).Value, DG2.Rows(j).Cells(7).Value * DG2.Rows(j).Cells(6).Value * ((DG2.Rows(j).Cells(11).Value / 100) + 1), 0, 0, DG2.Rows(j).Cells(11).Value, NewFID, My.Settings.App_user_id, Now(), dataen)
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                snimanje_Greska = True
                                Exit Select
                            End Try
                        End If
                    Next
                End If
        End Select
        frm_pr.Close()
    End Sub

    ''' <summary>
    ''' Sums the column over all rows with no filter, and rounds once at the end rather than per
    ''' row.
    ''' </summary>
    Public Function Kolona_Shuma_Kolona(ByVal kolona As Byte) As Double
        Kolona_Shuma_Kolona = 0
        Dim i As Integer
        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                Kolona_Shuma_Kolona = Kolona_Shuma_Kolona + CDbl(DG.Rows(i).Cells(kolona).Value)
            Next
        End If
        Kolona_Shuma_Kolona = rumb(Kolona_Shuma_Kolona)
    End Function

    ''' <summary>
    ''' Returns the last day of the month of MyDate; a February in a leap year gives day 29.
    ''' </summary>
    Public Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim days As Integer
        days = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim dita As Date = New Date(MyDate.Year, MyDate.Month, days)
        Return dita
    End Function

    ''' <summary>
    ''' Counts only rows whose column 11 equals tatimi. Each counted value is weighted by column 3
    ''' before summing, and rounding happens once at the end.
    ''' </summary>
    Public Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double) As Double
        Kolona_Shuma = 0
        Dim i As Integer
        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                If DG.Rows(i).Cells(11).Value = tatimi Then
                    Kolona_Shuma = Kolona_Shuma + (CDbl(DG.Rows(i).Cells(kolona).Value) * CDbl(DG.Rows(i).Cells(3).Value))
                End If

            Next
        End If
        Kolona_Shuma = rumb(Kolona_Shuma)
    End Function

    Private Sub btn_Otkazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String, ByVal brdoki As Integer)
        ' Only the FID is a parameter. The document number is an Integer, so concatenating it
        ' cannot inject text.
        Dim sqlstr As String = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@FID AND Mat_ST_IN_BrDok = " & brdoki
        Dim MySQLComm As New MySqlCommand
        Try
            Using dbCon As New MySqlConnection(My.Settings.DBConnStr)
            dbCon.Open()
            With MySQLComm
                .CommandText = sqlstr
                .Connection = dbCon
                .Parameters.AddWithValue("@FID", If(MatFinDok_ID, String.Empty))
                .ExecuteNonQuery()
            End With
            dbCon.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            snimanje_Greska = True
            Exit Sub
        End Try
    End Sub

    Public Sub Delete_MatStavki_OUT_Old(ByVal MatFinDok_ID As String, ByVal brdoki As Integer)
        Dim sqlstr As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@FID AND Mat_Stavki_Out_BrDok = " & brdoki
        Dim MySQLComm As New MySqlCommand
        Try
            Using dbCon As New MySqlConnection(My.Settings.DBConnStr)
            dbCon.Open()
            With MySQLComm
                .CommandText = sqlstr
                .Connection = dbCon
                .Parameters.AddWithValue("@FID", If(MatFinDok_ID, String.Empty))
                .ExecuteNonQuery()
            End With
            dbCon.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            snimanje_Greska = True
            Exit Sub
        End Try
    End Sub

    Public Sub Art_Ndrim_Cmim()
        ' The first three characters of the account choose the price set: "633" updates the
        ' wholesale price, anything else the retail price. Text shorter than three characters
        ' throws here.
        Dim llojcmimi As String = txt_PR1_konto.Text.Substring(0, 3)
        If DG.Rows.Count > 0 Then
            For j = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Rows(j).Cells(3).Value) Then
                    ' Column 8 becomes the supplier price and column 14 the selling price. Both
                    ' are passed without VAT.
                    Dim CmimiFurnizues As Double = NUmDec2(DG.Rows(j).Cells(8).Value, 4)
                    Dim CmimiShites As Double = NUmDec2(DG.Rows(j).Cells(14).Value, 4)
                    Dim SHIFRA As String = DG.Rows(j).Cells(0).Value
                    ART_UpdateCmimin(CmimiFurnizues, CmimiShites, SHIFRA, DG.Rows(j).Cells(11).Value, llojcmimi)
                End If
            Next
        End If

    End Sub

    Sub ART_UpdateCmimin(ByVal CmimiFurnizues As Double, ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double, ByVal llojcmimi As String)

        ' Both VAT prices use the row's rate from column 11, so 50 at a rate of 5 gives 52.5.
        Dim CmimiFurnizuesDDV As Double = CmimiFurnizues * ((tatimi / 100) + 1)
        Dim CmimiShitesDDV As Double = CmimiShites * ((tatimi / 100) + 1)

        Dim sqlstr As String
        Dim MySQLComm As New MySqlCommand

        If llojcmimi = "633" Then
            sqlstr = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "
            Try
                Using dbCon As New MySqlConnection(My.Settings.DBConnStr)
                dbCon.Open()
                With MySQLComm
                    .CommandText = sqlstr
                    .Connection = dbCon
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", CmimiFurnizues)
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", CmimiFurnizuesDDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", CmimiShitesDDV)
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                dbCon.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        Else
            sqlstr = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "
            Try
                Using dbCon As New MySqlConnection(My.Settings.DBConnStr)
                dbCon.Open()
                With MySQLComm
                    .CommandText = sqlstr
                    .Connection = dbCon
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", CmimiFurnizues)
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", CmimiFurnizuesDDV)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", CmimiShites)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", CmimiShitesDDV)
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                dbCon.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If


    End Sub

    Private Sub Btn_Print_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Print.Click

        ' Validation runs before any price update or save, so a failed check writes nothing.
        If Not Kontrollo() Then
            If _gjuha() = "mk" Then
                MsgBox("Ве молиме проверете ги податоците. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Ju lutemi kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Lütfen Kontrol Edin  ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Ве молиме проверете ги податоците. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If

        Select Case llojforme
            ' Only reprints the existing document under its old FID. No prices are changed and no
            ' lines are written.
            Case "UpdateP"
                NewFID = Par_Old_FID
                print_Stavki()
            Case Else
                ' Article prices are updated before the lines are saved. Printing comes after the
                ' save so that NewFID holds the FID just written.
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                ' A save that stopped at an error keeps the form open.
                If snimanje_Greska Then Exit Sub
                print_Stavki()
        End Select
        Close()
    End Sub

End Class
