' Fills a sales-point dropdown and lists articles whose stock at the chosen point is near or below
' their minimum, wires ribbon buttons to modal dialogs, and runs a timer that fetches an
' outstanding balance from a remote server into the status bar. UltraButton1 passes the dropdown
' value and filter text to _Refresh_MinZal, which reads the local database and fills the DG grid
' row by row. The timer calls kthe_klient_ID and then _kthe_Borxhin_zalsatec against a separate
' connection string, and stops itself once a check completes. Option Compare Text makes every
' string "=" here case-insensitive, including the program-type and language checks.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    ''' <summary>
    ''' cmb_ProdMesto.Value is Nothing when no sales point is chosen; _Refresh_MinZal then binds an
    ''' empty string as the sales point.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click

        _Refresh_MinZal(cmb_ProdMesto.Value, txt_filter.Text)

    End Sub

    ''' <summary>
    ''' Loads every row of njesia_pune into table "TABELA" and binds it to the dropdown: the account
    ''' code is the value and "code  -  name" is the display text. The inner Finally closes the
    ''' connection even when Fill throws, and the outer Catch then shows the error text instead of
    ''' binding.
    ''' </summary>
    Sub mbush_cmb_ProdaznoMesto()
        Dim SqlCmd As String
        SqlCmd = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , " &
                 "CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Dim myDataSet As New DataSet()
        Try
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MysqlConn.Open()
            Try

            Dim mysqlcommand = New MySqlCommand

            Dim mySqlDataAdap As MySqlDataAdapter
            myDataSet.Clear()
            mySqlDataAdap = New MySqlDataAdapter(SqlCmd, MysqlConn)
            mySqlDataAdap.Fill(myDataSet, "TABELA")

            Finally
            MysqlConn.Close()
            End Try

            cmb_ProdMesto.DataSource = myDataSet
            cmb_ProdMesto.DataMember = ""

            cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
            cmb_ProdMesto.DisplayMember = "EMRI"

            cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

            ' Column indexes follow the SELECT order (0 account, 1 name, 2 combined text), so only
            ' the combined column stays visible; reordering the query breaks this.
            cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
            cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
            cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450

            cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име / Emri"

            cmb_ProdMesto.MaxDropDownItems = 20

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

#Region " MinZaliha Refresh "
    ''' <summary>
    ''' Unless the program type setting equals "PLTB", _Krijo_Zaliha_Art runs first for the sales
    ''' point and the current time, before art_zaliha is read.
    ''' </summary>
    Public Sub _Refresh_MinZal(ByVal _prodMesto As String, ByVal _Filter As String)
            If My.Settings.Prg_llojProgrami = "PLTB" Then
            Else
                _Krijo_Zaliha_Art(_prodMesto, Now())
            End If

            Dim _dt As DataTable
            Dim sqlcomm As String
            ' i holds the article minimum and j the stock quantity for the current row; k counts
            ' rows already written to the grid.
            Dim i, j As Double
            Dim k As Integer
            Dim jj As Integer

            ' Only articles with a positive minimum are returned. The stock subquery falls back to
            ' 0 when the article has no art_zaliha row for the sales point. The filter is matched
            ' against name, internal number and ID.
            sqlcomm = "SELECT art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_MinZaliha ,  " &
                      "IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = Zaliha_Sifra AND Zaliha_PrMesto = @prodMesto), 0) " &
                      "FROM art WHERE art.Art_MinZaliha > 0 AND (art.Art_Emri like @filter OR art.Art_NrIntern like @filter OR art.Art_ID like @filter);  "

            _dt = New DataTable
            ' The grid is emptied before querying, so if the query fails it stays empty rather
            ' than showing the previous results.
            DG.Rows.Clear()

            Try
                Dim MysqlConn As MySqlConnection
                MysqlConn = New MySqlConnection(My.Settings.DBConnStr)
                MysqlConn.Open()
                Try

                Dim mysqlcommand = New MySqlCommand(sqlcomm, MysqlConn)
                mysqlcommand.Parameters.AddWithValue("@prodMesto", If(_prodMesto, ""))
                ' Wrapping the filter in % makes it a substring match; an empty filter gives "%%",
                ' which matches every non-null value.
                mysqlcommand.Parameters.AddWithValue("@filter", "%" & _Filter & "%")

                Dim mySqlDataAdap As MySqlDataAdapter
                _dt.Clear()
                mySqlDataAdap = New MySqlDataAdapter(mysqlcommand)
                mySqlDataAdap.Fill(_dt)

                Finally
                MysqlConn.Close()
                End Try

                i = 0
                j = 0
                k = 0
                If _dt.Rows.Count > 0 Then
                    For jj = 0 To _dt.Rows.Count - 1
                        i = _dt.Rows(jj).Item(2)
                        j = _dt.Rows(jj).Item(3)

                        ' Rows are kept when stock is under 110% of the minimum. Example: minimum
                        ' 10 gives a limit of 11, so stock 10.9 is listed and stock 11 is not.
                        If j < i * 1.1 Then
                        ' Inserting at k, which grows by one per kept row, puts the rows in query
                        ' order at the top of the grid.
                        DG.Rows.Insert(k)
                        DG.Item(0, k).Value = _dt.Rows(jj).Item(0)
                        DG.Item(1, k).Value = _dt.Rows(jj).Item(1)
                        DG.Item(2, k).Value = _dt.Rows(jj).Item(2)
                        DG.Item(3, k).Value = _dt.Rows(jj).Item(3)

                            k = k + 1
                        End If
                    Next
                End If

                ' The name-and-model column takes whatever width the other columns leave.
                DG.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Catch myerror As Exception
                MsgBox(myerror.ToString)
            End Try
        End Sub


