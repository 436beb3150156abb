' Loads lookup lists and detail fields for a form that records entries per firm and employee, and
' works out a gross amount's tax split. On Load the form rebuilds plt_epdd_sub_2019 from a fixed
' SQL script, then fills the firm, municipality, employee and tax-type combos. Each loader opens
' its own MySQL connection, fills a DataSet and binds it to an Infragistics combo with the first
' column hidden. Selecting a firm fills its contact data and account list and reloads employees,
' selecting an employee fills that person's fields, and selecting a tax type reloads the subtype
' combo from a table picked by the end date. The 2019 subtype loader reads the table the Load
' rebuild creates, so that rebuild runs before any combo is filled.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built once when the form is created from the saved server settings and pointed at
    ''' jalvelix_system; every loader below opens a new connection with it, so settings changed
    ''' afterwards are not seen by this form.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>
    ''' Fills c_pdd_tip from plt_epdd_id_2019, showing "id - name" while the selected Value stays
    ''' the bare EPDD_ID that later filters the subtype query.
    ''' </summary>
    Public Sub mbush_c_tip_PDD_2019()
        Dim qSQL As String ''Create the string command
        ' \\ Deklarimi i tabeles #TableName#
        qSQL = " SELECT EPDD_ID, CONCAT (EPDD_ID, ' - ' , EPDD_Ime) as EMRI FROM plt_epdd_id_2019;"

        Dim myDatSet01 As New DataSet
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter



        ' Any failure here is caught with no message, so c_pdd_tip keeps whatever source it had
        ' before the call.
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)
            da.Fill(myDatSet01, "TABELA")
            conn.Close()

            ' With a DataSet as source the grid's first band is its first table, TABELA, so
            ' Bands(0) below is that table.
            c_pdd_tip.DataSource = myDatSet01
            c_pdd_tip.DataMember = ""
            c_pdd_tip.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            c_pdd_tip.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            c_pdd_tip.ValueMember = "EPDD_ID"
            c_pdd_tip.DisplayMember = "EMRI"
            c_pdd_tip.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            ' Column 0 is EPDD_ID, the first SELECT column; hiding it leaves only the combined
            ' EMRI text in the drop-down.
            c_pdd_tip.DisplayLayout.Bands(0).Columns(0).Hidden = True
            c_pdd_tip.DisplayLayout.Bands(0).Columns(1).Width = 450
            c_pdd_tip.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

            ' \\DodadiGi kolonite so podatoci za grid-ot

            c_pdd_tip.MaxDropDownItems = 20

            ' The filter object gets the combo and its display column; it is built on every reload
            ' because the data source has just been replaced.
            Dim FilterVrab As New IComboFilter(c_pdd_tip, "EMRI")

        Catch ex As Exception
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills c_subtip with the subtypes of one parent code from plt_epdd_sub, the table used for
    ''' end dates up to 2018-12-31.
    ''' </summary>
    Public Sub mbush_c_subtip_PDD(ByVal main_tip As String)
        ' Clearing first stops an old subtype staying selected when it is not in the new list.
        c_subtip.Value = Nothing
        Dim qSQL As String ''Create the string command
        ' \\ Deklarimi i tabeles #TableName#
        qSQL = " SELECT e_pdd_sub_id, CONCAT (e_pdd_sub_id,' - ' , e_pdd_sub_ime) as EMRI FROM plt_epdd_sub WHERE e_pdd_id = @main_tip"

        Dim myDatSet01 As New DataSet
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)
            ' The parent code goes in as a parameter, so it is matched against e_pdd_id as a value
            ' rather than pasted into the SQL text.
            da.SelectCommand.Parameters.AddWithValue("@main_tip", main_tip)
            da.Fill(myDatSet01, "TABELA")
            conn.Close()

            c_subtip.DataSource = myDatSet01
            c_subtip.DataMember = ""
            c_subtip.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            c_subtip.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            c_subtip.ValueMember = "e_pdd_sub_id"
            c_subtip.DisplayMember = "EMRI"
            c_subtip.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            c_subtip.DisplayLayout.Bands(0).Columns(0).Hidden = True
            c_subtip.DisplayLayout.Bands(0).Columns(1).Width = 450
            c_subtip.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

            ' \\DodadiGi kolonite so podatoci za grid-ot

            c_subtip.MaxDropDownItems = 20

            Dim FilterVrab As New IComboFilter(c_subtip, "EMRI")

        Catch ex As Exception
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as mbush_c_subtip_PDD but reads plt_epdd_sub_2019, which
    ''' NdroBazen_jalvelix_system_E_PDD_VID_2020 drops and refills on every Load.
    ''' </summary>
    Public Sub mbush_c_subtip_PDD_2019(ByVal main_tip As String)
        c_subtip.Value = Nothing
        Dim qSQL As String ''Create the string command
        ' \\ Deklarimi i tabeles #TableName#
        qSQL = " SELECT e_pdd_sub_id, CONCAT (e_pdd_sub_id,' - ' , e_pdd_sub_ime) as EMRI FROM plt_epdd_sub_2019 WHERE e_pdd_id = @main_tip;"

        Dim myDatSet01 As New DataSet
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)
            da.SelectCommand.Parameters.AddWithValue("@main_tip", main_tip)
            da.Fill(myDatSet01, "TABELA")
            conn.Close()

            c_subtip.DataSource = myDatSet01
            c_subtip.DataMember = ""
            c_subtip.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            c_subtip.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            c_subtip.ValueMember = "e_pdd_sub_id"
            c_subtip.DisplayMember = "EMRI"
            c_subtip.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            c_subtip.DisplayLayout.Bands(0).Columns(0).Hidden = True
            c_subtip.DisplayLayout.Bands(0).Columns(1).Width = 450
            c_subtip.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

            ' \\DodadiGi kolonite so podatoci za grid-ot

            c_subtip.MaxDropDownItems = 20

            Dim FilterVrab As New IComboFilter(c_subtip, "EMRI")

        Catch ex As Exception
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the municipality combo; unlike the tax loaders it shows a message on failure and binds
    ''' only after the data loaded.
    ''' </summary>
    Public Sub mbush_c_opstina()


        Dim qSQL As String ''Create the string command
        qSQL = " SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime FROM plt_opstina"

        Dim myDatSet01 As New DataSet
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)

            da.Fill(myDatSet01, "TABELA")

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Finally still closes the connection before this Return, and returning here skips the
            ' binding below, so c_opstina is never bound to a half-filled DataSet.
            Return
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
        ' \\Final

        c_opstina.DataSource = myDatSet01
        c_opstina.DataMember = ""
        c_opstina.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_opstina.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout   'ColumnLayout

        c_opstina.ValueMember = "Opstina_ID"
        c_opstina.DisplayMember = "Opstina_Ime"
        c_opstina.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        c_opstina.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_opstina.DisplayLayout.Bands(0).Columns(1).Width = 450
        c_opstina.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"


        c_opstina.MaxDropDownItems = 20

        ' Filtering runs on Opstina_Ime, the display column, since this query has no combined "id
        ' - name" text.
        Dim Filter As New IComboFilter(c_opstina, "Opstina_Ime")

    End Sub

    
    ''' <summary>
    ''' Makes Enter act like Tab so the user moves from field to field, except when btn_izlez has
    ''' focus.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        If btn_izlez.Focused = True Then

        ElseIf keyData = Keys.Enter Then
            ' SendKeys queues a Tab, and returning True stops the Enter key itself from reaching
            ' the focused control.
            SendKeys.Send("{Tab}")

            Return True

        End If

        ' Nothing converts to False for a Boolean, so other keys, and Enter while btn_izlez has
        ' focus, go on to normal key handling.
        Return Nothing

    End Function
    Private Sub plt_EPDD_Par_Firma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Option Compare Text makes this test case-insensitive, so "pltb" also shows the button.
        If My.Settings.Prg_llojProgrami = "PLTB" Then
            btn_trez_Nalozi.Visible = True
            btn_trez_Nalozi.Enabled = True
        Else
            btn_trez_Nalozi.Visible = False
            btn_trez_Nalozi.Enabled = False
        End If

        ' The rebuild runs before the combos load so that a later tax-type selection reads a
        ' freshly recreated plt_epdd_sub_2019.
        NdroBazen_jalvelix_system_E_PDD_VID_2020()
        mbush_c_firmi()
        mbush_c_opstina()
        mbush_c_embg(0)
        c_dataOd.Value = Now.Date
        c_datado.Value = Now.Date
        ' The tax-type list is picked by today's year, while the subtype list is picked by
        ' c_datado; both dates start at today, so they agree until the user changes c_datado.
        If Now.Year = 2018 Then
            mbush_c_tip_PDD()
        Else
            mbush_c_tip_PDD_2019()
        End If
        ' The receipt date starts empty, unlike the period dates set to today above.
        c_data_Prihod.Value = Nothing
        ' The entries made in this window form one return; they are saved and listed under this id.
        NewFID = Guid.NewGuid().ToString("N")

    End Sub

    Private Sub btn_izlez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Drops and recreates plt_epdd_sub_2019 with fixed rows on every call, so edits made to that
    ''' table elsewhere are replaced each time the form opens.
    ''' </summary>
    Public Sub NdroBazen_jalvelix_system_E_PDD_VID_2020()
        Try

            Dim sql_code As String

            ' The batch names the schema itself because its connection string names no database;
            ' foreign key checks are off so the DROP is not refused by tables that reference this
            ' one.
            sql_code = " USE jalvelix_system; SET FOREIGN_KEY_CHECKS=0; "
            ' Each row holds an id, a name, the parent code e_pdd_id that the subtype loaders
            ' filter on, and the two percentages e_pdd_posto and e_pdd_oslob_posto. e_pdd_sub_id
            ' is the primary key, so each id must be unique; a repeated id stops the batch,
            ' leaving the rows before it in place.
            sql_code = sql_code & " DROP TABLE IF EXISTS `plt_epdd_sub_2019`;" &
 "CREATE TABLE `plt_epdd_sub_2019` (" &
  "`e_pdd_sub_id` int(11) NOT NULL," &
  "`e_pdd_sub_ime` varchar(255) DEFAULT NULL," &
  "`e_pdd_id` varchar(4) DEFAULT NULL," &
  "`e_pdd_posto` double DEFAULT '0'," &
  "`e_pdd_oslob_posto` double DEFAULT '0'," &
  "PRIMARY KEY (`e_pdd_sub_id`)" &
