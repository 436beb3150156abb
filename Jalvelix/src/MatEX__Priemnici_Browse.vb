' The load handler sets the range from 1 January of the current year to today and lists the
' documents, and btn_Osvezi reruns the same query. New and open both hand over to the same detail
' form modally, in Insert or Update mode, and refill the grid after it closes, so the list shows
' what was saved there. Key_Update reads the document's FID and number back from grid columns 0
' and 2, an order fixed by the SELECT list.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Goods receipts: the documents of mat_stavki_in that MatEX__Vlezni_Priemnici_Par and its items form
''' (MatEX__Vlezni_Priemnici_Stavki) save, types 000005 and the 500000 accounts, one row per document.
''' New and a chosen document open MatEX__Vlezni_Priemnici_Par.
''' </summary>
Partial Public Class MatEX__Priemnici_Browse
    Inherits System.Windows.Forms.Form

    Private Sub MatEX__Priemnici_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = New Date(Now.Year, 1, 1)
        cmb_Do.Value = Now.Date
        refreshGrid()
    End Sub

    Public Sub refreshGrid()
        ' Clearing first means an error leaves an empty grid instead of stale rows.
        DG.Rows.Clear()
        ' Grouping by FID, kind and number folds a document's lines into one row, and its amount
        ' is the sum of the line amounts with VAT; for example, lines of 118 and 59 show 177. The
        ' supplier name is taken from the account plan, then from clients, and is empty if neither
        ' has it.
        Dim SqlStr As String = " SELECT mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
            " COALESCE((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Dobavuvac LIMIT 1), (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac LIMIT 1), ''), mat_stavki_in.Mat_ST_IN_BrFaktura, SUM(mat_stavki_in.Mat_ST_IN_KIznosSoDDV) " &
            " FROM mat_stavki_in WHERE (mat_stavki_in.Mat_ST_IN_TipDok = '000005' OR mat_stavki_in.Mat_ST_IN_TipDok LIKE '500000%') AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @od AND @do " &
            " GROUP BY mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok ORDER BY mat_stavki_in.Mat_ST_IN_Datum DESC, mat_stavki_in.Mat_ST_IN_BrDok DESC"
        Try
            Dim Cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand(SqlStr, Cn)
            ' Both bounds lose their time part, and DATE() does the same to the stored value, so a
            ' line on the end date at any hour is included.
            CMD.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
            CMD.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(CMD)
            Cn.Open()
            da.Fill(ds, "TABELA")
            Cn.Close()
            For Each red As DataRow In ds.Tables(0).Rows
                ' ItemArray fills the grid by position, so the grid's columns must follow the
                ' order of the nine selected values.
                DG.Rows.Add(red.ItemArray)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub Key_Insert_New()
        Dim FormaDetali As New MatEX__Vlezni_Priemnici_Par
        FormaDetali.Par_llojforme = "Insert"
        ' The grid is refilled after the modal form closes, whether or not anything was saved.
        FormaDetali.ShowDialog()
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Opens the document of the chosen row: column 0 is its FID, 2 its number.
    ''' </summary>
    Sub Key_Update()
        ' An empty grid has no current row, so nothing opens.
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim Red As Integer = DG.CurrentRow.Index
        Dim FormaDetali As New MatEX__Vlezni_Priemnici_Par
        FormaDetali.Par_llojforme = "Update"
        ' The FID identifies the document to load, and the number is passed as the raw cell value.
        FormaDetali.Par_OldFID = DG.Item(0, Red).Value.ToString
        FormaDetali.Par_BrDok = DG.Item(2, Red).Value
        FormaDetali.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_new_Click(sender As Object, e As EventArgs) Handles btn_new.Click
        Key_Insert_New()
    End Sub

    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        Key_Update()
    End Sub

    Private Sub DG_DoubleClick(sender As Object, e As EventArgs) Handles DG.DoubleClick
        Key_Update()
    End Sub

    Private Sub btn_Osvezi_Click(sender As Object, e As EventArgs) Handles btn_Osvezi.Click
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