#End Region
    ''' <summary>
    ''' Each handler like this one creates a new form instance and shows it modally; ShowDialog
    ''' blocks the ribbon until that form closes.
    ''' </summary>
    Private Sub RadButtonElement25_Click(sender As Object, e As EventArgs) Handles RadButtonElement25.Click
        Dim MM As fin_DevIzvodi_Browse = New fin_DevIzvodi_Browse
        MM.ShowDialog()

    End Sub



    Private Sub RadButtonElement26_Click(sender As Object, e As EventArgs) Handles RadButtonElement26.Click
        Dim MM As Plt_PDDGI_Par = New Plt_PDDGI_Par
        MM.ShowDialog()
    End Sub

    Private Sub RadButtonElement14_Click(sender As Object, e As EventArgs) Handles RadButtonElement14.Click
        anydesk()
    End Sub

    Private Sub RadButtonElement94_Click(sender As Object, e As EventArgs) Handles RadButtonElement94.Click


        Dim targetURL As String = "https://tutorials.example/videos"
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start(targetURL)



    End Sub




    Private Sub RadButtonElement123_Click(sender As Object, e As EventArgs) Handles RadButtonElement123.Click
        Dim MM As Plt_Buxhet_Kat_VredBod = New Plt_Buxhet_Kat_VredBod
        MM.ShowDialog()
    End Sub

    Private Sub RadButtonElement7_Click_1(sender As Object, e As EventArgs) Handles RadButtonElement7.Click
        Dim MM As MatEX_Poracka = New MatEX_Poracka
        MM.ShowDialog()
    End Sub

    Private Sub RadButtonElement86_Click(sender As Object, e As EventArgs) Handles RadButtonElement86.Click
        Dim MM As Par_Import_Old = New Par_Import_Old
        MM.ShowDialog()
    End Sub

    ''' <summary>
    ''' The balance check runs only after a ping to a public host succeeds. Both the ping-failed
    ''' path and the completed path stop the timer. An exception is swallowed before Stop runs, so
    ''' the timer keeps ticking and the check is retried on the next tick.
    ''' </summary>
    Private Sub timer_borxh_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer_borxh.Tick
        Try

            If My.Computer.Network.Ping("www.Google.com") Then

                Dim _kId As Integer
                Dim _Borxh_su As Double
                _kId = kthe_klient_ID()
                _Borxh_su = _kthe_Borxhin_zalsatec(_kId)

                ' A balance above 3000 gets the warning text and a red bar. Any other non-zero
                ' balance, including a negative one, gets plain "debt" text. A zero balance leaves
                ' the status bar untouched.
                If _Borxh_su > 3000 Then
                    ' The "mk" branch and the fallback share the same Macedonian text, so only
                    ' "sq" gets Albanian.
                    If _gjuha() = "mk" Then
                        UltraStatusBar1.Panels(0).Text = "За да немате прекин со програмата (" & _Borxh_su & " ден.)"
                    ElseIf _gjuha() = "sq" Then
                        UltraStatusBar1.Panels(0).Text = "Të mos keni ndërprerje me programin (" & _Borxh_su & " den.)"
                    Else
                        UltraStatusBar1.Panels(0).Text = "За да немате прекин со програмата (" & _Borxh_su & " ден.)"
                    End If

                    UltraStatusBar1.Appearance.BackColor = Color.Red

                ElseIf _Borxh_su <> 0 Then
                    If _gjuha() = "mk" Then
                        UltraStatusBar1.Panels(0).Text = "Долг : " & _Borxh_su & " ден."
                    ElseIf _gjuha() = "sq" Then
                        UltraStatusBar1.Panels(0).Text = "Borxhi : " & _Borxh_su & " den."
                    Else
                        UltraStatusBar1.Panels(0).Text = "Долг : " & _Borxh_su & " ден."
                    End If
                End If

                timer_borxh.Stop()
            Else
                timer_borxh.Stop()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadButtonElement3_Click_1(sender As Object, e As EventArgs) Handles RadButtonElement3.Click
        Dim F1 As MatEX_Trgovska_Kniga_Par = New MatEX_Trgovska_Kniga_Par
        F1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Looks up the client ID on the remote database by the app GUID setting. A missing GUID is
    ''' bound as an empty string. Returns 0 when no row matches or on any error, so callers cannot
    ''' tell "unknown client" from "failure". The first column of the first row is converted
    ''' implicitly to Integer.
    ''' </summary>
    Public Function kthe_klient_ID() As Integer
        Dim sqlcomm As String
        sqlcomm = "SELECT mat_evd_zalsatec.Evd_KlinetID FROM mat_evd_zalsatec where Evd_KlientGUI = @klientGui"

        Dim myDataTable As New DataTable()
        Try

            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)
            MysqlConn.Open()

            Dim mysqlcommand As New MySqlCommand(sqlcomm, MysqlConn)
            mysqlcommand.Parameters.AddWithValue("@klientGui", If(My.Settings.app_GUI, ""))
            Dim mySqlDataAdap As MySqlDataAdapter

            myDataTable.Clear()

            mySqlDataAdap = New MySqlDataAdapter(mysqlcommand)
            mySqlDataAdap.Fill(myDataTable)

            MysqlConn.Close()
            If myDataTable.Rows.Count = 0 Then
                Return 0
            End If

            Return myDataTable.Rows(0).Item(0)


        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' The client ID arrives as a String; the Integer from kthe_klient_ID is converted at the call.
    ''' The result is total debit minus total credit over the listed document types.
    ''' </summary>
    Public Function _kthe_Borxhin_zalsatec(ByVal Klient_Id As String) As Double
        Dim SqlComm As String
        SqlComm = "SELECT SUM(mat_promet.MatProm_Dolzi) - SUM(mat_promet.MatProm_Pobaruva) FROM mat_promet WHERE mat_promet.MatProm_Klient_ID = @klientId AND  " &
                  "(mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR " &
                  "mat_promet.MatProm_TipDok LIKE '663552'  OR mat_promet.MatProm_TipDok LIKE '000005' OR " &
                  "mat_promet.MatProm_TipDok LIKE '663556');"

        Dim myDataTable As New DataTable()

        Try

            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)
            MysqlConn.Open()

            Dim mysqlcommand As New MySqlCommand(SqlComm, MysqlConn)
            mysqlcommand.Parameters.AddWithValue("@klientId", If(Klient_Id, ""))
            Dim mySqlDataAdap As MySqlDataAdapter

            myDataTable.Clear()

            mySqlDataAdap = New MySqlDataAdapter(mysqlcommand)
            mySqlDataAdap.Fill(myDataTable)

            MysqlConn.Close()

        Catch ex As Exception
        End Try

        ' SUM over no matching rows returns one NULL row, which is also mapped to 0.
        If myDataTable.Rows.Count = 1 AndAlso Not IsDBNull(myDataTable.Rows(0).Item(0)) Then
            ' CInt rounds to a whole number before widening to Double, with halves going to the
            ' even neighbour. For example, 3000.4 becomes 3000, which does not pass the "> 3000"
            ' warning check.
            Return CInt(myDataTable.Rows(0).Item(0))
        Else
            Return 0
        End If

    End Function
    Private Sub RadButtonElement87_Click(sender As Object, e As EventArgs) Handles RadButtonElement87.Click
        Dim F1 As MatEX_Kartica_klienti = New MatEX_Kartica_klienti
        F1.ShowDialog()
    End Sub
    Private Sub RadButtonElement100_Click(sender As Object, e As EventArgs) Handles RadButtonElement100.Click
        Dim F1 As MatEX_Financii_Blagajna_Browse = New MatEX_Financii_Blagajna_Browse
        F1.ShowDialog()

    End Sub

    Private Sub RadButtonElement102_Click(sender As Object, e As EventArgs) Handles RadButtonElement102.Click
        Dim F1 As MatEX_Financii_Kupuvaci_Browse = New MatEX_Financii_Kupuvaci_Browse
        F1.ShowDialog()
    End Sub

    Private Sub RadButtonElement103_Click(sender As Object, e As EventArgs) Handles RadButtonElement103.Click
        Dim F1 As MatEX_Financii_Dobavuvaci_Browse = New MatEX_Financii_Dobavuvaci_Browse
        F1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same modal pattern as the other ribbon handlers; nothing is read back from the dialog after
    ''' it closes.
    ''' </summary>
    Private Sub RadButtonElement104_Click_1(sender As Object, e As EventArgs) Handles RadButtonElement104.Click

        Dim MM As fin_DDV_prijava_Browse = New fin_DDV_prijava_Browse
        MM.ShowDialog()
    End Sub

    Private Sub RadButtonElement105_Click(sender As Object, e As EventArgs) Handles RadButtonElement105.Click
        Dim F1 As Mat_Kat_KooperantKat = New Mat_Kat_KooperantKat
        F1.ShowDialog()
    End Sub

    Private Sub RadButtonElement106_Click(sender As Object, e As EventArgs) Handles RadButtonElement106.Click
        Dim F1 As Mat_Kat_KupuvacSub = New Mat_Kat_KupuvacSub
        F1.ShowDialog()
    End Sub

End Class
