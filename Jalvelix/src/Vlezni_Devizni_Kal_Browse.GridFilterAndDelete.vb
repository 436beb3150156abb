' Lists incoming documents of type '000007' from mat_findok in the grid DG and keeps totals of its
' amount columns. The filter combos' Leave and clear-button handlers call refreshGrid, which reads
' the combos and passes them to mbush_DG_Filter; that method builds the SQL, fills a DataSet,
' copies each row into DG and then sums grid columns into the summary fields. Key_Update opens an
' edit dialog for the selected row unless its edit flag is set, then reloads. Key_Delete removes
' rows from four tables in a fixed order, using _deleteFailed to stop after a failing step. Option
' Compare Text makes the string comparisons here case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class Vlezni_Devizni_Kal_Browse
    Inherits System.Windows.Forms.Form

#Region "Funkcii Refresh ,Update, Insert, Formatiranje,Vcituvanje,Pronajdi Red ..."

    ''' <summary>
    ''' Turns each empty combo into an empty string, which mbush_DG_Filter treats as "no filter" for
    ''' that field. The dates and cmb_plateno are read directly.
    ''' </summary>
    Public Sub refreshGrid()

        DG.Rows.Clear()
        Dim Filer1 As String
        Dim Filer3 As String
        Dim Filer4 As String

        If cmb_Oprema.Value = Nothing Then
            Filer4 = ""
        Else
            Filer4 = CStr(cmb_Oprema.Value)
        End If

        If cmb_klient.Value = Nothing Then
            Filer1 = ""
        Else
            Filer1 = CStr(cmb_klient.Value)
        End If

        If Cmb_OE.Value = Nothing Then
            Filer3 = ""
        Else
            Filer3 = CStr(Cmb_OE.Value)
        End If
        ' Argument order matters: Cmb_OE goes to pr1, cmb_Oprema to pr2 and cmb_klient to dob.
        mbush_DG_Filter(Filer3, Filer4, Filer1, cmb_OD.Value, cmb_Do.Value)

    End Sub

    ''' <summary>
    ''' Rebuilds DG from the database. The grid column layout depends on the SELECT column order.
    ''' Result columns 0-15 go to grid columns 0-15, and result column 16 is skipped. Result 17-22
    ''' go to grid 16-21, result 23 only sets the row colour, and result 24 goes to grid 22. The
    ''' totals at the end read fixed grid column numbers, so a change to the SELECT list must be
    ''' matched in the copy loop, in Key_Update, in Key_Delete and in the totals.
    ''' </summary>
    Public Sub mbush_DG_Filter(ByVal pr1 As String, ByVal pr2 As String, ByVal dob As String, ByVal dataprej As Date, ByVal dataderi As Date)
        DG.Rows.Clear()
        Dim cmdtxt As String
        Dim Filer1, Filer3 As String
        ' An empty prefix drops the clause entirely. Each clause ends in AND, so it chains into
        ' the fixed supplier condition that always follows. The parameter is still added below,
        ' but the SQL does not reference it.
        If pr1 = "" Then
            Filer3 = ""
        Else
            Filer3 = " mat_findok.Mat_FinDok_KontoPr1  like @pr1  AND "
        End If
        If pr2 = "" Then
            Filer1 = ""
        Else
            Filer1 = " mat_findok.Mat_FinDok_KontoPr2  like @pr2  AND "
        End If

        Dim filerPlateno As String
        filerPlateno = ""
        ' "999" means no paid filter. "1" and "0" append a condition after the date range. Any
        ' other value leaves the string empty, which also means no paid filter.
        If cmb_plateno.Value = "999" Then
            filerPlateno = " "
        ElseIf cmb_plateno.Value = "1" Then
            filerPlateno = "AND Mat_FinDok_Plateno = 1 "
        ElseIf cmb_plateno.Value = "0" Then
            filerPlateno = "AND Mat_FinDok_Plateno = 0 "
        End If

        ' With the setting 0, the supplier name comes from an inner join on
        ' konplan_anal.Anal_konto, so documents without a matching row are left out. Otherwise the
        ' name comes from a correlated subquery on klient.Klient_Konto_Sub, which yields NULL and
        ' keeps the row when there is no match.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' Plans_Iznos and razlika are computed only when Mat_FinDok_Stavki = 1, and are 0
            ' otherwise. For example, an amount without VAT of 1000 with plan amounts summing to
            ' 950 gives razlika 50. DATE() strips the time part, so both ends of the BETWEEN range
            ' are inclusive whole days.
            cmdtxt = "  SELECT mat_findok.Mat_FinDok_KontoPr1, mat_findok.Mat_FinDok_KontoPr2, mat_findok.Mat_FinDok_DataDok, " & _
                     "  mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_Dobavuvac, konplan_anal.Anal_Emri, mat_findok.Mat_FinDok_BrFakturaVlez, " & _
                     " mat_findok.Mat_FinDok_IznosSoDDV, mat_findok.Mat_FinDok_IznosBezDDV, mat_findok.Mat_FinDok_Iznos5DDV, mat_findok.Mat_FinDok_Iznos18DDV, " & _
                     " (mat_findok.Mat_FinDok_5_Marza + mat_findok.Mat_FinDok_18_Marza  + mat_findok.Mat_FinDok_0_Marza ) AS Marza, " & _
                     " mat_findok.Mat_FinDok_5_DDV, mat_findok.Mat_FinDok_18_DDV, (mat_findok.Mat_FinDok_5_DDV + mat_findok.Mat_FinDok_18_DDV) AS DDV, " & _
                     " (mat_findok.Mat_FinDok_5_Vkupno + mat_findok.Mat_FinDok_18_Vkupno + mat_findok.Mat_FinDok_0_Vkupno) AS Vkupno, " & _
                     " mat_findok.Mat_FinDok_Stavki, mat_findok.Mat_FinDok_ID,mat_findok.Mat_FinDok_FID, " & _
                     "(SELECT SUM(mat_stavki_in.Mat_ST_IN_DevIznos) from mat_stavki_in Where mat_stavki_in.Mat_ST_IN_FID = mat_findok.Mat_FinDok_FID), " & _
                     "(SELECT AVG(mat_stavki_in.Mat_ST_IN_DevParKurs) from mat_stavki_in Where mat_stavki_in.Mat_ST_IN_FID = mat_findok.Mat_FinDok_FID), " & _
                     " IF(Mat_FinDok_Stavki = 1, (SELECT  SUM(mat_stavki_in.Mat_ST_IN_Plan_Iznos) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = Mat_FinDok_FID) ,0) as Plans_Iznos, " & _
                     " IF (Mat_FinDok_Stavki = 1,(Mat_FinDok_IznosBezDDV - (SELECT SUM(mat_stavki_in.Mat_ST_IN_Plan_Iznos)" & vbTab & "FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = Mat_FinDok_FID )) , 0) as razlika, Mat_FinDok_Plateno, Mat_FinDok_Edit  FROM mat_findok , konplan_anal WHERE " & _
                     " mat_findok.Mat_FinDok_Dobavuvac = konplan_anal.Anal_konto AND " & _
                     Filer3 & Filer1 & " mat_findok.Mat_FinDok_Dobavuvac  like @dob AND " & _
                     " mat_findok.Mat_FinDok_TipDok  like '000007' AND " & _
                     " DATE(mat_findok.Mat_FinDok_DataDok) BETWEEN '" & Format((dataprej), "yyyy-MM-dd") & "' AND '" & Format((dataderi), "yyyy-MM-dd") & "' " & _
                     " " & filerPlateno & " ORDER BY mat_findok.Mat_FinDok_DataDok DESC "

        Else
            ' Same column list and order as the branch above, so the index-based copy loop works
            ' for both branches. Only the source of column 5 differs.
            cmdtxt = "  SELECT mat_findok.Mat_FinDok_KontoPr1, mat_findok.Mat_FinDok_KontoPr2, mat_findok.Mat_FinDok_DataDok, " & _
                    "  mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_Dobavuvac, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_findok.Mat_FinDok_Dobavuvac), mat_findok.Mat_FinDok_BrFakturaVlez, " & _
                    " mat_findok.Mat_FinDok_IznosSoDDV, mat_findok.Mat_FinDok_IznosBezDDV, mat_findok.Mat_FinDok_Iznos5DDV, mat_findok.Mat_FinDok_Iznos18DDV, " & _
                    " (mat_findok.Mat_FinDok_5_Marza + mat_findok.Mat_FinDok_18_Marza  + mat_findok.Mat_FinDok_0_Marza ) AS Marza, " & _
                    " mat_findok.Mat_FinDok_5_DDV, mat_findok.Mat_FinDok_18_DDV, (mat_findok.Mat_FinDok_5_DDV + mat_findok.Mat_FinDok_18_DDV) AS DDV, " & _
                    " (mat_findok.Mat_FinDok_5_Vkupno + mat_findok.Mat_FinDok_18_Vkupno + mat_findok.Mat_FinDok_0_Vkupno) AS Vkupno, " & _
                    " mat_findok.Mat_FinDok_Stavki, mat_findok.Mat_FinDok_ID,mat_findok.Mat_FinDok_FID, " & _
                    "(SELECT SUM(mat_stavki_in.Mat_ST_IN_DevIznos) from mat_stavki_in Where mat_stavki_in.Mat_ST_IN_FID = mat_findok.Mat_FinDok_FID), " & _
                    "(SELECT AVG(mat_stavki_in.Mat_ST_IN_DevParKurs) from mat_stavki_in Where mat_stavki_in.Mat_ST_IN_FID = mat_findok.Mat_FinDok_FID), " & _
                    " IF(Mat_FinDok_Stavki = 1, (SELECT  SUM(mat_stavki_in.Mat_ST_IN_Plan_Iznos) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = Mat_FinDok_FID) ,0) as Plans_Iznos, " & _
                    " IF (Mat_FinDok_Stavki = 1,(Mat_FinDok_IznosBezDDV - (SELECT SUM(mat_stavki_in.Mat_ST_IN_Plan_Iznos)" & vbTab & "FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = Mat_FinDok_FID )) , 0) as razlika, Mat_FinDok_Plateno, Mat_FinDok_Edit   FROM mat_findok WHERE " & _
                    Filer3 & Filer1 & " mat_findok.Mat_FinDok_Dobavuvac  like @dob AND " & _
                    " mat_findok.Mat_FinDok_TipDok  like '000007' AND " & _
                    " DATE(mat_findok.Mat_FinDok_DataDok) BETWEEN '" & Format((dataprej), "yyyy-MM-dd") & "' AND '" & Format((dataderi), "yyyy-MM-dd") & "' " & _
                    " " & filerPlateno & " ORDER BY mat_findok.Mat_FinDok_DataDok DESC "
        End If
        Try

            Dim MsConn As MySqlConnection
            Dim MsCmd As MySqlCommand
            Dim MsDa As MySqlDataAdapter
            Dim MsDs As DataSet
            Dim i As Integer
            MsConn = New MySqlConnection(My.Settings.DBConnStr)
            MsDs = New DataSet
            MsConn.Open()
            MsDs.Clear()
            MsCmd = New MySqlCommand

            ' Each value gets a trailing "%" so the LIKE filters match by prefix. An empty filter
            ' becomes "%", which matches any non-null value.
            MsDa = New MySqlDataAdapter(cmdtxt, MsConn)
            MsDa.SelectCommand.Parameters.AddWithValue("@pr1", pr1 & "%")
            MsDa.SelectCommand.Parameters.AddWithValue("@pr2", pr2 & "%")
            MsDa.SelectCommand.Parameters.AddWithValue("@dob", dob & "%")
            ' The inner Finally closes the connection even when Fill throws. The outer Catch then
            ' shows the exception.
            Try
            MsDa.Fill(MsDs, "Nalogu")
            Finally
            MsConn.Close()
            End Try
            ' Tables(0) is the "Nalogu" table filled above. Rows arrive newest first, following
            ' the ORDER BY.
            If (MsDs.Tables(0).Rows.Count > 0) Then
                For i = 0 To MsDs.Tables(0).Rows.Count - 1 Step 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = MsDs.Tables(0).Rows(i).Item(0)
                    DG.Item(1, i).Value = MsDs.Tables(0).Rows(i).Item(1)
                    DG.Item(2, i).Value = MsDs.Tables(0).Rows(i).Item(2)
                    DG.Item(3, i).Value = MsDs.Tables(0).Rows(i).Item(3)
                    DG.Item(4, i).Value = MsDs.Tables(0).Rows(i).Item(4)
                    DG.Item(5, i).Value = MsDs.Tables(0).Rows(i).Item(5)
                    DG.Item(6, i).Value = MsDs.Tables(0).Rows(i).Item(6)

                    DG.Item(7, i).Value = MsDs.Tables(0).Rows(i).Item(7)
                    DG.Item(8, i).Value = MsDs.Tables(0).Rows(i).Item(8)
                    DG.Item(9, i).Value = MsDs.Tables(0).Rows(i).Item(9)
                    DG.Item(10, i).Value = MsDs.Tables(0).Rows(i).Item(10)
                    DG.Item(11, i).Value = MsDs.Tables(0).Rows(i).Item(11)
                    DG.Item(12, i).Value = MsDs.Tables(0).Rows(i).Item(12)
                    DG.Item(13, i).Value = MsDs.Tables(0).Rows(i).Item(13)
                    DG.Item(14, i).Value = MsDs.Tables(0).Rows(i).Item(14)
                    DG.Item(15, i).Value = MsDs.Tables(0).Rows(i).Item(15)
                    ' Grid column 16 receives the document ID and column 17 the FID. Key_Update
                    ' and Key_Delete read them from those positions.
                    DG.Item(16, i).Value = MsDs.Tables(0).Rows(i).Item(17)
                    DG.Item(17, i).Value = MsDs.Tables(0).Rows(i).Item(18)
                    DG.Item(18, i).Value = MsDs.Tables(0).Rows(i).Item(19)
                    DG.Item(19, i).Value = MsDs.Tables(0).Rows(i).Item(20)
                    DG.Item(20, i).Value = MsDs.Tables(0).Rows(i).Item(21)
                    DG.Item(21, i).Value = MsDs.Tables(0).Rows(i).Item(22)

                    ' Unpaid documents (Plateno 0) are tinted MistyRose and all others are white.
                    If MsDs.Tables(0).Rows(i).Item(23) = 0 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                    ' Grid column 22 holds the edit flag that Key_Update checks before opening a
                    ' document.
                    DG.Item(22, i).Value = MsDs.Tables(0).Rows(i).Item(24)

                Next

            End If
            DG.Focus()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Only the on-screen order changes: the currency sum and average rate columns appear after
        ' column 6. The code still addresses them as 18 and 19. These lines and the totals run
        ' even when the query failed, in which case they work on the already cleared grid.
        DG.Columns(18).DisplayIndex = 7
        DG.Columns(19).DisplayIndex = 8
        ' The totals are summed from grid cells, not from the query, so they always match the rows
        ' shown. txt_In_Komplet adds the amount without VAT to both VAT-rate amounts (columns 8, 9
        ' and 10).
        txt_In_Bez_DDV.Value = krijo_Shumat_Posht(8)
        txt_In_5.Value = krijo_Shumat_Posht(9) + krijo_Shumat_Posht(10)
        txt_In_Komplet.Value = krijo_Shumat_Posht(8) + krijo_Shumat_Posht(9) + krijo_Shumat_Posht(10)
        txt_Marza.Value = krijo_Shumat_Posht(11)
        Txt_Out_5.Value = krijo_Shumat_Posht(12) + krijo_Shumat_Posht(13)
        txt_Vkupno.Value = krijo_Shumat_Posht(15)
        txt_Plan_Iznos.Value = krijo_Shumat_Posht(20)
        txt_Razlika.Value = krijo_Shumat_Posht(21)
    End Sub

    ''' <summary>
    ''' Needs a selected row. A value of 1 in grid column 22 marks the document as being edited
    ''' elsewhere. In that case a message is shown in the language returned by _gjuha, and unknown
    ''' languages get the same text as "mk".
    ''' </summary>
    Sub Key_Update()
        If DG.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If DG(22, DG.CurrentRow.Index).Value = 1 Then
            If (Funkcionet_Perbashketa._gjuha() = "mk") Then
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf (Funkcionet_Perbashketa._gjuha() = "sq") Then
                MsgBox("Në këtë dokument ndonjëtjetër shfrytëzues punon për momentin, nuk mund në të njejtin dokument të punojnë më shumë shfrytëzues.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf (Funkcionet_Perbashketa._gjuha() = "tr") Then
                MsgBox("Birisi zaten bu belge üzerinde çalışıyor, daha fazla kullanıcı aynı belge üzerinde çalışamaz.", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            Exit Sub
        Else
            If DG.Rows.Count > 0 Then
                ' The dialog gets the FID, document number and ID of the current row in "Update"
                ' mode. ShowDialog blocks until the dialog closes, and refreshGrid then reloads so
                ' any changes become visible.
                Dim Fr_MatBaranja As New Vlezni_Devizni_Kal_Par
                Fr_MatBaranja.llojforme = "Update"
                Fr_MatBaranja.OldFID = DG(17, DG.CurrentRow.Index).Value
                Fr_MatBaranja.BrDok = CInt(DG(3, DG.CurrentRow.Index).Value)
                Fr_MatBaranja.Dok_ID = CInt(DG(16, DG.CurrentRow.Index).Value)
                Fr_MatBaranja.ShowDialog()
                refreshGrid()
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Adds up every numeric cell in the given grid column and skips empty or non-numeric cells.
    ''' For example, cells 100, empty and 250.5 give 350.5.
    ''' </summary>
    Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        Dim sveku As Double = 0
        Dim i As Integer = 0
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(kolona_Index, i).Value) Then
                sveku = sveku + DG.Item(kolona_Index, i).Value
            End If
        Next
        Return sveku
    End Function
    ''' <summary>
    ''' Clears only the three text filters. The date range and the paid filter are kept.
    ''' </summary>
    Private Sub btn_Osvezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Osvezi.Click
        Cmb_OE.Value = Nothing
        cmb_klient.Value = Nothing
        cmb_Oprema.Value = Nothing
        refreshGrid()
    End Sub
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click
        Key_Update()
    End Sub
    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub
    Private Sub DG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG.DoubleClick
        Key_Update()
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        Key_Delete()
    End Sub

    ''' <summary>
    ''' Set to True by Delete_MatNaimenuvanie_Old, Delete_Nagol_Old and Delete_MatFinDok_Old when
    ''' their command throws. Key_Delete resets it before each delete sequence.
    ''' </summary>
    Private _deleteFailed As Boolean

    ''' <summary>
    ''' Answering No only reloads the grid. On Yes, the steps delete mat_devnaim rows by document
    ''' number, Fin_Stav rows by FID, the mat_findok row by ID and mat_stavki_in rows by FID. The
    ''' grid is not reloaded until all steps finish, so the current row's cells stay readable
    ''' between steps.
    ''' </summary>
    Sub Key_Delete()
        Select Case MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            Case Windows.Forms.DialogResult.Yes
                If DG.Rows.Count > 0 Then
                    If (DG.CurrentRow.Index >= 0) Then
                        ' The FID is kept in a local because two of the steps need it.
                        Dim frid As String = DG.Item(17, DG.CurrentRow.Index).Value
                        _deleteFailed = False
                        Delete_MatNaimenuvanie_Old(DG.Item(3, DG.CurrentRow.Index).Value) 'BrKalk
                        If Not _deleteFailed Then Delete_Nagol_Old(frid)      ' FID    
                        ' Each delete opens its own connection and shows its own error. A failure
                        ' in one step stops the steps after it.
                        If Not _deleteFailed Then Delete_MatFinDok_Old(DG.Item(16, DG.CurrentRow.Index).Value) ' ID
                        If Not _deleteFailed Then Delete_MatStavki_Old(frid)  ' FID
                        refreshGrid()
                    End If
                End If

            Case Windows.Forms.DialogResult.No
                refreshGrid()
        End Select

    End Sub

    ''' <summary>
    ''' Receives the document number from grid column 3 and deletes every mat_devnaim row whose
    ''' MatDev_BrKalk equals it, which may be several rows or none. The grid value is converted to
    ''' Integer when the call is made.
    ''' </summary>
    Sub Delete_MatNaimenuvanie_Old(ByVal MatFinDok_ID As Integer)
        Dim sssql = " DELETE FROM mat_devnaim " & _
                    " WHERE MatDev_BrKalk=@MatDev_BrKalk"

        Dim ssCmd As New MySqlCommand
        Dim ssConn As MySqlConnection
        Try

            ssConn = New MySqlConnection(My.Settings.DBConnStr)

            ssConn.Open()
            With ssCmd
                .CommandText = sssql
                .Connection = ssConn
                .Parameters.AddWithValue("@MatDev_BrKalk", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            ssConn.Close()
        Catch myerror As Exception
            _deleteFailed = True
            MsgBox(myerror.ToString)
        Finally
            ' This Close also covers the path where an exception is raised after Open.
            If ssConn IsNot Nothing Then ssConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes all line items whose Mat_ST_IN_FID equals the document's FID. An error is shown but
    ''' does not set _deleteFailed. Since this is the last step in Key_Delete, no further step
    ''' depends on that flag.
    ''' </summary>
    Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim sssql = " DELETE FROM mat_stavki_in " & _
                    "WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID"

        Dim ssCmd As New MySqlCommand
        Dim ssConn As MySqlConnection
        Try

            ssConn = New MySqlConnection(My.Settings.DBConnStr)

            ssConn.Open()
            With ssCmd
                .CommandText = sssql
                .Connection = ssConn
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)

                .ExecuteNonQuery()
            End With
            ssConn.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If ssConn IsNot Nothing Then ssConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Finds the financial postings by comparing Fin_Stav_pershkrim with the document's FID passed
    ''' as text, and deletes every matching row.
    ''' </summary>
    Sub Delete_Nagol_Old(ByVal FistavFID As String)
        Dim sssql = " DELETE FROM Fin_Stav " & _
                    " WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"

        Dim ssCmd As New MySqlCommand
        Dim ssConn As MySqlConnection
        Try

            ssConn = New MySqlConnection(My.Settings.DBConnStr)

            ssConn.Open()
            With ssCmd
                .CommandText = sssql
                .Connection = ssConn
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)

                .ExecuteNonQuery()
            End With
            ssConn.Close()
        Catch myerror As Exception
            _deleteFailed = True
            MsgBox(myerror.ToString)
        Finally
            If ssConn IsNot Nothing Then ssConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the single header row with the given Mat_FinDok_ID, taken from grid column 16.
    ''' </summary>
    Sub Delete_MatFinDok_Old(ByVal MatFinDok_ID As Integer)
        Dim sssql = " DELETE FROM mat_findok " & _
                    " WHERE Mat_FinDok_ID=@Mat_FinDok_ID"

        Dim ssCmd As New MySqlCommand
        Dim ssConn As MySqlConnection
        Try

            ssConn = New MySqlConnection(My.Settings.DBConnStr)

            ssConn.Open()
            With ssCmd
                .CommandText = sssql
                .Connection = ssConn
                .Parameters.AddWithValue("@Mat_FinDok_ID", MatFinDok_ID)

                .ExecuteNonQuery()
            End With
            ssConn.Close()
        Catch myerror As Exception
            _deleteFailed = True
            MsgBox(myerror.ToString)
        Finally
            If ssConn IsNot Nothing Then ssConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The editor button empties the combo, which refreshGrid passes on as an empty filter, and
    ''' reloads at once.
    ''' </summary>
    Private Sub Cmb_OE_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles Cmb_OE.EditorButtonClick
        Cmb_OE.Value = ""
        refreshGrid()
    End Sub
    ''' <summary>
    ''' Every Leave on a filter control runs the full query again, even when the value has not
    ''' changed.
    ''' </summary>
    Private Sub Cmb_OE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_OE.Leave
        refreshGrid()
    End Sub
    Private Sub cmb_klient_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_klient.EditorButtonClick
        cmb_klient.Value = ""
        refreshGrid()
    End Sub
    Private Sub cmb_klient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_klient.Leave
        refreshGrid()
    End Sub
    Private Sub cmb_OD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_OD.Leave
        refreshGrid()
    End Sub
    Private Sub cmb_Do_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Do.Leave
        refreshGrid()
    End Sub
    Private Sub cmb_Oprema_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Oprema.Leave
        refreshGrid()
    End Sub

End Class
