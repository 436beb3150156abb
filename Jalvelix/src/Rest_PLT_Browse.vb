' Lists incoming documents whose lines go to an internal store, one grid row per document FID,
' filtered by a date range and a store from kat_intermag. Load fills the store list, selects 99
' and then calls refreshGrid, which the Show button repeats. New opens MatEX_PLT_Par empty, and
' Open passes it the current row's FID, number and type. Both reload the list once the dialog
' closes.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' The restaurant's incoming goods: the incoming documents (mat_stavki_in, one row per FID) whose
''' lines go to an internal store, for a period and a store (99 all stores). New and Open hand the
''' document to MatEX_PLT_Par as MatEX_PLT_Browse does.
''' </summary>
Public Class Rest_PLT_Browse

    Private Sub Rest_PLT_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range starts as the first day of the current year and runs through today.
        cmb_dataOD.Value = New Date(Now.Year, 1, 1)
        cmb_DataDo.Value = Today
        Dim dtMag As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT IntMag_ID, CONCAT(IntMag_ID,'  -  ',IntMag_Emri) AS EMRI FROM kat_intermag ORDER BY IntMag_ID ;", conn)
            da.Fill(dtMag)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_Magacin.DataSource = dtMag
        cmb_Magacin.ValueMember = "IntMag_ID"
        cmb_Magacin.DisplayMember = "EMRI"
        cmb_Magacin.DisplayLayout.Bands(0).Columns("IntMag_ID").Hidden = True
        ' Selecting 99 before the first refreshGrid makes the first list cover every store.
        cmb_Magacin.Value = 99
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Sums each document's lines. Purchase value adds Mat_ST_IN_KIznosSoDDV and sale value adds
    ''' price times quantity, so lines of 2 at 10.00 and 3 at 5.00 give 35.00. The date shown is the
    ''' earliest line date, and the store column lists the distinct store names, or the raw number
    ''' where kat_intermag has no such store. Lines with store 0 never show.
    ''' </summary>
    Public Sub refreshGrid()
        ' Column order: 0 org unit, 1 date, 2 type, 3 number, 4 supplier, 5 supplier name,
        ' 6 store, 7 purchase value, 8 sale value, 9 FID.
        Dim sql As String = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, MIN(mat_stavki_in.Mat_ST_IN_Datum) AS Datum, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, " & _
            " mat_stavki_in.Mat_ST_IN_Dobavuvac, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac LIMIT 1) AS Dobavuvac, " & _
            " GROUP_CONCAT(DISTINCT IFNULL(kat_intermag.IntMag_Emri, mat_stavki_in.Mat_ST_IN_IntMagacin)) AS Magacin, " & _
            " SUM(mat_stavki_in.Mat_ST_IN_KIznosSoDDV) AS Nabavna, SUM(mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol) AS Prodazna, mat_stavki_in.Mat_ST_IN_FID " & _
            " FROM mat_stavki_in LEFT JOIN kat_intermag ON kat_intermag.IntMag_ID = mat_stavki_in.Mat_ST_IN_IntMagacin " & _
            " WHERE mat_stavki_in.Mat_ST_IN_IntMagacin <> 0 AND ( mat_stavki_in.Mat_ST_IN_IntMagacin = @mag OR @mag = 99 ) " & _
            " AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @od AND @do " & _
            " GROUP BY mat_stavki_in.Mat_ST_IN_FID ORDER BY Datum, mat_stavki_in.Mat_ST_IN_BrDok ;"
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            ' An empty store choice becomes 99, and @mag = 99 in the WHERE turns the store filter
            ' off.
            da.SelectCommand.Parameters.AddWithValue("@mag", CInt(Val(NotNull(cmb_Magacin.Value, 99))))
            ' DATE() drops the time from each line and BETWEEN includes both ends, so lines from
            ' any hour of the last day are listed.
            da.SelectCommand.Parameters.AddWithValue("@od", CDate(cmb_dataOD.Value).Date)
            da.SelectCommand.Parameters.AddWithValue("@do", CDate(cmb_DataDo.Value).Date)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            Dim h() As String = {"Njësia", "Data", "Lloji", "Nr.", "Furnitori", "Emri", "Magazina", "Vlera Blerëse", "Vlera Shitëse", "FID"}
            For c As Integer = 0 To 9 : DG.Columns(c).HeaderText = h(c) : Next
        Else
            Dim h() As String = {"Орг. Ед.", "Датум", "Тип", "Бр.", "Добавувач", "Име", "Магацин", "Набавна Вред.", "Продажна Вред.", "FID"}
            For c As Integer = 0 To 9 : DG.Columns(c).HeaderText = h(c) : Next
        End If
        ' The FID column is hidden but stays in the grid because Otvori reads it at index 9. The
        ' headers, this hiding and Otvori all depend on the SELECT's column order.
        DG.Columns(9).Visible = False
        For c As Integer = 7 To 8
            DG.Columns(c).DefaultCellStyle.Format = "N2"
            DG.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    Private Sub btn_Prikazi_Click(sender As Object, e As EventArgs) Handles btn_Prikazi.Click
        refreshGrid()
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Dim f_Viri As New MatEX_PLT_Par
        f_Viri.Par_llojforme = "Insert"
        f_Viri.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim MatEx_PLTForm As New MatEX_PLT_Par
        MatEx_PLTForm.Par_llojforme = "Update"
        ' The FID, number and type come from columns 9, 3 and 2 and tell MatEX_PLT_Par in Update
        ' mode which document to load.
        MatEx_PLTForm.Par_OldFID = DG.Item(9, DG.CurrentRow.Index).Value
        MatEx_PLTForm.Par_BrDOk = DG.Item(3, DG.CurrentRow.Index).Value
        MatEx_PLTForm.Par_TipDok = DG.Item(2, DG.CurrentRow.Index).Value
        MatEx_PLTForm.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' A negative row index is the header row, which opens nothing.
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
