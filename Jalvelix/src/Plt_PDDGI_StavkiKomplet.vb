' Shows the amount rows stored in the MySQL tables plt_pddgi and plt_pddgisifri for one firm, and
' lets the user work on a second set of those rows. On load, the Par_ month and year values become
' first-of-month dates. mbush_DG then fills DG with one summed line per person and code over that
' period, and fills the header text boxes with firm data, before the five total editors are set.
' btn_Drugi switches the form to DG2, which lists the separate rows for the same firm, taken from
' t_EDB.Text, with any code other than 01. Edits in DG2 look up code names and persons and
' recompute column 9 in DG2_CellEndEdit. Incizo_Stavki_Drugi writes one row back into plt_pddgi,
' and Option Compare Text makes every = string test in the file ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient

Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Plt_PDDGI_StavkiKomplet
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_EDB As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_Subjekt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_God As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Summary grid filled only by mbush_DG. Column 0 holds the code, 1 the code name, 2 the person
    ''' number, 3 the full name, and 4 to 8 hold the five sums.
    ''' </summary>
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents t_Mesto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_ulica As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_ulicabr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_Nasmesto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_tel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_fax As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_email As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_Drugi As System.Windows.Forms.Button
    ''' <summary>
    ''' Detail grid filled by mbushDG2_DrugiPrimanja with eleven columns, 0 to 10, in the order of
    ''' that method's SELECT list. It stays hidden until btn_Drugi is clicked.
    ''' </summary>
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_SnimiDrugi As System.Windows.Forms.Button
    ''' <summary>
    ''' Together with t_odbitoci, t_danOsl, t_persDan and t_neto, these editors receive
    ''' mbush_Gjithsejt results for DG columns 4 to 8, in that order.
    ''' </summary>
    Friend WithEvents t_bturo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_odbitoci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_danOsl As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_persDan As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_neto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Btn_SnimiDisk As System.Windows.Forms.Button
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Every query in the form opens its own MySqlConnection with this string, so no connection
    ''' stays open between calls.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ' The firm and the months the return covers, set by Plt_PDDGI_Par before the form opens.
    Public Property Par_FirmaID As Integer
    Public Property Par_EDB As String
    Public Property Par_M_Start As Integer
    Public Property Par_G_Start As Integer
    Public Property Par_M_Stop As Integer
    Public Property Par_G_Stop As Integer
    ''' <summary>
    ''' Set only in the Load handler. Both dates are the first day of a month and bound the DatumMes
    ''' range that mbush_DG reads.
    ''' </summary>
    Dim datastart As Date
    Dim datastop As Date



    ''' <summary>
    ''' Rebuilds DG from scratch on each call, because it clears the rows first. The header text
    ''' boxes are only written when at least one row comes back, so with no rows they keep whatever
    ''' they held before.
    ''' </summary>
    Sub mbush_DG(ByVal ngadata As Date, ByVal deridata As Date)
        DG.Rows.Clear()

        Dim query As String
        ' Joins each amount row to its code name and keeps only rows of the firm whose DatumMes
        ' lies between the two dates, both ends included. Rows are summed per firm, year, code and
        ' person. Example: 1.1.2020 to 1.3.2020 becomes BETWEEN '2020-01-01' AND '2020-03-01', so
        ' a row dated 2020-03-01 counts but one dated 2020-03-15 does not. The address and contact
        ' columns are not in the GROUP BY, so each group returns one value for them.
        query = " SELECT plt_pddgi.pddgi_FirmaEDB, " &
                " plt_pddgi.pddgi_FirmaNaziv, " &
                " plt_pddgi.pddgi_Godina, " &
                " plt_pddgi.pddgi_punSifra, " &
                " plt_pddgisifri.pddgi_sifra_Emri, " &
                " plt_pddgi.pddgi_punEMBG, " &
                " plt_pddgi.pddgi_PunIme," &
                "plt_pddgi.pddgi_PunPrezime, " &
                "Sum(plt_pddgi.pddgi_PunBruto), " &
                "Sum(plt_pddgi.pddgi_PunOdbitoci), " &
                "Sum(plt_pddgi.pddgi_PunDanOsl), " &
                "Sum(plt_pddgi.pddgi_PunPersDan), " &
                "Sum(plt_pddgi.pddgi_PunNetoIsp), " &
                "plt_pddgi.pddgi_Ulica, " &
                "plt_pddgi.pddgi_Ulicabr, " &
                "plt_pddgi.pddgi_NaselenoMes, " &
                "plt_pddgi.pddgi_opstina, " &
                "plt_pddgi.pddgi_tel, " &
                "plt_pddgi.pddgi_Fax, " &
                "plt_pddgi.pddgi_email   " &
                "FROM plt_pddgi , plt_pddgisifri  WHERE  plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id AND  plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(ngadata, "yyyy-MM-dd") & "' AND '" & Format(deridata, "yyyy-MM-dd") & "'  " &
                " GROUP BY " &
                " plt_pddgi.pddgi_FirmaEDB, " &
                " plt_pddgi.pddgi_FirmaNaziv, " &
                " plt_pddgi.pddgi_Godina, " &
                " plt_pddgi.pddgi_punSifra, " &
                " plt_pddgi.pddgi_punEMBG, " &
                " plt_pddgi.pddgi_PunIme, " &
                " plt_pddgi.pddgi_PunPrezime "


        Try
            Using conn As New MySqlConnection(sqlserver)
            Dim dt As New DataTable
            Dim sqlComm As MySqlCommand
            Dim da As MySqlDataAdapter
            conn.Open()
            dt.Clear()
            sqlComm = New MySql.Data.MySqlClient.MySqlCommand()
            da = New MySqlDataAdapter(query, conn)
            ' A Par_EDB never set binds as an empty string rather than as a null parameter.
            da.SelectCommand.Parameters.AddWithValue("@edb", If(Par_EDB, ""))
            da.Fill(dt)
            conn.Close()
            If dt.Rows.Count > 0 Then

                ' Result column positions follow the SELECT list. Items 3 to 7 are code, code
                ' name, person number, first name and last name, and items 8 to 12 are the five
                ' sums.
                For i As Integer = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(i, New Object() {})
                    DG.Item(0, i).Value = dt.Rows(i).Item(3)
                    DG.Item(1, i).Value = dt.Rows(i).Item(4)
                    DG.Item(2, i).Value = dt.Rows(i).Item(5)
                    ' First and last name are joined with two spaces into one display cell.
                    DG.Item(3, i).Value = dt.Rows(i).Item(6) & "  " & dt.Rows(i).Item(7)
                    DG.Item(4, i).Value = dt.Rows(i).Item(8)
                    DG.Item(5, i).Value = dt.Rows(i).Item(9)
                    DG.Item(6, i).Value = dt.Rows(i).Item(10)
                    DG.Item(7, i).Value = dt.Rows(i).Item(11)
                    DG.Item(8, i).Value = dt.Rows(i).Item(12)

                    ' These boxes are overwritten on every row, so they end up holding the values
                    ' of the last row. t_EDB.Text is read again later by btn_Drugi_Click to choose
                    ' the firm for DG2.
                    t_EDB.Text = dt.Rows(i).Item(0)
                    t_Subjekt.Text = dt.Rows(i).Item(1)
                    t_God.Text = dt.Rows(i).Item(2)
                    ' Indexes do not follow the order of the boxes. t_Mesto gets pddgi_opstina
                    ' (16), t_ulica and t_ulicabr get 13 and 14, and t_Nasmesto gets
                    ' pddgi_NaselenoMes (15).
                    t_Mesto.Text = dt.Rows(i).Item(16)
                    t_ulica.Text = dt.Rows(i).Item(13)
                    t_ulicabr.Text = dt.Rows(i).Item(14)
                    t_Nasmesto.Text = dt.Rows(i).Item(15)
                    t_tel.Text = dt.Rows(i).Item(17)
                    t_fax.Text = dt.Rows(i).Item(18)
                    t_email.Text = dt.Rows(i).Item(19)
                Next
            End If
            DG.Focus()
            End Using

        Catch ex As Exception
            ' Any failure shows the full exception text. DG keeps whatever rows were added before
            ' the failure, since it was cleared at the start.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub Plt_PDDGI_StavkiKomplet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The string is built as day.month.year and turned into a Date by implicit conversion,
        ' which reads it with the current culture. Example: month 3 and year 2020 give "1.3.2020",
        ' which is read as 1 March 2020 where the culture orders dates day first.
        datastart = "1." & Par_M_Start & "." & Par_G_Start
        datastop = "1." & Par_M_Stop & "." & Par_G_Stop
        ' DG must be filled before the totals below are taken.
        mbush_DG(datastart, datastop)

        ' Indexes 4 to 8 are the DG columns holding the summed bruto, deductions, tax-free amount,
        ' personal tax and net. The editors are assigned in that same order.
        t_bturo.Value = mbush_Gjithsejt(4)
        t_odbitoci.Value = mbush_Gjithsejt(5)
        t_danOsl.Value = mbush_Gjithsejt(6)
        t_persDan.Value = mbush_Gjithsejt(7)
        t_neto.Value = mbush_Gjithsejt(8)

    End Sub

    ''' <summary>
    ''' Switches the form from the summary view to the detail view. It hides the totals, DG, print
    ''' and save-to-disk controls and shows DG2 with its own save button.
    ''' </summary>
    Private Sub btn_Drugi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Drugi.Click
        UltraLabel11.Visible = False
        t_bturo.Visible = False
        t_odbitoci.Visible = False
        t_danOsl.Visible = False
        t_persDan.Visible = False
        t_neto.Visible = False
        btn_Print.Visible = False
        Btn_SnimiDisk.Visible = False
        DG.Visible = False
        DG2.Visible = True
        btn_SnimiDrugi.Visible = True
        ' The button hides itself, so DG2 is filled only once. mbushDG2_DrugiPrimanja appends rows
        ' without clearing the grid, so a second fill would duplicate them.
        btn_Drugi.Visible = False


        ' The firm is taken from the text box that mbush_DG filled, not from Par_EDB. If the
        ' summary returned no rows, this is whatever the box already held.
        mbushDG2_DrugiPrimanja(t_EDB.Text)

    End Sub

    ''' <summary>
    ''' Loads the separate plt_pddgi rows of one firm into DG2, one grid row per table row, with no
    ''' summing.
    ''' </summary>
    Sub mbushDG2_DrugiPrimanja(ByVal edbja As String)
        Dim conn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        Dim query As String

        conn.ConnectionString = sqlserver
        conn.Open()
        ' Unlike mbush_DG, this query has no date filter, so rows from every month of the firm
        ' appear. Rows with code '01' are left out.
        query = " SELECT plt_pddgi.pddgi_punSifra, plt_pddgisifri.pddgi_sifra_Emri, plt_pddgi.pddgi_punEMBG, " &
                " plt_pddgi.pddgi_PunIme, " &
                " plt_pddgi.pddgi_PunPrezime, " &
                " plt_pddgi.pddgi_PunNetoIsp, " &
                " plt_pddgi.pddgi_PunDanOsl, " &
                " plt_pddgi.pddgi_PunOdbitoci,  " &
                " plt_pddgi.pddgi_PunPersDan,  " &
                " plt_pddgi.pddgi_PunBruto, plt_pddgi.pddgi_ID  " &
                " FROM plt_pddgi , plt_pddgisifri  WHERE  " &
                " plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id AND plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punSifra <> '01'  "
        ' The connection was opened before this point. The Finally below closes it even when Fill
        ' throws, and the exception still reaches the caller.
        da = New MySqlDataAdapter(query, conn)
        da.SelectCommand.Parameters.AddWithValue("@edb", If(edbja, ""))
        dt.Clear()
        Try
        da.Fill(dt)
        Finally
        conn.Close()
        End Try
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Rows are inserted at index i in an uncleared grid, so anything already in DG2
                ' ends up below the new rows.
                DG2.Rows.Insert(i, New Object() {})
                DG2.Item(0, i).Value = dt.Rows(i).Item(0)
                DG2.Item(1, i).Value = dt.Rows(i).Item(1)
                DG2.Item(2, i).Value = dt.Rows(i).Item(2)
                DG2.Item(3, i).Value = dt.Rows(i).Item(3)
                DG2.Item(4, i).Value = dt.Rows(i).Item(4)
                ' Values are copied by position. Column 5 receives pddgi_PunNetoIsp and column 9
                ' receives pddgi_PunBruto, and DG2_CellEndEdit's sums work on these column
                ' numbers.
                DG2.Item(5, i).Value = dt.Rows(i).Item(5)
                DG2.Item(6, i).Value = dt.Rows(i).Item(6)
                DG2.Item(7, i).Value = dt.Rows(i).Item(7)
                DG2.Item(8, i).Value = dt.Rows(i).Item(8)
                DG2.Item(9, i).Value = dt.Rows(i).Item(9)
                ' Column 10 carries pddgi_ID, the stored key of the row.
                DG2.Item(10, i).Value = dt.Rows(i).Item(10)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Validates a code typed into column 0 of the current DG2 row. It is called from
    ''' DG2_CellEndEdit with the code already padded.
    ''' </summary>
    Sub Kerko_Vid(vidi As String)
        Dim conn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        Dim query As String

        conn.ConnectionString = sqlserver
        conn.Open()
        query = " SELECT plt_pddgisifri.pddgi_sifra_Id, " &
                " plt_pddgisifri.pddgi_sifra_Emri " &
                " FROM plt_pddgisifri  WHERE plt_pddgisifri.pddgi_sifra_Id = @vid "
        da = New MySqlDataAdapter(query, conn)
        ' Codes are matched as two-character text, so "9" is looked up as "09". A value already
        ' two characters long passes through unchanged.
        da.SelectCommand.Parameters.AddWithValue("@vid", vidi.PadLeft(2, "0"))
        dt.Clear()
        Try
        da.Fill(dt)
        Finally
        conn.Close()
        End Try
        If dt.Rows.Count = 0 Then
            ' An unknown code shows a critical message only when _gjuha() returns "mk". For "sq"
            ' or any other value nothing is shown, and in every case the row is left as typed.
            Select Case Funkcionet_Perbashketa._gjuha()
                Case "mk"
                    MsgBox("Непостои  Шифра  : " & vidi & ". " & vbCrLf & " Ве молиме внесете Validna Шифра.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                Case "sq"
            End Select
        Else
            ' A known code replaces the typed one with the stored id and fills in its name.
            DG2.Item(0, DG2.CurrentRow.Index).Value = dt.Rows(0).Item(0)
            DG2.Item(1, DG2.CurrentRow.Index).Value = dt.Rows(0).Item(1)
            ' Columns 5 to 9 are reset to 0, so the row's amounts and its column 9 result start
            ' again from zero for the new code.
            DG2.Item(5, DG2.CurrentRow.Index).Value = 0
            DG2.Item(6, DG2.CurrentRow.Index).Value = 0
            DG2.Item(7, DG2.CurrentRow.Index).Value = 0
            DG2.Item(8, DG2.CurrentRow.Index).Value = 0
            DG2.Item(9, DG2.CurrentRow.Index).Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills a person's names into the current DG2 row from the person number typed in column 2.
    ''' </summary>
    Public Sub Kerko_EDB(EDBJA As String)

        Dim conn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        Dim query As String

        conn.ConnectionString = sqlserver
        conn.Open()
        ' The search covers all of plt_pddgi, not just the firm on screen, and GROUP BY returns
        ' one row per number. The first matching row supplies the names.
        query = " SELECT plt_pddgi.pddgi_punEMBG, " &
                "plt_pddgi.pddgi_PunIme, " &
                "plt_pddgi.pddgi_PunPrezime " &
                " FROM plt_pddgi WHERE plt_pddgi.pddgi_punEMBG = @embg GROUP BY  plt_pddgi.pddgi_punEMBG "
        da = New MySqlDataAdapter(query, conn)
        da.SelectCommand.Parameters.AddWithValue("@embg", If(EDBJA, ""))
        dt.Clear()
        Try
        da.Fill(dt)
        Finally
        conn.Close()
        End Try
        ' When no row matches, the typed number stays and the name and amount cells keep their old
        ' values.
        If Not dt.Rows.Count = 0 Then
            DG2.Item(2, DG2.CurrentRow.Index).Value = dt.Rows(0).Item(0)
            DG2.Item(3, DG2.CurrentRow.Index).Value = dt.Rows(0).Item(1)
            DG2.Item(4, DG2.CurrentRow.Index).Value = dt.Rows(0).Item(2)
            DG2.Item(5, DG2.CurrentRow.Index).Value = 0
            DG2.Item(6, DG2.CurrentRow.Index).Value = 0
            DG2.Item(7, DG2.CurrentRow.Index).Value = 0
            DG2.Item(8, DG2.CurrentRow.Index).Value = 0
            DG2.Item(9, DG2.CurrentRow.Index).Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs after each cell edit in DG2. It tidies the amount cells, runs lookups for the code and
    ''' person columns, and recomputes column 9 from the amounts.
    ''' </summary>
    Private Sub DG2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG2.CellEndEdit

        Dim indexaerror As Integer

        ' The row index is taken once, before any lookup runs. The amount reads and writes below
        ' all use this index.
        indexaerror = DG2.CurrentRow.Index
        Try
            ' An amount in columns 6 to 8 left empty or not a number counts as 0, so column 9 is
            ' still recomputed below.
            If DG2.CurrentCell.ColumnIndex >= 6 And DG2.CurrentCell.ColumnIndex <= 8 And Not IsNumeric(DG2.CurrentCell.Value) Then DG2.CurrentCell.Value = 0
            ' Columns 1, 3, 4, 9 and 10 have no action, so a direct edit to column 9 is kept until
            ' one of the amount columns is edited again.
            Select Case DG2.CurrentCell.ColumnIndex
                Case 0
                    ' A blank code cell reads as "" and is looked up as "00", so the unknown-code
                    ' message shows as for any other code not in the list.
                    Kerko_Vid(NotNull(DG2.Item(0, DG2.CurrentRow.Index).Value, "").ToString.PadLeft(2, "0"))
                Case 1
                Case 2
                    ' The cell value goes in as is. An empty cell reaches Kerko_EDB as Nothing and
                    ' is searched as an empty string.
                    Kerko_EDB(DG2.Item(2, DG2.CurrentRow.Index).Value)
                Case 3

                Case 4

                Case 5
                    ' Editing column 5 recomputes only for code 09. For any other code, column 9
                    ' keeps its previous value until column 6, 7 or 8 is edited.
                    If Not IsNumeric(DG2.Item(0, DG2.CurrentRow.Index).Value) Then Exit Sub
                    If DG2.Item(0, DG2.CurrentRow.Index).Value = "09" = True Then
                        If IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                            Dim nunBruto As Double
                            Dim nunOdbitoci As Double
                            Dim nunDanOsl As Double
                            Dim nunPersDan As Double
                            Dim nunNeto As Double
                            ' Only column 5 is checked with IsNumeric here. Columns 6 to 8 hold
                            ' numbers, as an edit there that leaves no number sets the cell to 0.
                            nunBruto = DG2.Item(5, indexaerror).Value
                            nunOdbitoci = DG2.Item(7, indexaerror).Value
                            nunDanOsl = DG2.Item(6, indexaerror).Value
                            nunPersDan = DG2.Item(8, indexaerror).Value
                            ' For code 09, column 9 is column 5 plus column 8, and column 7 is not
                            ' counted. Example: 1000 in column 5 and 200 in column 8 give 1200
                            ' even if column 7 holds 50. Writing the Doubles back also turns typed
                            ' text such as "1000" into a number in the cell.
                            nunNeto = nunBruto + nunPersDan
                            DG2.Item(5, indexaerror).Value = nunBruto
                            DG2.Item(7, indexaerror).Value = nunOdbitoci
                            DG2.Item(6, indexaerror).Value = nunDanOsl
                            DG2.Item(8, indexaerror).Value = nunPersDan
                            DG2.Item(9, indexaerror).Value = nunNeto
                        End If
                    End If
                ' Editing column 6 branches like column 7. A non-numeric code exits with no
                ' change, and any numeric code other than 09 reaches the three-term sum.
                Case 6
                    If Not IsNumeric(DG2.Item(0, DG2.CurrentRow.Index).Value) Then Exit Sub
                        If DG2.Item(0, DG2.CurrentRow.Index).Value = "09" = True Then
                            If IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                                Dim nunBruto As Double
                                Dim nunOdbitoci As Double
                                Dim nunDanOsl As Double
                                Dim nunPersDan As Double
                                Dim nunNeto As Double
                                nunBruto = DG2.Item(5, indexaerror).Value
                                nunOdbitoci = DG2.Item(7, indexaerror).Value
                                nunDanOsl = DG2.Item(6, indexaerror).Value
                                nunPersDan = DG2.Item(8, indexaerror).Value
                                nunNeto = nunBruto + nunPersDan
                                DG2.Item(5, indexaerror).Value = nunBruto
                                DG2.Item(7, indexaerror).Value = nunOdbitoci
                                DG2.Item(6, indexaerror).Value = nunDanOsl
                                DG2.Item(8, indexaerror).Value = nunPersDan
                                DG2.Item(9, indexaerror).Value = nunNeto
                            End If
                            Exit Sub
                    ElseIf IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                        Dim nunBruto As Double
                        Dim nunOdbitoci As Double
                        Dim nunDanOsl As Double
                        Dim nunPersDan As Double
                        Dim nunNeto As Double
                        nunBruto = DG2.Item(5, indexaerror).Value
                        nunOdbitoci = DG2.Item(7, indexaerror).Value
                        nunDanOsl = DG2.Item(6, indexaerror).Value
                        nunPersDan = DG2.Item(8, indexaerror).Value
                        ' Example: 1000 in column 5, 50 in column 7 and 200 in column 8 give 1250
                        ' in column 9. Column 6 is read and written back but never enters the sum.
                        nunNeto = nunBruto + nunPersDan + nunOdbitoci
                        DG2.Item(5, indexaerror).Value = nunBruto
                        DG2.Item(7, indexaerror).Value = nunOdbitoci
                        DG2.Item(6, indexaerror).Value = nunDanOsl
                        DG2.Item(8, indexaerror).Value = nunPersDan
                        DG2.Item(9, indexaerror).Value = nunNeto
                    End If
                Case 7
                    If Not IsNumeric(DG2.Item(0, DG2.CurrentRow.Index).Value) Then Exit Sub

                    If DG2.Item(0, DG2.CurrentRow.Index).Value = "09" = True Then
                        If IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                            Dim nunBruto As Double
                            Dim nunOdbitoci As Double
                            Dim nunDanOsl As Double
                            Dim nunPersDan As Double
                            Dim nunNeto As Double
                            nunBruto = DG2.Item(5, indexaerror).Value
                            nunOdbitoci = DG2.Item(7, indexaerror).Value
                            nunDanOsl = DG2.Item(6, indexaerror).Value
                            nunPersDan = DG2.Item(8, indexaerror).Value
                            ' Example for code 09: 1000 in column 5 and 200 in column 8 give 1200,
                            ' whatever column 7 holds.
                            nunNeto = nunBruto + nunPersDan
                            DG2.Item(5, indexaerror).Value = nunBruto
                            DG2.Item(7, indexaerror).Value = nunOdbitoci
                            DG2.Item(6, indexaerror).Value = nunDanOsl
                            DG2.Item(8, indexaerror).Value = nunPersDan
                            DG2.Item(9, indexaerror).Value = nunNeto
                        End If
                    ElseIf IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                        Dim nunBruto As Double
                        Dim nunOdbitoci As Double
                        Dim nunDanOsl As Double
                        Dim nunPersDan As Double
                        Dim nunNeto As Double
                        nunBruto = DG2.Item(5, indexaerror).Value
                        nunOdbitoci = DG2.Item(7, indexaerror).Value
                        nunDanOsl = DG2.Item(6, indexaerror).Value
                        nunPersDan = DG2.Item(8, indexaerror).Value
                        nunNeto = nunBruto + nunPersDan + nunOdbitoci
                        DG2.Item(5, indexaerror).Value = nunBruto
                        DG2.Item(7, indexaerror).Value = nunOdbitoci
                        DG2.Item(6, indexaerror).Value = nunDanOsl
                        DG2.Item(8, indexaerror).Value = nunPersDan
                        DG2.Item(9, indexaerror).Value = nunNeto
                    End If
                ' Same branch shape as column 7. Code 09 gives col5 + col8, any other numeric code
                ' gives col5 + col8 + col7, and a non-numeric code exits with no change.
                Case 8
                    If Not IsNumeric(DG2.Item(0, DG2.CurrentRow.Index).Value) Then Exit Sub

                        If DG2.Item(0, DG2.CurrentRow.Index).Value = "09" = True Then
                            If IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                                Dim nunBruto As Double
                                Dim nunOdbitoci As Double
                                Dim nunDanOsl As Double
                                Dim nunPersDan As Double
                                Dim nunNeto As Double
                                nunBruto = DG2.Item(5, indexaerror).Value
                                nunOdbitoci = DG2.Item(7, indexaerror).Value
                                nunDanOsl = DG2.Item(6, indexaerror).Value
                                nunPersDan = DG2.Item(8, indexaerror).Value
                                nunNeto = nunBruto + nunPersDan
                                DG2.Item(5, indexaerror).Value = nunBruto
                                DG2.Item(7, indexaerror).Value = nunOdbitoci
                                DG2.Item(6, indexaerror).Value = nunDanOsl
                                DG2.Item(8, indexaerror).Value = nunPersDan
                                DG2.Item(9, indexaerror).Value = nunNeto
                            End If
                    ElseIf IsNumeric(DG2.Item(5, DG2.CurrentRow.Index).Value) = True Then
                        Dim nunBruto As Double
                        Dim nunOdbitoci As Double
                        Dim nunDanOsl As Double
                        Dim nunPersDan As Double
                        Dim nunNeto As Double
                        nunBruto = DG2.Item(5, indexaerror).Value
                        nunOdbitoci = DG2.Item(7, indexaerror).Value
                        nunDanOsl = DG2.Item(6, indexaerror).Value
                        nunPersDan = DG2.Item(8, indexaerror).Value
                        nunNeto = nunBruto + nunPersDan + nunOdbitoci
                        DG2.Item(5, indexaerror).Value = nunBruto
                        DG2.Item(7, indexaerror).Value = nunOdbitoci
                        DG2.Item(6, indexaerror).Value = nunDanOsl
                        DG2.Item(8, indexaerror).Value = nunPersDan
                        DG2.Item(9, indexaerror).Value = nunNeto
                    End If
            End Select

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Inserts one plt_pddgi row built from the 23 arguments. Any failure is shown in a message box
    ''' and is not passed on to the caller.
    ''' </summary>
    Sub Incizo_Stavki_Drugi(FirmaID As Integer, FirmaEDB As String, FirmaNaziv As String, Godina As String, Ulica As String, Ulicabr As String, NaselenoMes As String, opstina As String, tel As String, Fax As String, email As String, punSifra As String, punEMBG As String, PunIme As String, PunPrezime As String, PunMesec As String, PunGodina As String, PunBruto As Double, PunOdbitoci As Double, PunDanOsl As Double, PunPersDan As Double, PunNetoIsp As Double, datummesec As Date)
        Dim conn As MySqlConnection
        Dim query As String
        Dim sqlComm As MySqlCommand
        Try
            conn = New MySqlConnection(sqlserver)
            sqlComm = New MySqlCommand()
            ' Each @ parameter carries the name of its column, and the VALUES list is in the same
            ' order as the column list, so adding a column means adding it in three places.
            query = "INSERT INTO plt_pddgi ( pddgi_FirmaID, pddgi_FirmaEDB, pddgi_FirmaNaziv, pddgi_Godina, pddgi_Ulica, pddgi_Ulicabr, pddgi_NaselenoMes, pddgi_opstina, pddgi_tel, pddgi_Fax, pddgi_email, pddgi_punSifra, pddgi_punEMBG, pddgi_PunIme, pddgi_PunPrezime, pddgi_PunMesec, pddgi_PunGodina, pddgi_PunBruto, pddgi_PunOdbitoci, pddgi_PunDanOsl, pddgi_PunPersDan, pddgi_PunNetoIsp, pddgi_DatumMes  )  " &
                  " VALUES (   @pddgi_FirmaID, @pddgi_FirmaEDB, @pddgi_FirmaNaziv, @pddgi_Godina, @pddgi_Ulica, @pddgi_Ulicabr, @pddgi_NaselenoMes, @pddgi_opstina, @pddgi_tel, @pddgi_Fax, @pddgi_email, @pddgi_punSifra, @pddgi_punEMBG, @pddgi_PunIme, @pddgi_PunPrezime, @pddgi_PunMesec, @pddgi_PunGodina, @pddgi_PunBruto, @pddgi_PunOdbitoci, @pddgi_PunDanOsl, @pddgi_PunPersDan, @pddgi_PunNetoIsp, @pddgi_DatumMes  ) "
            conn.Open()
            With sqlComm
                .CommandText = query
                .Connection = conn
                .Parameters.AddWithValue("@pddgi_FirmaID", FirmaID)
                .Parameters.AddWithValue("@pddgi_FirmaEDB", FirmaEDB)
                .Parameters.AddWithValue("@pddgi_FirmaNaziv", FirmaNaziv)
                .Parameters.AddWithValue("@pddgi_Godina", Godina)
                .Parameters.AddWithValue("@pddgi_Ulica", Ulica)
                .Parameters.AddWithValue("@pddgi_Ulicabr", Ulicabr)
                .Parameters.AddWithValue("@pddgi_NaselenoMes", NaselenoMes)
                .Parameters.AddWithValue("@pddgi_opstina", opstina)
                .Parameters.AddWithValue("@pddgi_tel", tel)
                .Parameters.AddWithValue("@pddgi_Fax", Fax)
                .Parameters.AddWithValue("@pddgi_email", email)
                .Parameters.AddWithValue("@pddgi_punSifra", punSifra)
                .Parameters.AddWithValue("@pddgi_punEMBG", punEMBG)
                .Parameters.AddWithValue("@pddgi_PunIme", PunIme)
                .Parameters.AddWithValue("@pddgi_PunPrezime", PunPrezime)
                .Parameters.AddWithValue("@pddgi_PunMesec", PunMesec)
                .Parameters.AddWithValue("@pddgi_PunGodina", PunGodina)
                .Parameters.AddWithValue("@pddgi_PunBruto", PunBruto)
                .Parameters.AddWithValue("@pddgi_PunOdbitoci", PunOdbitoci)
                .Parameters.AddWithValue("@pddgi_PunDanOsl", PunDanOsl)
                .Parameters.AddWithValue("@pddgi_PunPersDan", PunPersDan)
                .Parameters.AddWithValue("@pddgi_PunNetoIsp", PunNetoIsp)
                ' The month date is sent as yyyy-MM-dd text, the same form mbush_DG uses for its
                ' BETWEEN range, so a stored row is found by that range whenever its date lies
                ' inside it.
                .Parameters.AddWithValue("@pddgi_DatumMes", Format(datummesec, "yyyy-MM-dd"))
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' conn stays Nothing if creating the connection failed, which is why it is checked
            ' here. On success Close runs a second time, and ADO.NET allows that on a closed
            ' connection.
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub


End Class
