' Manages the company list: on load it fills the lookup combos and the grid DG with the companies
' registered in plt_firma of jalvelix_system, one row per company with ID, name and database name.
' The read button lists server databases whose names start with the working year setting. It
' appends each one not already in the grid as a light cyan row without an ID, then reads that
' row's company name from the database's own firma table. Clicking a row either clears the detail
' fields or loads them from plt_firma by ID, and for a light cyan row it then loads them from the
' chosen database, so back colour marks which source a row belongs to. Option Compare Text makes
' string comparisons ignore case, including the duplicate check on database names.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Strings
Imports System.Math
Imports System.Data.SqlClient
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports DunaComputers.Fiscal
Imports ecr
Imports Telerik.WinControls
Partial Public Class Plt_Firma
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_z4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_z3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Filled from Firma_dod_plata_Neto by mbush_Fushat, and set to 0 when a row without an ID is
    ''' clicked.
    ''' </summary>
    Friend WithEvents cmb_Dod_Neto As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Discovery must run before naming: Lexo_Prej_DB adds the database rows, and mbushiEmrat then
    ''' names exactly those rows, because they are the ones without a numeric ID.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles btn_Vcitaj.Click
        Lexo_Prej_DB(My.Settings.Prg_Rabotna_Godina)
        mbushiEmrat()
    End Sub
    ''' <summary>
    ''' Rows from plt_firma carry a numeric ID in column 0 and are skipped. Rows added by
    ''' Lexo_Prej_DB have an empty ID, which IsNumeric rejects, so only they get a name looked up
    ''' from the database named in column 2. Any error ends the loop with no message, leaving later
    ''' rows unnamed.
    ''' </summary>
    Sub mbushiEmrat()
        Try
            If DG.Rows.Count > 0 Then
                For i As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Item(0, i).Value) = False Then
                        DG.Item(1, i).Value = mbush_Emrat(DG.Item(2, i).Value)
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the name in the firma row with Firma_ID 1 of database baza, or an empty string when
    ''' that row is missing or anything fails, since the result is preset before the Try. A DBNull
    ''' name cannot convert to String, so it too ends in the Catch and returns the empty string.
    ''' </summary>
    Function mbush_Emrat(ByVal baza As String) As String

        mbush_Emrat = ""
        Dim sSql As String
        sSql = "SELECT firma.Firma_Emri FROM  firma WHERE firma.Firma_ID = 1"

        Dim MyConnection As MySqlConnection
        Dim MyDataset As DataSet
        Dim MySqlDataAdapter As MySqlDataAdapter
        Dim connStr As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
            & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;Database = " & baza & "; "

        Try
            MyConnection = New MySqlConnection(connStr)
            MyDataset = New DataSet()
            MyConnection.Open()
            Dim MyCommand As New MySqlCommand
            MyDataset.Clear()

            ' The adapter is given the connection string, not MyConnection, so Fill opens and
            ' closes a connection of its own.
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, connStr)
            Dim nn As Integer = MySqlDataAdapter.Fill(MyDataset, "DBs")
            MyConnection.Close()
            If MyDataset.Tables(0).Rows.Count > 0 Then
                mbush_Emrat = MyDataset.Tables(0).Rows(0)(0)
            Else
                mbush_Emrat = ""
            End If


        Catch ex As Exception

        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists the server's databases whose names begin with viti and inserts each one not yet in
    ''' column 2 of DG as a light cyan row holding only the database name. For example, viti "ab"
    ''' gives the pattern ab%, so a database named abc is listed and cab is not. A failure while
    ''' listing shows a message box; a failure while inserting stops the insertion with no message.
    ''' </summary>
    Public Sub Lexo_Prej_DB(ByVal viti As String)
        Dim sSql As String
        Dim Sql_Server As String
        Sql_Server = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
            & ";password=" & My.Settings.Prg_Password & ";"
        Dim MyConnection As MySqlConnection = Nothing
        Try
            sSql = "Show Databases LIKE @viti;"
            Dim connStr As String = Sql_Server
            connStr = connStr & "Database = " & "mysql" & "; pooling=false;"

            Dim MyDataset As DataTable
            Dim MySqlDataAdapter As MySqlDataAdapter
            Dim MyCommand As MySqlCommand
            MyConnection = New MySqlConnection(connStr)
            MyDataset = New DataTable()
            MyConnection.Open()
            MyCommand = New MySqlCommand
            MyDataset.Clear()
            ' The adapter gets the server-only connection string, with no database, and Fill runs
            ' on its own connection; SHOW DATABASES needs no default database.
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, Sql_Server)
            ' The % is added to the value, not to the SQL, so the pattern goes as a parameter and
            ' LIKE matches names starting with viti; an underscore in viti still matches any
            ' single character.
            MySqlDataAdapter.SelectCommand.Parameters.AddWithValue("@viti", viti & "%")
            Dim nn As Integer
            nn = MySqlDataAdapter.Fill(MyDataset)
            MyConnection.Close()
            ' rowIndex starts at the grid's last row index, so new rows go in before the existing
            ' last row and rowIndex advances to keep them in result order. lastRow stays fixed at
            ' the count taken before any insert and bounds the duplicate scan.
            Dim rowIndex As Integer = DG.Rows.Count - 1
            Dim lastRow As Integer = DG.Rows.Count - 1
            Dim kont As String
            Dim kont_row As String
            Dim kont_row1 As Integer
            Dim duplicate As Boolean = False
            Try


                ' Each database name is compared with column 2 of rows 0 to lastRow. Under Option
                ' Compare Text the match ignores case, so a registered database stored with
                ' different capitals still counts as present.
                For i As Integer = 0 To MyDataset.Rows.Count - 1
                    kont = MyDataset.Rows(i)(0)
                    For j As Integer = 0 To lastRow
                        kont_row = DG.Item(2, j).Value
                        If kont = kont_row Then
                            duplicate = True
                            Exit For
                        Else
                            duplicate = False

                        End If
                    Next
                    If duplicate = False Then
                        DG.Rows.Insert(rowIndex)
                        DG.Item(2, rowIndex).Value = MyDataset.Rows(i)(0)
                        ' DG_CellClick checks for this LightCyan back colour to load details from
                        ' the database itself instead of from plt_firma.
                        DG.Rows(rowIndex).DefaultCellStyle.BackColor = Color.LightCyan
                        rowIndex = rowIndex + 1
                    End If

                Next
            Catch ex As Exception

            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds DG from scratch with one row per plt_firma record, columns 0 to 2 holding Firma_ID,
    ''' Firma_Emri and Firma_DB in query order. These rows keep the default back colour, which keeps
    ''' them apart from the light cyan rows Lexo_Prej_DB adds.
    ''' </summary>
    Public Sub mbush_DG()
        DG.Rows.Clear()

        Dim MyConnection As MySqlConnection

        Dim MyDataTable As DataTable
        Dim MySqlDataAdapter As MySqlDataAdapter
        Dim MyCommand As MySqlCommand
        Dim connStr As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
             & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Dim sSql As String
        sSql = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri, plt_firma.Firma_DB FROM plt_firma "


        Try
            MyConnection = New MySqlConnection(connStr)
            MyDataTable = New DataTable()
            MyConnection.Open()
            MyDataTable.Clear()
            MyCommand = New MySqlCommand
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, MyConnection)
            Dim i As Integer
            i = MySqlDataAdapter.Fill(MyDataTable)
            MyConnection.Close()
            If MyDataTable.Rows.Count > 0 Then
                For kk As Integer = 0 To MyDataTable.Rows.Count - 1
                    DG.Rows.Insert(kk)
                    DG.Item(0, kk).Value = MyDataTable.Rows(kk)(0)
                    DG.Item(1, kk).Value = MyDataTable.Rows(kk)(1)
                    DG.Item(2, kk).Value = MyDataTable.Rows(kk)(2)
                Next
            End If
            DG.Focus()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The combo lists are bound before the grid is filled, so they already hold their rows when a
    ''' grid click assigns their values.
    ''' </summary>
    Private Sub Plt_Firma_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        mbush_c_opstina()
        mbush_c_oznakazo()
        mbush_c_povikuvanje()
        mbush_c_vidobvrznik()
        mbush_DG()
    End Sub

    ''' <summary>
    ''' Two steps run in order: first the fields are cleared, or filled from plt_firma by the row's
    ''' ID, then a light cyan row is loaded from its own database over the cleared fields. For such
    ''' a row the contact fields, the combos and cmb_Dod_Neto stay cleared, because
    ''' mbush_Fushat_prej_Load does not set them. An ID that cannot convert to Integer ends in the
    ''' empty Catch with the fields unchanged.
    ''' </summary>
    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        Try
            If DG.Rows.Count > 0 Then
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) Or DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
                    t_sifra.Text = ""
                    t_naziv.Text = ""
                    t_adresa.Text = ""
                    t_adresabr.Text = ""
                    t_posta.Text = ""
                    t_tel.Text = ""
                    t_edb.Text = ""
                    t_baza.Text = ""
                    t_email.Text = ""
                    t_faks.Text = ""
                    t_grad.Text = ""
                    T_kontakt.Text = ""
                    t_matbr.Text = ""
                    t_TelKontakt.Text = ""
                    t_z1.Text = ""
                    t_z2.Text = ""
                    t_z3.Text = ""
                    t_z4.Text = ""
                    c_opstina.Value = Nothing
                    c_OznakaZO.Value = Nothing
                    c_povbr.Value = Nothing
                    c_vidObvrz.Value = Nothing
                    cmb_Dod_Neto.Value = 0

                Else
                    mbush_Fushat(DG.Item(0, DG.CurrentRow.Index).Value)
                End If
                If DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.LightCyan Then
                    Dim DB As String = DG.Item(2, DG.CurrentRow.Index).Value
                    mbush_Fushat_prej_Load(DB)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DG_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.RowEnter

    End Sub

    ''' <summary>
    ''' Reads the full plt_firma row for firmaid and copies it into the detail fields by column
    ''' position, so the indexes follow the SELECT list: t_tel takes index 9, Firma_Tel, and t_baza
    ''' index 15, Firma_DB. Columns 6, 8, 13 and 14 are read but not shown. Because firmaid is an
    ''' Integer, its concatenation into the SQL yields only digits.
    ''' </summary>
    Public Sub mbush_Fushat(ByVal firmaid As Integer)

        Dim MyConnection As MySqlConnection

        Dim MyDataTable As DataTable
        Dim MySqlDataAdapter As MySqlDataAdapter
        Dim MyCommand As MySqlCommand
        Dim connStr As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
             & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Dim sSql As String
        sSql = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri, plt_firma.Firma_Adresa, plt_firma.Firma_AdresaBr, plt_firma.Firma_zip, plt_firma.Firma_Mesto, plt_firma.Firma_VidSop, plt_firma.Firma_email, plt_firma.Firma_web, " _
               & " plt_firma.Firma_Tel, plt_firma.Firma_TelFax, plt_firma.Firma_EDB, plt_firma.Firma_Maticen, plt_firma.Firma_NjesiPune, plt_firma.Firma_Delete, plt_firma.Firma_DB, plt_firma.Firma_OznakaZO, plt_firma.Firma_Pov_Br, " _
               & " plt_firma.Firma_KontaktLice, plt_firma.Firma_VidObvrznik, plt_firma.Firma_SifOpstina, plt_firma.Firma_KontaktLiceTel, Firma_Ziro1, Firma_Ziro3, Firma_Ziro2, Firma_Ziro4, Firma_dod_plata_Neto " _
               & "FROM plt_firma WHERE plt_firma.Firma_ID = " & firmaid

        Try
            MyConnection = New MySqlConnection(connStr)
            MyDataTable = New DataTable()
            MyConnection.Open()
            MyDataTable.Clear()
            MyCommand = New MySqlCommand
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, MyConnection)
            Dim i As Integer
            i = MySqlDataAdapter.Fill(MyDataTable)
            MyConnection.Close()
            ' The fields are filled only when exactly one row comes back, so zero rows leave the
            ' previous company on screen. A DBNull column gives empty text through ToString. Any
            ' other error is ignored by the Catch.
            If MyDataTable.Rows.Count = 1 Then
                t_sifra.Text = MyDataTable.Rows(0)(0).ToString()
                t_naziv.Text = MyDataTable.Rows(0)(1).ToString()
                t_adresa.Text = MyDataTable.Rows(0)(2).ToString()
                t_adresabr.Text = MyDataTable.Rows(0)(3).ToString()
                t_posta.Text = MyDataTable.Rows(0)(4).ToString()
                t_tel.Text = MyDataTable.Rows(0)(9).ToString()
                t_edb.Text = MyDataTable.Rows(0)(11).ToString()
                t_baza.Text = MyDataTable.Rows(0)(15).ToString()
                t_email.Text = MyDataTable.Rows(0)(7).ToString()
                t_faks.Text = MyDataTable.Rows(0)(10).ToString()
                t_grad.Text = MyDataTable.Rows(0)(5).ToString()
                T_kontakt.Text = MyDataTable.Rows(0)(18).ToString()
                t_matbr.Text = MyDataTable.Rows(0)(12).ToString()
                t_TelKontakt.Text = MyDataTable.Rows(0)(21).ToString()
                ' The combos get the raw column objects and select the entry whose ValueMember
                ' matches; c_povbr, for example, matches Firma_Pov_Br against plt_Povik_ID.
                c_opstina.Value = MyDataTable.Rows(0)(20)
                c_OznakaZO.Value = MyDataTable.Rows(0)(16)
                c_povbr.Value = MyDataTable.Rows(0)(17)
                c_vidObvrz.Value = MyDataTable.Rows(0)(19)
                ' The SELECT lists the account columns as Ziro1, Ziro3, Ziro2, Ziro4, so t_z1 to
                ' t_z4 take them in that order; mbush_Fushat_prej_Load uses the same order at
                ' indexes 14 to 17.
                t_z1.Text = MyDataTable.Rows(0)(22).ToString()
                t_z2.Text = MyDataTable.Rows(0)(23).ToString()
                t_z3.Text = MyDataTable.Rows(0)(24).ToString()
                t_z4.Text = MyDataTable.Rows(0)(25).ToString()
                cmb_Dod_Neto.Value = MyDataTable.Rows(0)(26)
            End If
            DG.Focus()
        Catch ex As Exception
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads company details from the firma table of database DB for a light cyan row, which has no
    ''' plt_firma record. Column indexes follow this SELECT, which differs from the one in
    ''' mbush_Fushat after index 13: the account columns sit at 14 to 17 here.
    ''' </summary>
    Public Sub mbush_Fushat_prej_Load(ByVal DB As String)

        Dim MyConnection As MySqlConnection

        Dim MyDataTable As DataTable
        Dim MySqlDataAdapter As MySqlDataAdapter
        Dim MyCommand As MySqlCommand
        Dim connStr As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
             & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=" & DB & ";"
        Dim sSql As String
        sSql = " SELECT Firma_ID, Firma_Emri, Firma_Adresa, Firma_AdresaBr, Firma_zip,  Firma_Mesto,  Firma_VidSop, Firma_email, Firma_web, " _
               & " Firma_Tel, Firma_TelFax, Firma_EDB, Firma_Maticen, Firma_NjesiPune, Firma_Ziro1, Firma_Ziro3, Firma_Ziro2, Firma_Ziro4 " _
               & "FROM firma WHERE Firma_ID = 1 "

        Try
            MyConnection = New MySqlConnection(connStr)
            MyDataTable = New DataTable()
            MyConnection.Open()
            MyDataTable.Clear()
            MyCommand = New MySqlCommand
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, MyConnection)
            Dim i As Integer
            i = MySqlDataAdapter.Fill(MyDataTable)
            MyConnection.Close()
            ' Firma_ID 1 is the company's own row in its database. Zero rows leave fields as they
            ' were, and a DBNull column gives empty text, as in mbush_Fushat.
            If MyDataTable.Rows.Count = 1 Then
                ' The code box is emptied because this database has no Firma_ID in plt_firma, and
                ' t_baza takes the database name passed in rather than a column.
                t_sifra.Text = Nothing
                t_naziv.Text = MyDataTable.Rows(0)(1).ToString()
                t_adresa.Text = MyDataTable.Rows(0)(2).ToString()
                t_adresabr.Text = MyDataTable.Rows(0)(3).ToString()
                t_posta.Text = MyDataTable.Rows(0)(4).ToString()
                t_tel.Text = MyDataTable.Rows(0)(9).ToString()
                t_edb.Text = MyDataTable.Rows(0)(11).ToString()
                t_baza.Text = DB
                t_email.Text = MyDataTable.Rows(0)(7).ToString()
                t_faks.Text = MyDataTable.Rows(0)(10).ToString()
                t_grad.Text = MyDataTable.Rows(0)(5).ToString()
                t_matbr.Text = MyDataTable.Rows(0)(12).ToString()
                t_z1.Text = MyDataTable.Rows(0)(14).ToString()
                t_z2.Text = MyDataTable.Rows(0)(15).ToString()
                t_z3.Text = MyDataTable.Rows(0)(16).ToString()
                t_z4.Text = MyDataTable.Rows(0)(17).ToString()
            End If
            DG.Focus()
        Catch ex As Exception
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds c_povbr to all plt_povikuvanje rows ordered by ID and shows only the computed EMRI
    ''' column, so ID 3 with name N shows as 3 - N, while the selected value is plt_Povik_ID. On
    ''' failure a message box is shown and the combo stays unbound.
    ''' </summary>
    Public Sub mbush_c_povikuvanje()
        Dim MyConnection As MySqlConnection


        Dim sSql As String = " SELECT plt_povikuvanje.plt_Povik_ID, plt_povikuvanje.plt_Povik_Ime , " _
        & "CONCAT(plt_povikuvanje.plt_Povik_ID, ' - ',plt_povikuvanje.plt_Povik_Ime) as EMRI " _
        & " FROM plt_povikuvanje ORDER BY plt_povikuvanje.plt_Povik_ID ASC "
        Dim connStr As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username _
      & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Dim resultDataSet As DataSet
        Dim MySqlDataAdapter As MySqlDataAdapter
        Dim MyCommand As MySqlCommand
        Dim NrRows As Integer

        resultDataSet = New DataSet()
        Try
            MyConnection = New MySqlConnection(connStr)
            MyConnection.Open()
            MyCommand = New MySqlCommand
            resultDataSet.Clear()
            MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, MyConnection)
            NrRows = MySqlDataAdapter.Fill(resultDataSet, "TABELA")
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
        ' This binding runs only after a successful Fill.
        c_povbr.DataSource = resultDataSet
        c_povbr.DataMember = ""

        c_povbr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_povbr.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        c_povbr.ValueMember = "plt_Povik_ID"
        c_povbr.DisplayMember = "EMRI"
        c_povbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns 0 and 1 are the raw ID and name, hidden so that only EMRI, column 2, shows in
        ' the drop-down at a width of 450.
        c_povbr.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_povbr.DisplayLayout.Bands(0).Columns(1).Hidden = True
        c_povbr.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_povbr.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        c_povbr.MaxDropDownItems = 20
    End Sub
End Class