") ENGINE=InnoDB DEFAULT CHARSET=utf8; " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1004', 'Пензиски надоместок по основ на доброволно пензиско осигурување', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1007', 'Доход кој подлежи на одданочување со ПДД - регрес', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1008', 'Други примања на вработени лица кои подлежат на оданочување', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1009', 'Доход кој не подлежи на оданочување со ПДД', 'T1', '0', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1010', 'Примања на членови на органите на управување и на органите на надзор во трговските друштва', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1011', 'Примања на фукционери, пратеници, советници и други носители  на јавни фукции', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1012', 'Надоместоци за работа на судии поротници, вешти лица и  стечајни управници кои немаат  својство на вработени лица', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1013', 'Надоместоци на членови на  МАНУ', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1014', 'Примања по основ на извршени консултантски услуги', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1015', 'Примања по основ на извршени интелектуални услуги', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1016', 'Примања по основ на други извршени повремени или привремени услуги', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1017', 'Примања на професионални спортисти ( премии, трансфери)', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1018', 'Придонеси во доброволен пензиски фонд уплатени од ПЛ или СВД', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('1019', 'Пензиски надоместок по основ на задолжително капитално финансиско осигурување', 'T1', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('3001', 'за вајарски дела, таписерии, керамопластика, уметничка керамика и витраж', 'T3', '10', '50'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('3002', 'за уметничка фотографија, ѕидно сликарство и сликарство во простор во техниките: фреска, графика, мозаик, интарзија, емајл, интарзирани и емајлирани предмети, костимографија, модно креаторство и уметничка обработка на текстил (ткаен текстил, печатен текст', 'T3', '10', '40'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('3003', 'за научни, стручни и публицистички дела, изведување уметнички дела во областа на сериозната музика, балетот, операта и театарското и филмското актерство, за рецитирање,снимање филмови и идејни скици за таписерија и идејни скици за костимографија;', 'T3', '10', '30'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('3004', 'за преводи, предавања и слични интелектуални творби, изведување естрадни програми на забавна и народна музика како и за други авторски дела и предмети на сродни права кои не се наведени во овој член', 'T3', '10', '20'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('3005', 'Доход од авторски права кој го остварува наследник или носител на авторски и сродни права ', 'T3', '0', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('4001', 'Доход од лековити билки и шумски  плодови', 'T4', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('4002', 'Доход од сопствени земјоделски производи', 'T4', '10', '80'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('5001', 'Доход од права од индустриска сопственост', 'T5', '10', '10'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('5002', 'Доход од права од индустриска сопственост кој го остварува наследник', 'T5', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('6001', 'Доход од закуп, освен од издавање на опремени станбени и деловни простории', 'T6', '10', '10'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('6002', 'Доход од закуп на опремени станбени и деловни простории', 'T6', '10', '15'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('7001', 'Дивиденди и друг доход остварени со учество во добивката', 'T7', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('7002', 'Камати од заеми', 'T7', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('7004', 'Камати од хартии од вредност', 'T7', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('7005', 'Друг доход од хартии од вредност или финансиски инструменти', 'T7', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('9001', 'Добивки од посебни игри на среќа, освен од обложувалница', 'T9', '15', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('9002', 'Добивки од игри на среќа во обложувалница', 'T9', '15', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('9003', 'Добивки од општи игри на среќа за кои не се наплатува ПДД', 'T9', '15', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('9004', 'Добивки од посебни игри на среќа на неидентификувани нерезиденти', 'T9', '15', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('10001', 'Премијата за осигурување живот уплатена од правно лице или обврзник кој остварува доход од самостојна дејност', 'T10', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('10002', 'Премијата за неживотно осигурување уплатена од правно лице или обврзник кој остварува доход од самостојна дејност, освен премијата која е ослободена од оданочување согласно членот 12 точка 34) од овој закон; ', 'T10', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('10003', 'Исплатената осигурана сума ', 'T10', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('11001', 'Доход од откуп на корисен цврст отпад', 'T11', '15', '50'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('11002', 'Друг доход', 'T11', '10', '0'); " &
" INSERT INTO `plt_epdd_sub_2019` VALUES ('11003', 'Други лични примања на невработени лица', 'T11', '10', '0'); "


            Dim cmd As MySqlCommand
            Dim conn As MySqlConnection
            Dim str_connection_NS As String

            ' This uses its own connection string from My.Settings rather than sqlserver, because
            ' the batch selects the jalvelix_system schema itself.
            str_connection_NS = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;"
            conn = New MySqlConnection(str_connection_NS)
            cmd = New MySqlCommand(sql_code, conn)
            conn.Open()

            ' The inner Finally closes the connection whether or not the batch fails, and the
            ' outer Catch then shows the error.
            Try
            cmd.ExecuteNonQuery()
            Finally
            conn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#Region "Eventet e kontrolave"
    ''' <summary>
    ''' On a firm selection, reads that firm's tax number, email, phone and four account fields,
    ''' fills the contact boxes and account list, then reloads the employee combo.
    ''' </summary>
    Private Sub C_firma_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles C_firma.RowSelected

        '--------------------------ZIROSMETKA------------------------
        Dim qSQL As String ''Create the string command
        ' \\ Deklarimi i tabeles #TableName#
        qSQL = " SELECT plt_firma.Firma_EDB, plt_firma.Firma_email, plt_firma.Firma_Tel, plt_firma.Firma_Ziro1, plt_firma.Firma_Ziro3, "
        ' The account columns come back as Ziro1, Ziro3, Ziro2, Ziro4, and that is the order they
        ' are added to C_zirosmetka below.
        qSQL = qSQL & "plt_firma.Firma_Ziro2, plt_firma.Firma_Ziro4 FROM plt_firma WHERE plt_firma.Firma_ID = @firma_id"

        Dim myDatSet01 As New DataTable
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)
            da.SelectCommand.Parameters.AddWithValue("@firma_id", C_firma.Value)
            da.Fill(myDatSet01)
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
        ' \\Final------------------------------------------------------------
        If myDatSet01.Rows.Count = 1 Then

            ' The account list is cleared before refilling so accounts of the previous firm do not
            ' remain.
            C_zirosmetka.Items.Clear()
            C_zirosmetka.Text = ""
            t_edb.Text = myDatSet01.Rows(0)(0)
            t_email.Text = NotNull(myDatSet01.Rows(0)(1), "")
            t_konttel.Text = myDatSet01.Rows(0)(2)

            '--------------ZiroSmetki--------------3
            If NotNull(myDatSet01.Rows(0)(3), "") = "" Then
            Else
                ' An account is added only when NotNull with an empty default is not empty, so a
                ' firm with two filled fields gets two items.
                C_zirosmetka.Items.Add(myDatSet01.Rows(0)(3))
            End If

            If NotNull(myDatSet01.Rows(0)(4), "") = "" Then
            Else
                C_zirosmetka.Items.Add(myDatSet01.Rows(0)(4))
            End If

            If NotNull(myDatSet01.Rows(0)(5), "") = "" Then
            Else
                C_zirosmetka.Items.Add(myDatSet01.Rows(0)(5))
            End If

            If NotNull(myDatSet01.Rows(0)(6), "") = "" Then
            Else
                C_zirosmetka.Items.Add(myDatSet01.Rows(0)(6))
            End If

            ' The first account found is preselected; with none, the list stays empty and its text
            ' stays cleared.
            If C_zirosmetka.Items.Count > 0 Then
                C_zirosmetka.Value = C_zirosmetka.Items(0)
            End If

            ' chk_Vraboteni decides whether the employee list is loaded with this firm's id or
            ' with 0.
            If chk_Vraboteni.Checked = True Then
                mbush_c_embg(C_firma.Value)
            Else
                mbush_c_embg(0)
            End If


        End If
    End Sub


    ''' <summary>
    ''' On an employee selection, fills name, municipality, account and gross pay from that person's
    ''' current record in plt_vraboteni.
    ''' </summary>
    Private Sub c_embg_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles c_embg.RowSelected
        Dim qSQL As String
        ' Only rows with no Vrb_Data_Prestanok count, and GROUP BY on Vrb_EMBG merges several such
        ' rows for one EMBG into one, so the Count = 1 test below passes whenever any matching
        ' record exists.
        qSQL = " SELECT plt_vraboteni.Vrb_Emri, plt_vraboteni.Vrb_Mbiemri, plt_vraboteni.Vrb_Opstina, plt_vraboteni.Vrb_Smetka, plt_vraboteni.Vrb_F_Bruto_Plata " & _
               "FROM plt_vraboteni WHERE plt_vraboteni.Vrb_EMBG = @embg  AND plt_vraboteni.Vrb_Data_Prestanok is null GROUP BY plt_vraboteni.Vrb_EMBG"

        Dim myDatSet01 As New DataTable
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Try

            conn = New MySqlConnection(sqlserver)
            conn.Open()

            cmd = New MySqlCommand

            myDatSet01.Clear()
            da = New MySqlDataAdapter(qSQL, conn)
            da.SelectCommand.Parameters.AddWithValue("@embg", c_embg.Value)
            da.Fill(myDatSet01)
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
        If myDatSet01.Rows.Count = 1 Then
            t_ime.Text = myDatSet01.Rows(0)(0)
            t_prezime.Text = myDatSet01.Rows(0)(1)
            ' Setting c_opstina.Value works only if mbush_c_opstina has already bound the
            ' municipality list, which Load does before any selection.
            c_opstina.Value = myDatSet01.Rows(0)(2)
            t_trans_smet.Text = myDatSet01.Rows(0)(3)
            t_bruto.Value = myDatSet01.Rows(0)(4)
            ' The same fixed value is set for every employee selected here.
            c_nacinisp.Value = "00001"
        End If

    End Sub

    ''' <summary>
    ''' Reloads the subtypes for the chosen tax type, reading the 2019 table when c_datado is after
    ''' 2018-12-31; for example an end date of 2019-01-01 reads plt_epdd_sub_2019, and 2018-12-31
    ''' reads plt_epdd_sub.
    ''' </summary>
    Private Sub c_pdd_tip_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles c_pdd_tip.RowSelected
        c_subtip.Value = Nothing

        Dim dataDotric As DateTime = c_datado.Value
        If dataDotric > New Date(2018, 12, 31) Then
            mbush_c_subtip_PDD_2019(c_pdd_tip.Value)
        Else
            mbush_c_subtip_PDD(c_pdd_tip.Value)
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Splits t_bruto into the tax, net and exempt parts from a tax percentage and an exemption
    ''' percentage. Example: gross 10000, tax 10, exemption 50 gives base 5000, tax 500, net 9500
    ''' and odbit 5000. With exemption 0 the base is the whole gross; with 100 the tax is 0 and net
    ''' equals gross.
    ''' </summary>
    Public Sub _BoneMatematiken_Bruto(ByVal PDD_Posto As Double, ByVal PDD_Oslob_Posto As Double)

        Dim _bruto As Double = 0.0
        Dim _BrutoBaza As Double = 0.0
        Dim _Neto As Double

        Dim _Osloboduvanje As Double = 0.0
        Dim _PDD_Bez_Oslobodenje As Double = 0.0

        _Neto = 0.0

        _bruto = t_bruto.Value


        ' The exempt share is taken off before the tax is worked out, so only the remaining base
        ' is taxed.
        _BrutoBaza = rumb(_bruto - ((PDD_Oslob_Posto / 100) * _bruto)) 'ne vazi za prenamenski tip
        _PDD_Bez_Oslobodenje = rumb((PDD_Posto / 100) * _BrutoBaza)

        ' Net is gross minus the tax alone; the exempt part is not subtracted, because it was only
        ' left out of the taxed base.
        _Neto = rumb(_bruto - _PDD_Bez_Oslobodenje)
        ' Not passed through rumb, so odbit is the exact difference between the gross and the base
        ' rounded above.
        _Osloboduvanje = _bruto - _BrutoBaza 'iznosot na koj e namalena da ne secura pdd na firmata

        t_pdd.Value = _PDD_Bez_Oslobodenje
        t_neto.Value = _Neto
        t_odbit.Value = _Osloboduvanje
    End Sub

End Class
