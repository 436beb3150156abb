Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

Partial Public Class plt_Vraboteni_Pres_det
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection string used by the three rebuild methods and by every fill method except
    ''' mbush_c_opstina.
    ''' </summary>
    Private sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"


    ''' <summary>
    ''' Drops and recreates plt_vid_staz from the fixed list below, so any rows added to it by other
    ''' means are lost each time this runs.
    ''' </summary>
    Public Sub Rregullo_Baza_PLT_VID_STAZ()
        Dim commandString As String

        ' Foreign key checks are switched off for this session first, so the DROP goes through
        ' even when other tables reference plt_vid_staz.
        commandString = " SET FOREIGN_KEY_CHECKS=0; " _
                        & " DROP TABLE IF EXISTS  `plt_vid_staz`; " _
                        & "CREATE TABLE `plt_vid_staz` ( " _
                        & " `Staz_ID` varchar(4) NOT NULL, " _
                        & "`Staz_Ime` varchar(250) DEFAULT NULL, " _
                        & "PRIMARY KEY (`Staz_ID`) " _
                        & ") ENGINE=InnoDB DEFAULT CHARSET=utf8; " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0041', 'Работа подолга од полно работно време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0042', 'Време поминато во истражен затвор до 30 дена'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0043', 'Време поминато на издржување казна затвор до 30 дена'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0044', 'Време поминато во штрајк организиран согласно законските прописи'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0045', 'Време поминато на принуден одмор во согласност со законските пропис'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0046', 'Време за кое на обврзникот му се исплаќа зголемена плата остварена по основ на иновација, рационализација и други видови на'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0047', 'Време поминато во работен однос со неполно работно време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0048', 'Време поминато во работен однос со скратено работно време кое е изедначено со полното работно време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0049', 'Изедначување на полното работно време на осигурениците кои работат во смени, но не пократко од 32 часа во неделата, со оние работници кои работат со полно работно време, но не во смени, односно'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0050', 'Работа со полно работно време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0055', 'Време поминато на работа во странство на државјанин на Република Македонија, кој засновал работен однос кај работодавец кој'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0057', 'скратено работно време за вработени по член 121 од ЗРО'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0065', 'Време поминато на сезонски работи кое се пресметува како полно работно време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0067', 'Време поминато на професонална рехабилитација, односно преквалификација или доквалификација на која бил упатен инвалидот на трудот'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0068', 'прераспределба на работното време'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0072', 'Време поминато во задолжително осигурување на работниците упатени на школување, студии, стручно усовршување и специјализација'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('0089', 'Скратено работно време поради нега на потешко хендикепирано дете'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('2222', 'Практикант - Лице вон работен однос во случај на настанување на инвалидност и телесно оштетување'); " _
                        & " INSERT INTO `plt_vid_staz` VALUES ('6666', 'Лице практикант со неполно работно време. '); "


        Dim myConn1 As MySqlConnection
        Dim myCmd1 As New MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            With myCmd1
                .CommandText = commandString
                .Connection = myConn1
                ' The whole semicolon-separated batch goes out in one ExecuteNonQuery. MySQL
                ' commits the DROP and CREATE at once, so a failure partway can leave the table
                ' empty or only partly filled.
                .ExecuteNonQuery()
            End With
            myConn1.Close()
        Catch ex As Exception
            ' The error is only shown, not rethrown, so the caller carries on without knowing
            ' whether the table was rebuilt.
            MsgBox(ex.ToString)
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Drops and recreates plt_vid_vrabdejnost with the fixed activity-kind codes, which
    ''' mbush_c_Vrstadejnost then lists.
    ''' </summary>
    Public Sub Rregullo_Baza_VrstDejn()
        Dim commandString As String

        ' As in the service-kind rebuild, foreign key checks are turned off first so the DROP is
        ' not blocked by referencing tables. Codes are 3-character text with leading zeros ('001',
        ' '015') to fit varchar(3).
        commandString = " SET FOREIGN_KEY_CHECKS=0; " _
                        & " DROP TABLE IF EXISTS `plt_vid_vrabdejnost`; " _
                      & "CREATE TABLE `plt_vid_vrabdejnost` ( " _
                      & "`vrb_dejnost_ID` varchar(3) NOT NULL, " _
                      & "`vrb_dejnost_Ime` varchar(250) DEFAULT NULL, " _
                      & "PRIMARY KEY (`vrb_dejnost_ID`) " _
                      & ") ENGINE=InnoDB DEFAULT CHARSET=utf8; " _
                      & " INSERT INTO `plt_vid_vrabdejnost` VALUES ('001', 'Обврзник самовработено лице кој не е обврзник за плаќање na придонес за вработување и ПДД го пресметува и плаќа по решение на УЈП'); " _
                      & " INSERT INTO `plt_vid_vrabdejnost` VALUES ('015', 'Деташирани работници'); " _
                      & " INSERT INTO `plt_vid_vrabdejnost` VALUES ('050', 'Вработено лице кај самостоен вршител на дејност'); " _
                      & " INSERT INTO `plt_vid_vrabdejnost` VALUES ('060', 'Самовработено лице (интелектуална дејност) кое дејноста ја започнува во тековната година'); " _
                      & " INSERT INTO `plt_vid_vrabdejnost` VALUES ('123', 'Пресметка за дополнителна работа по член 121'); "

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As New MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()

            With myCmd1
                .CommandText = commandString
                .Connection = myConn1
                .ExecuteNonQuery()
            End With

            myConn1.Close()
        Catch ex As Exception
            ' Shown and swallowed like the other rebuilds, so the table may already be dropped
            ' when this message appears.
            MsgBox(ex.ToString)
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds plt_vid_organ, the table both c_pddOrgan and C_BolOrgan read. Running this changes
    ''' the list in both combos.
    ''' </summary>
    Public Sub Rregullo_Baza_Oslob()
        Dim commandString As String

        ' This batch does not set FOREIGN_KEY_CHECKS=0, so the DROP is subject to whatever foreign
        ' key setting the session has.
        commandString = " DROP TABLE IF EXISTS `plt_vid_organ`; " _
                    & "CREATE TABLE `plt_vid_organ` (  " _
                    & " `Nad_Organ_ID` varchar(3) NOT NULL,  " _
                    & " `Nad_Organ_Ime` varchar(250) DEFAULT NULL,  " _
                    & " PRIMARY KEY (`Nad_Organ_ID`) " _
                    & ") ENGINE=InnoDB DEFAULT CHARSET=utf8;  " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('128', 'Надоместок на плата за боледување што го исплатува ФЗОМ во висина од 100% (породилно отсуство, повреда на работа, професионална болест и др.)'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('129', 'Надоместок на плата за боледување што го исплатува ФЗОМ (50% породилно отсуство и 100% плата од работодавец согласно член 64 став 2 од ЗРО)'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('130', 'Надоместок на плата поради работа со скратено работно време што го исплатува (ФПИОМ) во висина од 100%'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('131', 'Надоместок на плата поради работа со скратено работно време што го исплатува (ФПИОМ) во висина од 85%'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('132', 'Надоместок на плата поради скратено работно време за нега на хендикепирано дете (Центар за социјална работа)'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('133', 'Надоместок на плата поради помала плата на друго работно место (ФПИОМ)'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('240', 'Субвенционирање на придонес за здравствено осигурување за вработени помлади од 27 години.'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('242', 'за лицето до 29 години возраст за кое на работодавачот му е утврдено право на ослободување од плаќање на придонеси'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('243', 'за лица кој е ослободен од плаќање на ПДД со член 98 од Законот за враб. воедно е до 29 години возраст и на работодавачот му е утврдено право на ослоб. од плаќање на придонеси по тој основ.'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('244', 'Придонес за ПИО и ослободување од ПДД за лице вработено во заштитно друштво кои не се инвалидни лица и инвалиди на трудот финансирани од Министерство за финансии'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('245', 'Ослободување од плаќање на персоналниот данок на доход според член 98 од Законот за вработување и осигурување во случај на невработеност'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('246', 'Ослободување од плаќање на персонален данок за обврзници кои припаѓаат на Технолошки зони'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('247', 'Придонес финансиран од Министерство за финансии за вработени инвалидни лица според член 2 став 1 од Законот за вработување на инвалидни лица'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('351', 'Обврзник кој има престанок на работен однос во неработен ден (сабота). Доколку осигуреникот има престанок на работен однос во неработен ден'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('301', 'невработено лице до 35 години возраст'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('302', 'невработено лице на возраст од 35 до 50 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('303', 'невработено лице на возраст над 50 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('304', 'невработено лице на возраст над 58 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('305', 'невработено лице со социјален ризик'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('311', 'МВ - 2 невработено лице до 35 години возраст'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('312', 'МВ - 2 невработено лице на возраст од 35 до 50 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('313', 'МВ - 2 невработено лице на возраст над 50 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('314', 'МВ - 2 невработено лице на возраст над 58 години'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('315', 'МВ - 2 невработено лице со социјален ризик'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('401', 'Финансиска помош за работодавачите за исплата на плата'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('400', 'Дополнително пријавување на вработен'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('404', 'Субвенционирањето на придонесите за зголемувањето на платите'); " _
                    & " INSERT INTO `plt_vid_organ` VALUES ('405', 'Субвенционирањето на придонесите за зголемувањето на платите'); "

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As New MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            With myCmd1
                .CommandText = commandString
                .Connection = myConn1
                .ExecuteNonQuery()
            End With
            myConn1.Close()
        Catch ex As Exception
            ' Only reported to the user, so callers cannot tell a failed rebuild from a successful
            ' one.
            MsgBox(ex.ToString)
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Closes the dialog. Nothing is saved here.
    ''' </summary>
    Private Sub btn_izlez_Click(sender As System.Object, e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the municipality combo. Unlike the other fill methods, this one does not use
    ''' sqlserver. It builds its own connection to the jalvelix_system database from My.Settings.
    ''' </summary>
    Public Sub mbush_c_opstina()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        commandString = "SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime , CONCAT(plt_opstina.Opstina_ID, ' - ',plt_opstina.Opstina_Ime) as EMRI FROM plt_opstina ORDER BY plt_opstina.Opstina_ID ASC "
        ' Server, user and password come from the application settings. Persist Security Info=True
        ' keeps the password readable in the connection's ConnectionString after it opens.
        Dim myConnectionString As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            myConn1 = New MySqlConnection(myConnectionString)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            ' The result lands in table "TABELA". If the query throws, the message is shown and
            ' the combo is left unbound.
            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.C_opstina.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.C_opstina.DataMember = ""
        'dadeno e lavoto 
        Me.C_opstina.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.C_opstina.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The stored value is the municipality ID, while the text shown is EMRI.
        Me.C_opstina.ValueMember = "Opstina_ID"
        ' EMRI is built as ID, " - ", name. For example, ID '0050' with name 'Работа со полно
        ' работно време' shows as "0050 - Работа со полно работно време".
        Me.C_opstina.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.C_opstina.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.C_opstina.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Columns are hidden by position, so the SELECT must keep its order of ID, name, EMRI.
        ' Only EMRI stays visible, 450 pixels wide.
        Me.C_opstina.DisplayLayout.Bands(0).Columns(1).Hidden = True
        'desno arovo se odreduva dolzinata
        Me.C_opstina.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.C_opstina.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.C_opstina.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Fills c_VidStaz from plt_vid_staz, the table rebuilt by Rregullo_Baza_PLT_VID_STAZ.
    ''' </summary>
    Public Sub mbush_c_vidStaz()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        ' The sort is on a varchar key. It matches numeric order only while all codes keep the
        ' same 4-character width.
        commandString = "SELECT plt_vid_staz.Staz_ID, plt_vid_staz.Staz_Ime , CONCAT(plt_vid_staz.Staz_ID, ' - ',plt_vid_staz.Staz_Ime) as EMRI FROM plt_vid_staz ORDER BY plt_vid_staz.Staz_ID ASC "
        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            ' Reads through the sqlserver connection string, the same one the rebuild methods
            ' write through.
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.c_VidStaz.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.c_VidStaz.DataMember = ""
        'dadeno e lavoto 
        Me.c_VidStaz.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.c_VidStaz.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The combo's value is Staz_ID as text, so '0041' is returned with its leading zeros.
        Me.c_VidStaz.ValueMember = "Staz_ID"
        Me.c_VidStaz.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.c_VidStaz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.c_VidStaz.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Columns 0 and 1 are the ID and the name from the SELECT. Reordering the query columns
        ' would hide the wrong ones.
        Me.c_VidStaz.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_VidStaz.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.c_VidStaz.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.c_VidStaz.MaxDropDownItems = 20


    End Sub

    ''' <summary>
    ''' Fills c_VrstaDejnost from plt_vid_vrabdejnost, the table rebuilt by Rregullo_Baza_VrstDejn.
    ''' </summary>
    Public Sub mbush_c_Vrstadejnost()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        ' The codes are fixed 3-character text, so ascending string order equals numeric order.
        commandString = "SELECT vrb_dejnost_ID, vrb_dejnost_Ime , CONCAT(vrb_dejnost_ID, ' - ',vrb_dejnost_Ime) as EMRI FROM plt_vid_vrabdejnost ORDER BY vrb_dejnost_ID ASC "
        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.c_VrstaDejnost.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.c_VrstaDejnost.DataMember = ""
        'dadeno e lavoto 
        Me.c_VrstaDejnost.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.c_VrstaDejnost.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The combo's value is the 3-character code, for example '015'.
        Me.c_VrstaDejnost.ValueMember = "vrb_dejnost_ID"
        Me.c_VrstaDejnost.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.c_VrstaDejnost.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.c_VrstaDejnost.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Position-based hiding relies on the SELECT order of ID, name, EMRI.
        Me.c_VrstaDejnost.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_VrstaDejnost.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.c_VrstaDejnost.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.c_VrstaDejnost.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Fills c_pddOrgan from plt_vid_organ. It runs the same query as mbush_c_BolOrgan, so both
    ''' combos always offer the same codes.
    ''' </summary>
    Public Sub mbush_c_pddOrgan()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        ' Sorting puts '301' ahead of '351' and '400' ahead of '401', whatever order
        ' Rregullo_Baza_Oslob inserted them in.
        commandString = "SELECT Nad_Organ_ID, Nad_Organ_Ime , CONCAT(Nad_Organ_ID, ' - ',Nad_Organ_Ime) as EMRI FROM plt_vid_organ ORDER BY Nad_Organ_ID ASC "
        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.c_pddOrgan.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.c_pddOrgan.DataMember = ""
        'dadeno e lavoto 
        Me.c_pddOrgan.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.c_pddOrgan.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The combo's value is Nad_Organ_ID. Codes '404' and '405' show the same name and differ
        ' only in the ID prefix of EMRI.
        Me.c_pddOrgan.ValueMember = "Nad_Organ_ID"
        Me.c_pddOrgan.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.c_pddOrgan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.c_pddOrgan.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Position-based hiding relies on the SELECT order of ID, name, EMRI.
        Me.c_pddOrgan.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_pddOrgan.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.c_pddOrgan.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.c_pddOrgan.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Fills C_BolOrgan from the same plt_vid_organ list that c_pddOrgan uses.
    ''' </summary>
    Public Sub mbush_c_BolOrgan()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        ' Same query as mbush_c_pddOrgan. Changing one without the other makes the two combos list
        ' different codes.
        commandString = "SELECT Nad_Organ_ID, Nad_Organ_Ime , CONCAT(Nad_Organ_ID, ' - ',Nad_Organ_Ime) as EMRI FROM plt_vid_organ ORDER BY Nad_Organ_ID ASC "
        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.C_BolOrgan.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.C_BolOrgan.DataMember = ""
        'dadeno e lavoto 
        Me.C_BolOrgan.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.C_BolOrgan.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The value is Nad_Organ_ID, the same key c_pddOrgan returns for the same row.
        Me.C_BolOrgan.ValueMember = "Nad_Organ_ID"
        Me.C_BolOrgan.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.C_BolOrgan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.C_BolOrgan.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Position-based hiding relies on the SELECT order of ID, name, EMRI.
        Me.C_BolOrgan.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.C_BolOrgan.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.C_BolOrgan.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.C_BolOrgan.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Fills c_oznakaZO from plt_oznaka_zo. None of the rebuild methods here touch that table.
    ''' </summary>
    Public Sub mbush_c_OznakaZO()

        'kodot ovoj e copy paste vo slucaj da se menuva da se vodi predvid 
        'dim i drugi komboa ne samo eden !!!!! i taka komentirano napisuvam, da se naumi ova da se pogleda
        'napisuvam ovoj komentar zosto vo vtora verzija i na istiot project, go zabaraviv ova zashto ne raboteshe

        Dim commandString As String
        Dim DBDataAdapter As MySqlDataAdapter

        ' Sorted by Oznaka_ZO, with the same ID, name, EMRI column order the layout code below
        ' depends on.
        commandString = "SELECT plt_oznaka_zo.Oznaka_ZO, plt_oznaka_zo.Oznaka_Zo_Ime , CONCAT(plt_oznaka_zo.Oznaka_ZO, ' - ',plt_oznaka_zo.Oznaka_Zo_Ime) as EMRI FROM plt_oznaka_zo ORDER BY plt_oznaka_zo.Oznaka_ZO ASC "
        Dim ds = New DataSet

        Dim myConn1 As MySqlConnection
        Dim myCmd1 As MySqlCommand

        Try
            myConn1 = New MySqlConnection(sqlserver)
            myConn1.Open()
            myCmd1 = New MySqlCommand

            ds.Clear()
            DBDataAdapter = New MySqlDataAdapter(commandString, myConn1)

            DBDataAdapter.Fill(ds, "TABELA")
            myConn1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn1 IsNot Nothing Then myConn1.Close()
        End Try

        'inicializiram dataset kade sto si go naveduvam komboto . datasource
        Me.c_oznakaZO.DataSource = ds

        'dadeno e za slucaj da e pogolem dataset da naveduvame ovde ime od dataset,
        'posle tuka mozi da se deklariraat drugi ne samo ovie 
        Me.c_oznakaZO.DataMember = ""
        'dadeno e lavoto 
        Me.c_oznakaZO.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        'tuka go stavam vo row-layout staticno kako sto e vo action-i , isto e i kaj infragistics verzija , vo nivnoto movie se objasnuva ova stoi kako za primer
        Me.c_oznakaZO.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The combo's value is Oznaka_ZO, while the text shown is EMRI.
        Me.c_oznakaZO.ValueMember = "Oznaka_ZO"
        Me.c_oznakaZO.DisplayMember = "EMRI"
        'displeijot da bide celata rechenica
        Me.c_oznakaZO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        'ovie grids se za da se vidi kako lavo nanadesno se stavani zaglavija kraj rubrikite ili go sobira
        Me.c_oznakaZO.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Position-based hiding relies on the SELECT order of ID, name, EMRI.
        Me.c_oznakaZO.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_oznakaZO.DisplayLayout.Bands(0).Columns(2).Width = 450
        'lavo desno gore se fiksiraat celiite imenata caption e za imiinjata vo grid
        Me.c_oznakaZO.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        '20 vidlivi promenlivi
        Me.c_oznakaZO.MaxDropDownItems = 20


    End Sub

End Class
