Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Calculations of incoming goods in the KNIG edition: the mat_findok documents that Mat_VlezniFakt_Par
''' saves. New and a chosen document open that form, which goes on to the items (Mat_VlezniFakt_Stavki_663660).
''' </summary>
Partial Public Class Mat_Kalkulacija
    Inherits System.Windows.Forms.Form

    Private Sub Mat_Kalkulacija_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = New Date(Now.Year, 1, 1)
        cmb_Do.Value = Now.Date
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Lists the documents of mat_findok of this form's types (000001, 002001) dated in the range,
    ''' newest first. The supplier name comes from the chart (konplan_anal) or, with sub-analytics,
    ''' from klient.
    ''' </summary>
    Public Sub refreshGrid()
        DG.Rows.Clear()
        Dim SqlStr As String = " SELECT mat_findok.Mat_FinDok_ID, mat_findok.Mat_FinDok_TipDok, mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_DataDok, mat_findok.Mat_FinDok_Dobavuvac, " &
            " COALESCE((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_findok.Mat_FinDok_Dobavuvac LIMIT 1), (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_findok.Mat_FinDok_Dobavuvac LIMIT 1), ''), " &
            " mat_findok.Mat_FinDok_BrFakturaVlez, mat_findok.Mat_FinDok_IznosSoDDV, mat_findok.Mat_FinDok_FID, mat_findok.Mat_FinDok_Stavki " &
            " FROM mat_findok WHERE mat_findok.Mat_FinDok_TipDok IN ('000001', '002001') AND DATE(mat_findok.Mat_FinDok_DataDok) BETWEEN @od AND @do " &
            " ORDER BY mat_findok.Mat_FinDok_DataDok DESC, mat_findok.Mat_FinDok_BrDok DESC"
        Try
            Dim Cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand(SqlStr, Cn)
            CMD.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
            CMD.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(CMD)
            Cn.Open()
            da.Fill(ds, "TABELA")
            Cn.Close()
            For Each red As DataRow In ds.Tables(0).Rows
                DG.Rows.Add(red.ItemArray)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub Key_Insert_New()
        Dim FormaDetali As New Mat_VlezniFakt_Par
        FormaDetali.llojforme = "insert"
        FormaDetali.ShowDialog()
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Opens the chosen document: column 0 is its ID, 2 the number, 8 the FID, 9 whether it has
    ''' items.
    ''' </summary>
    Sub Key_Update()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim Red As Integer = DG.CurrentRow.Index
        Dim FormaDetali As New Mat_VlezniFakt_Par
        FormaDetali.llojforme = "update"
        FormaDetali.Dok_ID = DG.Item(0, Red).Value
        FormaDetali.BrDok = DG.Item(2, Red).Value
        FormaDetali.Par_OldFID = DG.Item(8, Red).Value.ToString
        FormaDetali.stavki = CByte(Val(DG.Item(9, Red).Value.ToString))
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
