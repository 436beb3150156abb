' Lets a user edit the items and work entries of one work order and then save, print or leave it.
' The grid DG holds item lines and DG2 holds work entries (rows flagged Rabnal = 1). Load sets up
' both grids and then picks a start-up path from Par_llojforme; in update mode it refills both
' grids from Par_OldFID and then computes totals. Entering a DG row copies its values into the
' editors above the grid. F9 and Print both call Kontrollo first and only call Incizo_BTN_F9 when
' it passes; Print then builds report queries keyed on PrintFID. Option Compare Text makes every
' string comparison here case-insensitive, so a Par_llojforme of "Update" still matches "update".
Option Compare Text

Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Windows.Forms.ComboBox
Imports System

Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    Friend WithEvents A_Naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_barkod As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_rbr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DG2 As Jalvelix.EnterAsTabDataGridView

    ''' <summary>
    ''' Read only by Btn_Print_Click. There it passes through If(PrintFID, "") and
    ''' MySqlHelper.EscapeString before being placed inside quotes in all three report queries.
    ''' </summary>
    Private PrintFID As String

    ''' <summary>
    ''' Rebuilds DG2 from the stored work entries of document OldFID. The row filter is Rabnal = 1,
    ''' so item lines are never loaded here. Grid columns 0 to 6 take the query's seven columns in
    ''' order.
    ''' </summary>
    Public Sub Update_Mbushe_DG2(OldFID As String)
        DG2.Rows.Clear()
        Dim Sqlcomanda As String
        ' OldFID is bound as the @OldFID parameter, not concatenated into the text.
        Sqlcomanda = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_DataOD, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_CasOD, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_DataDO, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_CasDO, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Lokacija, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Rabotnici, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Rabota  FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID AND mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal = 1 "
        Try
            Dim DbConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySqlDataAdapter
            Dim ds As New System.Data.DataTable
            Dim i As Integer
            Dim myCommand As MySqlCommand

            Using DbConn
            DbConn.Open()
            ds.Clear()
            myCommand = New MySqlCommand
            da = New MySqlDataAdapter(Sqlcomanda, DbConn)
            da.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            ' The Using block disposes the connection, so it is closed before the grid loop runs.
            ' The loop works only on the detached DataTable.
            da.Fill(ds)
            DbConn.Close()
            End Using

            If ds.Rows.Count > 0 Then
                For i = 0 To ds.Rows.Count - 1
                    ' DG2 was cleared at the start, so inserting at i keeps grid row i matched to
                    ' table row i.
                    DG2.Rows.Insert(i)
                    DG2.Item(0, i).Value = ds.Rows(i).Item(0)
                    ' The two time columns (1 and 3) are stored as text unless they are DBNull. A
                    ' DBNull value is kept as DBNull rather than turned into an empty string.
                    If IsDBNull(ds.Rows(i).Item(1)) Then
                        DG2.Item(1, i).Value = DBNull.Value
                    Else
                        DG2.Item(1, i).Value = ds.Rows(i).Item(1).ToString()
                    End If
                    DG2.Item(2, i).Value = ds.Rows(i).Item(2)
                    If IsDBNull(ds.Rows(i).Item(3)) Then
                        DG2.Item(3, i).Value = DBNull.Value
                    Else
                        DG2.Item(3, i).Value = ds.Rows(i).Item(3).ToString()
                    End If
                    DG2.Item(6, i).Value = ds.Rows(i).Item(6)
                    DG2.Item(4, i).Value = ds.Rows(i).Item(4)
                    DG2.Item(5, i).Value = ds.Rows(i).Item(5)

                Next
            End If

        Catch myerror As Exception
            ' Any database or grid error shows the full exception text. DG2 then stays cleared, or
            ' only partly filled.
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks before closing without saving. Languages other than mk, sq and tr fall back to the
    ''' Macedonian text. Answering No leaves the form open.
    ''' </summary>
    Public Sub DILEXIT()
        Dim MSG1 As String = ""
        Dim MSG2 As String = ""
        If _gjuha() = "mk" Then
            MSG1 = "Дали сте сигурни да излезете без снимање на податоците"
            MSG2 = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            MSG1 = "Jeni të sigurtë që dëshironi të mbyllni."
            MSG2 = "KUJDES !!!"
        ElseIf _gjuha() = "tr" Then
            MSG1 = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            MSG2 = "DIKKAT !!!"
        Else
            MSG1 = "Дали сте сигурни да излезете без снимање на податоците"
            MSG2 = "ВНИМАНИЕ !!!"
        End If
        Dim dilr As DialogResult
        dilr = MessageBox.Show(MSG1, MSG2, MessageBoxButtons.YesNo)
        If dilr = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        ElseIf dilr = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Acts only when column 6 of the entered row is numeric. Errors are swallowed, including a
    ''' missing current row.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(6, DG.CurrentRow.Index).Value) Then
                Dim Td_Id As String = DG.Item(1, DG.CurrentRow.Index).Value
                Grup_Art_Change(DG.CurrentRow.Index)
            End If

        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the fields of row Row into the editors. Columns 0, 1, 16 and 2 go to the text fields,
    ''' and columns 17 and 9 go to the buy and sell prices.
    ''' </summary>
    Public Sub Grup_Art_Change(Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                A_rbr.Text = DG.Item(0, Row).Value
                A_sifra.Text = DG.Item(1, Row).Value
                A_barkod.Text = DG.Item(16, Row).Value
                A_Naziv.Text = DG.Item(2, Row).Value
                A_NabCena.Value = DG.Item(17, Row).Value
                A_ProdCena.Value = DG.Item(9, Row).Value
                ' Margin is sell price minus buy price: 120 - 100 gives 20, and 90 - 100 gives
                ' -10.
                A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
            Catch myerror As Exception

            End Try

        Else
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
    ''' Delete removes the current DG row and then recomputes totals. If the removal throws, the
    ''' catch skips the recomputation too.
    ''' </summary>
    Private Sub DG_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then

            Try
                Select Case e.KeyCode
                    Case Keys.Delete

                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()

                End Select

            Catch myerror As Exception

            End Try
        End If
    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As System.EventArgs) Handles UltraButton1.Click
        _F12()

    End Sub
    ''' <summary>
    ''' Opens the price dialog only when column 4 of the current row is numeric. It passes the
    ''' article's code and name plus the buyer's name, account and sales point. ShowDialog keeps
    ''' this form blocked until the dialog closes.
    ''' </summary>
    Public Sub _F12()
        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
            Dim forma As New MatEX_Prodazba_Prod_Cena()
            forma.Par_ShifArt = DG.Item(1, DG.CurrentRow.Index).Value
            forma.Par_ArtEmri = DG.Item(2, DG.CurrentRow.Index).Value
            forma.Par_KomintentEmri = txt_Kup_Emri.Text
            forma.Par_Klient = txt_Kup_Konto.Text
            forma.Par_ProdMesto = txt_PR1_konto.Text
            forma.ShowDialog()
        End If

    End Sub

    Private Sub MatEX_Prodazba_Ispratnica_Stavki_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Dim Row1 As Integer
        Try

            ' Only F12 and F9 do anything. F5 to F8, F10 and F11 are left empty.
            Select Case e.KeyCode
                Case Keys.F12
                    _F12()
                Case Keys.F9
                    ' A False from Kontrollo stops here with the warning, so Incizo_BTN_F9 runs
                    ' only on checked data.
                    If Kontrollo() = False Then
                        Row1 = 0
                        MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Exit Sub
                    Else
                        Row1 = 1
                    End If
                    If Row1 = 1 Then
                        ' The wait cursor covers only the save. The form closes once the save
                        ' returns.
                        Me.UseWaitCursor = True
                        Incizo_BTN_F9()
                        Me.UseWaitCursor = False
                        Me.Close()
                    End If
                Case Keys.F5

                Case Keys.F6

                Case Keys.F7

                Case Keys.F8

                Case Keys.F10

                Case Keys.F11
                Case Else

            End Select

        Catch myerror As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Column set-up must run before any rows are loaded, because the load paths fill DG and DG2 by
    ''' column index.
    ''' </summary>
    Private Sub MatEX_Prodazba_Raboten_Nalog_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        DG2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DG2.Columns(0).Width = 90
        DG2.Columns(1).Width = 50
        DG2.Columns(2).Width = 90
        DG2.Columns(3).Width = 50
        DG2.Columns(4).Width = 150
        DG2.Columns(5).Width = 150

        DG.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DG.Columns(0).Width = 40  'Reden
        DG.Columns(1).Width = 80
        DG.Columns(2).Width = 300
        DG.Rows.Clear()

        txt_Opis.Text = Par_Opis

        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            ' Columns 22 and 23 can both be moved to display position 3. When both settings enable
            ' them, column 23 is placed last, takes position 3, and shifts column 22 to position
            ' 4.
            DG.Columns(22).Visible = True
            DG.Columns(22).DisplayIndex = 3
        Else
            DG.Columns(22).Visible = False
        End If

        If My.Settings.Prg_Opt_Art_Paket = 0 Then
            DG.Columns(23).Visible = False
        Else
            DG.Columns(23).Visible = True
            DG.Columns(23).DisplayIndex = 3
        End If
        ' These moves come after the optional columns are placed, so positions 8 and 15 hold in
        ' the final layout.
        DG.Columns(25).DisplayIndex = 8   'Mat_Isprat_Serijadatum=25
        DG.Columns(26).DisplayIndex = 15 'Mat_Isprat_Serija=26

        MeriteDhenat_Kupuvac(Par_Kupuvac)
        ' insert and resproiz run only Lexo_Fillim_Insert. update also reloads DG, then DG2, then
        ' calls mat_Shumat_Gjithsej, so the totals are computed from the reloaded items. Any other
        ' value does nothing after the buyer data is set.
        Select Case Par_llojforme
            Case "insert"
                Lexo_Fillim_Insert()
            Case "update"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID)
                Update_Mbushe_DG2(Par_OldFID)
                mat_Shumat_Gjithsej()
            Case "resproiz"
                Lexo_Fillim_Insert()
        End Select

    End Sub

    ''' <summary>
    ''' Deleting a DG2 row does not recompute totals, unlike Delete in DG.
    ''' </summary>
    Private Sub DG2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DG2.KeyDown
        If DG2.Rows.Count > 0 Then

            Try
                Select Case e.KeyCode
                    Case Keys.Delete

                        DG2.Rows.Remove(DG2.CurrentRow)

                End Select

            Catch myerror As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Validates and saves before printing, so the report reads the stored rows rather than the
    ''' grids. After the print dialog closes, this form closes as well.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Print.Click
        Dim Row1 As Integer
        Dim Row2, Row3 As Integer
        Dim row_tmp As Integer
        Dim forma As MatEX_Prodazba_Print

        Row1 = 0
        Row2 = 0
        Row3 = 0
        If Kontrollo() = False Then
            Row1 = 0
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        Else
            Row1 = 1
        End If
        Incizo_BTN_F9()

        ' Row2 becomes 1 when any DG row has a numeric column 4. This enables the item section of
        ' the report.
        For row_tmp = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(4, row_tmp).Value) = True Then
                Row2 = 1
            End If
        Next
        ' Row3 needs more than one DG2 row. With exactly one row, the work-entry section query is
        ' left empty.
        If DG2.Rows.Count > 1 Then
            Row3 = 1
        End If

        forma = New MatEX_Prodazba_Print
        ' The header query groups by FID, so it yields one row per document. The subquery adds the
        ' name of the sales point's work unit.
        forma.Par_RPT_SQL = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_Opis, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac_Ime, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac_Adresa, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac_Mesto, mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Faktura, mat_stavki_isprat_out.Mat_Isprat_Out_GUI, Mat_Isprat_Out_ProdMesto, (" & vbTab & "SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = Mat_Isprat_Out_ProdMesto) AS OE_Emri  FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = '" & MySqlHelper.EscapeString(If(PrintFID, "")) & "'   AND Mat_Isprat_Out_TipDok = '000212'  GROUP BY mat_stavki_isprat_out.Mat_Isprat_Out_FID"
        If Row2 = 1 Then
            ' Item lines are the Rabnal = 0 rows, ordered by Rbr.
            forma.Par_RPT_SQL2 = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, mat_stavki_isprat_out.Mat_Isprat_Out_Naziv, mat_stavki_isprat_out.Mat_Isprat_Out_EdMera, mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina, mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Art_Opis , Mat_Isprat_Out_ProdMesto, (" & vbTab & "SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = Mat_Isprat_Out_ProdMesto) AS OE_Emri FROM mat_stavki_isprat_out  WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = '" & MySqlHelper.EscapeString(If(PrintFID, "")) & "' AND mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal = 0   AND Mat_Isprat_Out_TipDok = '000212'  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC "
        Else
            ' An empty query string is what the print form receives when a section has nothing to
            ' show.
            forma.Par_RPT_SQL2 = ""
        End If
        If Row3 = 1 Then
            ' Work entries are the Rabnal = 1 rows, the same set that Update_Mbushe_DG2 loads,
            ' ordered by Rbr.
            forma.Par_RPT_SQL3 = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_DataOD, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_CasOD, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_DataDO, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_CasDO, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Lokacija, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Rabotnici, mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal_Rabota, mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, Mat_Isprat_Out_ProdMesto, (" & vbTab & "SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = Mat_Isprat_Out_ProdMesto) AS OE_Emri FROM " & vbTab & "mat_stavki_isprat_out  WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = '" & MySqlHelper.EscapeString(If(PrintFID, "")) & "' AND mat_stavki_isprat_out.Mat_Isprat_Out_Rabnal = 1  AND Mat_Isprat_Out_TipDok = '000212'  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC "

        Else
            forma.Par_RPT_SQL3 = ""
        End If
        ' The print form is told to use the RabotenNalog layout.
        forma.Par_llojPrint = "RabotenNalog"
        forma.ShowDialog()

        Me.Close()
    End Sub


End Class
