' Loads an Ispratnica's saved lines into the grid DG, checks them, and on print saves, shows the
' print form and posts two ledger entries. Update_Mbushe_DG fills DG and several header controls
' from mat_stavki_isprat_out joined to art. Grup_Art_Change and the grid's CellEnter and KeyDown
' handlers keep the article panel and the row set in step as the user moves through or deletes
' rows. Btn_Print_Click runs _print, which needs Kontrollo to pass before Incizo_BTN_F9, the print
' dialog, Delete_Promet_Out and the two Promet_Incizo calls run, in that order. The delete and
' update helpers each open their own connection, run one parameterised statement and show any
' error in a message box instead of throwing. Option Compare Text makes the string comparisons
' with = in this class case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Scans every grid cell except the last two columns for the texts a failed floating-point
    ''' division produces, so such results never reach the save; _print refuses to continue when
    ''' this returns False.
    ''' </summary>
    Function Kontrollo() As Boolean

        Dim GrupStr As String
        Dim Ok As Boolean = True


        For r As Integer = 0 To DG.Rows.Count - 1
            ' The upper bound Columns.Count - 3 leaves out the last two columns, e.g. with 35
            ' columns only indices 0 to 32 are checked.
            For b As Integer = 0 To DG.Columns.Count - 3

                GrupStr = NotNull(DG.Item(b, r).Value, "")


                ' Under Option Compare Text this also matches "nan" or "infinity" in any letter
                ' case.
                If GrupStr = "Infinity" Or GrupStr = "NaN" Or GrupStr = "-Infinity" Then
                    DG.Rows(r).Cells(b).Style.BackColor = Color.LightSalmon
                    Ok = False
                    ' Returns on the first bad cell, so only that cell is highlighted and cells
                    ' after it keep whatever colour they had from an earlier check.
                    Return False
                Else
                    DG.Rows(r).Cells(b).Style.BackColor = Color.White
                End If

            Next
        Next

        Return Ok
    End Function

    Public Sub Delete_Isprat_Out(ByVal IspratFID As String)
        ' Comparing a String with "" is also true for Nothing, so both null and empty IDs return
        ' here before anything is deleted.
        If IspratFID = "" Or IspratFID = Nothing Then
            Exit Sub
        End If
        ' Removes every line of the given note in one statement; an ID that matches no rows is not
        ' an error.
        Dim qry_Delete_MatFakturaAmort As String = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Dim updatecmd3 As New MySqlCommand
        Dim connection3 As MySqlConnection = Nothing

        Try
            connection3 = New MySqlConnection(My.Settings.DBConnStr)
            With updatecmd3
                connection3.Open()
                .CommandText = qry_Delete_MatFakturaAmort
                .Connection = connection3
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
                connection3.Close()
            End With


        Catch ex As Exception
            ' Errors are shown and swallowed, so callers cannot tell whether the delete happened.
            MsgBox(ex.ToString)
        Finally
            ' Dispose runs on both paths, which also closes a connection left open when
            ' ExecuteNonQuery threw.
            If connection3 IsNot Nothing Then connection3.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Delete_Isprat_Out there is no early exit: a Nothing ID reaches the query as an empty
    ''' string and is matched literally against Nivel_FID.
    ''' </summary>
    Public Sub Delete_Nivelacija_Old(ByVal NIVELACIJA_FID As String)

        Dim qry_Delete_Prethodnica_Old As String = " DELETE FROM mat_nivelacija WHERE Nivel_FID=@Nivel_FID "
        Dim updatecmd3 As New MySqlCommand
        Dim connection3 As MySqlConnection = Nothing

        Try
            connection3 = New MySqlConnection(My.Settings.DBConnStr)
            With updatecmd3
                connection3.Open()
                .CommandText = qry_Delete_Prethodnica_Old
                .Connection = connection3
                .Parameters.AddWithValue("@Nivel_FID", If(NIVELACIJA_FID, ""))
                .ExecuteNonQuery()
                connection3.Close()
            End With


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If connection3 IsNot Nothing Then connection3.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Removes the mat_stavki_out rows whose Mat_Stavki_Out_FID equals the given ID, with the same
    ''' null-to-empty handling and error reporting as Delete_Nivelacija_Old.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)


        Dim qry_Delete_MatFakturaAmort As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID"
        Dim updatecmd3 As New MySqlCommand
        Dim connection3 As MySqlConnection = Nothing

        Try
            connection3 = New MySqlConnection(My.Settings.DBConnStr)
            With updatecmd3
                connection3.Open()
                .CommandText = qry_Delete_MatFakturaAmort
                .Connection = connection3
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", If(MatFinDok_ID, ""))
                .ExecuteNonQuery()
                connection3.Close()
            End With


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If connection3 IsNot Nothing Then connection3.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds DG from the saved lines of note OldFID in Rbr order and copies header values from
    ''' those lines onto the form.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal OldFID As String, ByVal Oeja As String)

        ' Cleared first so a reload never leaves rows from the previously shown note.
        DG.Rows.Clear()

        ' The comma join with art acts as an inner join, so a line whose Sifra has no
        ' art.Art_NrIntern match is not loaded; the subquery gives the stock of that item at the
        ' line's own ProdMesto, or NULL when art_zaliha has no row for it.
        Dim strSQL As String = "SELECT  mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," & _
                               "	mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, " & _
                               " mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_Usluga, " & _
                               " mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, " & _
                               "mat_stavki_isprat_out.Mat_Isprat_Out_FID, art.Art_MK, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, " & _
                               "Mat_Isprat_Out_PaketKol, art.Art_Paket_Sasia, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, art.Art_ID, Mat_Isprat_Out_Komercialist, " & _
                               "Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_ProdMesto, " & _
                               "art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Pakic , art.Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Mat_Isprat_Out_Clen32, " & _
                               "Mat_Isprat_Out_KlientSub, " & _
                               "Art_Cmim_Shites_Gar," & _
                               "	(SELECT Zaliha_Kol FROM art_zaliha WHERE art_zaliha.Zaliha_PrMesto = Mat_Isprat_Out_ProdMesto " & _
                               "AND art_zaliha.Zaliha_Sifra =  Mat_Isprat_Out_Sifra) " & _
                               " FROM art , " & _
                               "mat_stavki_isprat_out WHERE art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"

        Dim sqlDa As MySqlDataAdapter
        Dim dbcon As MySqlConnection = Nothing
        Dim dt As DataTable

        Try
            dbcon = New MySqlConnection(My.Settings.DBConnStr)
            dt = New DataTable
            dbcon.Open()
            dt.Clear()
            Dim sqlCmd As New MySqlCommand
            sqlCmd.CommandText = strSQL
            sqlCmd.Connection = dbcon
            sqlCmd.Parameters.AddWithValue("@OldFID", If(OldFID, ""))
            sqlDa = New MySqlDataAdapter(sqlCmd)
            sqlDa.Fill(dt)
            dbcon.Close()

            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' The grid was just cleared, so inserting at i keeps the grid rows in the same
                    ' order as the result rows.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dt.Rows(i).Item(0)
                    DG.Item(1, i).Value = dt.Rows(i).Item(1)
                    DG.Item(2, i).Value = dt.Rows(i).Item(2)
                    DG.Item(3, i).Value = dt.Rows(i).Item(3)
                    DG.Item(4, i).Value = dt.Rows(i).Item(4)
                    DG.Item(5, i).Value = dt.Rows(i).Item(5)
                    DG.Item(6, i).Value = dt.Rows(i).Item(6)
                    DG.Item(7, i).Value = dt.Rows(i).Item(7)
                    DG.Item(8, i).Value = dt.Rows(i).Item(8)
                    DG.Item(9, i).Value = dt.Rows(i).Item(9)
                    DG.Item(10, i).Value = dt.Rows(i).Item(10)
                    DG.Item(11, i).Value = dt.Rows(i).Item(11)
                    DG.Item(12, i).Value = dt.Rows(i).Item(12)
                    DG.Item(13, i).Value = dt.Rows(i).Item(13)
                    ' Usluga is shown as a checkbox in column 14 and copied raw into column 19.
                    If dt.Rows(i).Item(14) = 0 Then
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If
                    DG.Item(15, i).Value = dt.Rows(i).Item(15)
                    ' From here grid and query positions differ; for example grid 16 gets Art_ID
                    ' (query 24), 17 and 18 the supplier prices (33, 34) and 20 the stock subquery
                    ' (38).
                    DG.Item(16, i).Value = dt.Rows(i).Item(24)
                    DG.Item(17, i).Value = dt.Rows(i).Item(33)
                    DG.Item(18, i).Value = dt.Rows(i).Item(34)
                    DG.Item(19, i).Value = dt.Rows(i).Item(14)
                    DG.Item(20, i).Value = dt.Rows(i).Item(38)
                    DG.Item(21, i).Value = dt.Rows(i).Item(17)
                    DG.Item(22, i).Value = dt.Rows(i).Item(18)
                    DG.Item(23, i).Value = dt.Rows(i).Item(20)
                    DG.Item(24, i).Value = dt.Rows(i).Item(21)
                    DG.Item(25, i).Value = dt.Rows(i).Item(22)
                    DG.Item(26, i).Value = dt.Rows(i).Item(23)
                    DG.Item(27, i).Value = dt.Rows(i).Item(31)
                    DG.Item(28, i).Value = dt.Rows(i).Item(32)
                    DG.Item(29, i).Value = dt.Rows(i).Item(27)
                    DG.Item(30, i).Value = dt.Rows(i).Item(28)
                    ' Column 31 is stock (column 20) divided by Art_Paket_Sasia (column 24),
                    ' passed to NUmDec2 with 2; e.g. 25 in stock with 10 per package gives 2.5,
                    ' and a zero or non-numeric package size gives 0 instead of dividing.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(31, i).Value = 0
                        Else
                            DG.Item(31, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)

                        End If
                    Else
                        DG.Item(31, i).Value = 0
                    End If
                    DG.Item(32, i).Value = dt.Rows(i).Item(30)
                    kthe_OE_Emrin(i, dt.Rows(i).Item(30))

                    ' These header controls are set on every pass, so after the loop they hold the
                    ' values of the last line.
                    cmb_komercialist.Value = dt.Rows(i).Item(25)
                    txt_FakturaOpis.Text = dt.Rows(i).Item(26)
                    Par_MultiOE = dt.Rows(i).Item(29)
                    txt_GUI.Text = dt.Rows(i).Item(19)

                    ' Clen32
                    If dt.Rows(i).Item(35) = 1 Then
                        chk_clen32.Checked = True
                    Else

                        chk_clen32.Checked = False
                    End If
                    cmb_SubKupuvac.Value = NotNull(dt.Rows(i).Item(36), "")
                    DG.Item(34, i).Value = dt.Rows(i).Item(37)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If dbcon IsNot Nothing Then dbcon.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Validates the grid, then for the insertPOS form type saves, prints and posts the customer
    ''' ledger entries before closing; for any other form type it does nothing after validation.
    ''' </summary>
    Public Sub _print()

        If Not Kontrollo() Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        If Par_llojForme = "insertPOS" Then
            Me.UseWaitCursor = True
            ' Runs before the print settings below so that PrintFID is read only after this call
            ' returns.
            Incizo_BTN_F9()
            Dim Prn As New MatEX_Prodazba_Print
            Prn.Par_llojPrint = "Ispratnica"

            Prn.Par_PrintCeniIsp = 0
            Prn.Par_Deviza = 0
            Prn.Par_FID = PrintFID
            Prn.Par_Pr1 = Par_ProdaznoMesto


            ' CInt rounds the returned balance to a whole number and throws if it cannot be
            ' converted, which Btn_Print_Click then reports.
            Prn.Par_ZaostanatDolg = CInt(_kthe_Print_Borxhin(txt_Kup_Konto.Value))

            If chk_clen32.Checked Then
                Prn.Par_Clen32 = 1
            Else
                Prn.Par_Clen32 = 0
            End If

            ' ShowDialog blocks, so the ledger work below starts only after the print form is
            ' closed.
            Prn.ShowDialog()


            ' Removes the earlier ledger entries of the old note before posting new ones, so a
            ' re-print does not double the amounts.
            Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

            'Du Kupuvac
            Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
            ' The second entry mirrors the first: the first call puts VV_Vkupno in the first
            ' amount slot and 0 in the second, this one swaps them, and both point at PrintFID.
            Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs _print and turns any exception it throws into a message, clearing the wait cursor that
    ''' _print set.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        Dim PrintZaostanatDolg As Integer = 0
        PrintZaostanatDolg = My.Settings.Prg_Print_Text_ZaostanatDolg
        ' A failed save stops the print here with its message, and the note stays open.
        Try
            _print()
        Catch ex As Exception
            UseWaitCursor = False
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Sets Mat_Isprat_Out_Faktura to 1 on the lines of note FIDJA at place Prodmest only; lines of
    ''' the same note at other places keep their flag.
    ''' </summary>
    Public Sub Stavki_Plateno(ByVal FIDJA As String, ByVal Prodmest As String)

        Dim dbcon As MySqlConnection = Nothing
        Dim sqljob As String
        Dim sqlComm As MySqlCommand

        Try
            dbcon = New MySqlConnection(My.Settings.DBConnStr)
            sqlComm = New MySqlCommand
            sqljob = "UPDATE mat_stavki_isprat_out " & _
                     "SET Mat_Isprat_Out_Faktura = 1 " & _
                     "WHERE Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID and Mat_Isprat_Out_ProdMesto = @Mat_Isprat_Out_ProdMesto ;"
            dbcon.Open()
            With sqlComm
                .CommandText = sqljob
                .Connection = dbcon
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", FIDJA)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Prodmest)

                .ExecuteNonQuery()
            End With
            dbcon.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If dbcon IsNot Nothing Then dbcon.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Asks in the language returned by _gjuha whether to close without saving; any code other than
    ''' mk, sq or tr falls back to the Macedonian text.
    ''' </summary>
    Sub DILEXIT()
        Dim msg As String = ""
        Dim ttl As String = ""

        If _gjuha() = "mk" Then
            msg = "Дали сте сигурни да излезете без снимање на податоците"
            ttl = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            msg = "Jeni të sigurtë që dëshironi të mbyllni."
            ttl = "KUJDES !!!"

        ElseIf _gjuha() = "tr" Then
            msg = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            ttl = "DIKKAT !!!"
        Else
            msg = "Дали сте сигурни да излезете без снимање на податоците"
            ttl = "ВНИМАНИЕ !!!"
        End If

        Dim msgResult As DialogResult
        msgResult = MessageBox.Show(msg, ttl, MessageBoxButtons.YesNo)
        If msgResult = DialogResult.Yes Then
            Me.Close()
        ElseIf msgResult = DialogResult.No Then
            ' Answering No leaves the form open with its data untouched.
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the article panel only for rows whose column 0 is numeric and whose code in column
    ''' 1 is exactly six characters long.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
                ' A Nothing or DBNull code throws here or on Length, and the empty handler below
                ' turns that into no refresh.
                Dim xS As String = DG.Item(1, DG.CurrentRow.Index).Value
                If xS.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the chosen row's number, code, column 16, name and prices into the A_ panel and
    ''' derives the margin; e.g. a sale price of 120 and a purchase price of 100 show 20.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)

        If DG.Rows.Count > 0 Then
            Try
                A_rbr.Text = DG.Item(0, Row).Value
                A_sifra.Text = DG.Item(1, Row).Value
                A_barkod.Text = DG.Item(16, Row).Value
                A_Naziv.Text = DG.Item(2, Row).Value
                ' Column 17 holds Art_Cmimi_Furnizues and column 9 the sale price without VAT, as
                ' filled by Update_Mbushe_DG.
                A_NabCena.Value = DG.Item(17, Row).Value
                A_ProdCena.Value = DG.Item(9, Row).Value
                A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
            Catch ex As Exception

            End Try
        Else
            ' This branch repeats the same assignments without a handler, so any exception goes
            ' back to the caller.
            A_rbr.Text = DG.Item(0, Row).Value
            A_sifra.Text = DG.Item(1, Row).Value
            A_barkod.Text = DG.Item(16, Row).Value
            A_Naziv.Text = DG.Item(2, Row).Value
            A_NabCena.Value = DG.Item(17, Row).Value
            A_ProdCena.Value = DG.Item(9, Row).Value
            A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
        End If


    End Sub

    ''' <summary>
    ''' The Delete key removes the current row and then calls mat_Shumat_Gjithsej; errors are
    ''' swallowed, e.g. when no row is current.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown

        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                    Case Else
                End Select

            Catch ex As Exception

            End Try
        End If


    End Sub
End Class
