' Backs a data-entry form whose Load handler first rebuilds three MySQL code tables by dropping
' them and recreating them with fixed rows, then fills the form's combo boxes and finally its
' grid. The three rebuild methods share one pattern: one SQL batch, run once with ExecuteNonQuery
' on a fresh connection built from the sqlserver connection string. mbush_c_firmi reads company
' rows into a DataSet and binds them to the C_firma combo, with the ID as the value and the name
' shown. Each method catches its own exceptions and shows them in a message box, so the Load
' sequence goes on after a failed step.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Partial Public Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents fields let handlers in this class attach to control events with Handles
    ''' clauses, as btn_izlez_Click does further down.
    ''' </summary>
    Friend WithEvents c_BolDataOD As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents c_BolDataDO As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C_BolOrgan As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C_funkcija As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents C_pol As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents C_Skola As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents C_vidRabOdnos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents c_nacional As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents t_stazGod As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_StazMeseci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_procent As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents c_oznakaZO As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_copy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_embg As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chk_Pres_OD_Bruto As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_vrab As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' The order matters: the lookup tables are rebuilt before any combo is filled, so the combos
    ''' read the freshly inserted code rows and not an older copy.
    ''' </summary>
    Private Sub plt_Vraboteni_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each Rregullo_Baza_* call drops its table, so on every opening of this form any rows
        ' added to these tables elsewhere are replaced by the fixed list in the code.
        Rregullo_Baza_VrstDejn()
        Rregullo_Baza_Oslob()
        Rregullo_Baza_PLT_VID_STAZ()
        ' The combo fillers run one after another on separate connections; an error in one is
        ' shown in a message box and does not stop the rest.
        mbush_c_firmi()
        mbush_c_BolOrgan()
        mbush_c_opstina()
        mbush_c_pddOrgan()
        mbush_c_vidStaz()
        mbush_c_Vrstadejnost()
        mbush_c_OznakaZO()
        ' The grid is filled last, after every combo has its data source.
        mbush_DG(0)
    End Sub
    ''' <summary>
    ''' Rebuilds the plt_vid_vrabdejnost code table from scratch with five fixed rows, on its own
    ''' connection, and reports any error in a message box without rethrowing.
    ''' </summary>
    Public Sub Rregullo_Baza_VrstDejn()
        Dim SS As String

        ' FOREIGN_KEY_CHECKS=0 is a session setting, so it lets the DROP go through even if
        ' another table references this one, and it lasts only for this connection, which is
        ' disposed at the end. The IDs are varchar(3) text, so codes such as '001' keep their
        ' leading zeros.
        SS = " SET FOREIGN_KEY_CHECKS=0; " & _
              " DROP TABLE IF EXISTS `plt_vid_vrabdejnost`;" & _
              " CREATE TABLE `plt_vid_vrabdejnost` (" & _
              " `vrb_dejnost_ID` varchar(3) NOT NULL," & _
              " `vrb_dejnost_Ime` varchar(250) DEFAULT NULL," & _
              " PRIMARY KEY (`vrb_dejnost_ID`)" & _
              " ) ENGINE=InnoDB DEFAULT CHARSET=utf8; " & _
              " INSERT INTO `plt_vid_vrabdejnost` VALUES ('001', 'Обврзник самовработено лице кој не е обврзник за плаќање na придонес за вработување и ПДД го пресметува и плаќа по решение на УЈП'); " & _
              " INSERT INTO `plt_vid_vrabdejnost` VALUES ('015', 'Деташирани работници'); " & _
              " INSERT INTO `plt_vid_vrabdejnost` VALUES ('050', 'Вработено лице кај самостоен вршител на дејност'); " & _
              " INSERT INTO `plt_vid_vrabdejnost` VALUES ('060', 'Самовработено лице (интелектуална дејност) кое дејноста ја започнува во тековната година'); " & _
              " INSERT INTO `plt_vid_vrabdejnost` VALUES ('123', 'Пресметка за дополнителна работа по член 121'); "


        Dim cmd As New MySqlCommand
        Dim SQLConn As MySqlConnection = Nothing

        Try

            ' A new connection per call means the session settings in the batch never leak into
            ' other commands.
            SQLConn = New MySqlConnection(sqlserver)
            SQLConn.Open()
            With cmd
                .CommandText = SS
                .Connection = SQLConn
                ' All statements in SS run as one batch; if one fails, the statements before it
                ' stay applied, because DROP and CREATE TABLE commit implicitly in MySQL and no
                ' transaction wraps the batch.
                .ExecuteNonQuery()
            End With
            SQLConn.Close()

        Catch ex As Exception
            ' The error is only shown, not rethrown, so plt_vid_Vraboteni_Load moves on to the
            ' next step.
            MsgBox(ex.ToString)
        Finally
            ' Dispose runs whether or not Open or the batch threw; the null check covers the case
            ' where the MySqlConnection constructor itself failed.
            If SQLConn IsNot Nothing Then SQLConn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same drop-and-recreate pattern for plt_vid_staz, with the same connection handling and error
    ''' reporting as the method above.
    ''' </summary>
    Public Sub Rregullo_Baza_PLT_VID_STAZ()

        Dim SS As String

        ' Staz_ID is varchar(4), so codes are four-character text such as '0041' or '6666'. The
        ' primary key would reject a repeated code, and every code in this list is distinct.
        SS = " SET FOREIGN_KEY_CHECKS=0; " & _
              " DROP TABLE IF EXISTS  `plt_vid_staz`;" & _
              " CREATE TABLE `plt_vid_staz` (" & _
              "  `Staz_ID` varchar(4) NOT NULL, " & _
              "`Staz_Ime` varchar(250) DEFAULT NULL," & _
              " PRIMARY KEY (`Staz_ID`) " & _
              ") ENGINE=InnoDB DEFAULT CHARSET=utf8; " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0041', 'Работа подолга од полно работно време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0042', 'Време поминато во истражен затвор до 30 дена'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0043', 'Време поминато на издржување казна затвор до 30 дена'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0044', 'Време поминато во штрајк организиран согласно законските прописи'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0045', 'Време поминато на принуден одмор во согласност со законските пропис'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0046', 'Време за кое на обврзникот му се исплаќа зголемена плата остварена по основ на иновација, рационализација и други видови на'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0047', 'Време поминато во работен однос со неполно работно време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0048', 'Време поминато во работен однос со скратено работно време кое е изедначено со полното работно време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0049', 'Изедначување на полното работно време на осигурениците кои работат во смени, но не пократко од 32 часа во неделата, со оние работници кои работат со полно работно време, но не во смени, односно'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0050', 'Работа со полно работно време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0055', 'Време поминато на работа во странство на државјанин на Република Македонија, кој засновал работен однос кај работодавец кој'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0057', 'скратено работно време за вработени по член 121 од ЗРО'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0065', 'Време поминато на сезонски работи кое се пресметува како полно работно време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0067', 'Време поминато на професонална рехабилитација, односно преквалификација или доквалификација на која бил упатен инвалидот на трудот'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0068', 'прераспределба на работното време'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0072', 'Време поминато во задолжително осигурување на работниците упатени на школување, студии, стручно усовршување и специјализација'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('0089', 'Скратено работно време поради нега на потешко хендикепирано дете'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('2222', 'Практикант - Лице вон работен однос во случај на настанување на инвалидност и телесно оштетување'); " & _
              " INSERT INTO `plt_vid_staz` VALUES ('6666', 'Лице практикант со неполно работно време. '); "


        Dim cmd As New MySqlCommand
        Dim SQLConn As MySqlConnection = Nothing

        Try

            SQLConn = New MySqlConnection(sqlserver)
            SQLConn.Open()
            With cmd
                .CommandText = SS
                .Connection = SQLConn
                .ExecuteNonQuery()
            End With
            SQLConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If SQLConn IsNot Nothing Then SQLConn.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same rebuild pattern for plt_vid_organ, the table of three-character codes.
    ''' </summary>
    Public Sub Rregullo_Baza_Oslob()

        Dim SS As String

        ' The rows are not in code order ('351' comes before '301', '401' before '400'); with a
        ' primary key on Nad_Organ_ID, each insert only has to be unique, and all listed codes
        ' are.
        SS = " DROP TABLE IF EXISTS `plt_vid_organ`;" & _
              " CREATE TABLE `plt_vid_organ` ( " & _
              "  `Nad_Organ_ID` varchar(3) NOT NULL, " & _
              "  `Nad_Organ_Ime` varchar(250) DEFAULT NULL, " & _
              "  PRIMARY KEY (`Nad_Organ_ID`) " & _
              ") ENGINE=InnoDB DEFAULT CHARSET=utf8; " & _
              "  INSERT INTO `plt_vid_organ` VALUES ('128', 'Надоместок на плата за боледување што го исплатува ФЗОМ во висина од 100% (породилно отсуство, повреда на работа, професионална болест и др.)'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('129', 'Надоместок на плата за боледување што го исплатува ФЗОМ (50% породилно отсуство и 100% плата од работодавец согласно член 64 став 2 од ЗРО)'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('130', 'Надоместок на плата поради работа со скратено работно време што го исплатува (ФПИОМ) во висина од 100%'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('131', 'Надоместок на плата поради работа со скратено работно време што го исплатува (ФПИОМ) во висина од 85%'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('132', 'Надоместок на плата поради скратено работно време за нега на хендикепирано дете (Центар за социјална работа)'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('133', 'Надоместок на плата поради помала плата на друго работно место (ФПИОМ)'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('240', 'Субвенционирање на придонес за здравствено осигурување за вработени помлади од 27 години.'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('242', 'за лицето до 29 години возраст за кое на работодавачот му е утврдено право на ослободување од плаќање на придонеси'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('243', 'за лица кој е ослободен од плаќање на ПДД со член 98 од Законот за враб. воедно е до 29 години возраст и на работодавачот му е утврдено право на ослоб. од плаќање на придонеси по тој основ.'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('244', 'Придонес за ПИО и ослободување од ПДД за лице вработено во заштитно друштво кои не се инвалидни лица и инвалиди на трудот финансирани од Министерство за финансии'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('245', 'Ослободување од плаќање на персоналниот данок на доход според член 98 од Законот за вработување и осигурување во случај на невработеност'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('246', 'Ослободување од плаќање на персонален данок за обврзници кои припаѓаат на Технолошки зони'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('247', 'Придонес финансиран од Министерство за финансии за вработени инвалидни лица според член 2 став 1 од Законот за вработување на инвалидни лица'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('351', 'Обврзник кој има престанок на работен однос во неработен ден (сабота). Доколку осигуреникот има престанок на работен однос во неработен ден'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('301', 'невработено лице до 35 години возраст'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('302', 'невработено лице на возраст од 35 до 50 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('303', 'невработено лице на возраст над 50 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('304', 'невработено лице на возраст над 58 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('305', 'невработено лице со социјален ризик'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('311', 'МВ - 2 невработено лице до 35 години возраст'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('312', 'МВ - 2 невработено лице на возраст од 35 до 50 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('313', 'МВ - 2 невработено лице на возраст над 50 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('314', 'МВ - 2 невработено лице на возраст над 58 години'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('315', 'МВ - 2 невработено лице со социјален ризик'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('401', 'Финансиска помош за работодавачите за исплата на плата'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('400', 'Дополнително пријавување на вработен'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('404', 'Субвенционирањето на придонесите'); " & _
              " INSERT INTO `plt_vid_organ` VALUES ('405', 'Субвенционирањето на придонесите за зголемувањето на платите'); "

        Dim cmd As New MySqlCommand
        Dim SQLConn As MySqlConnection = Nothing


        Try

            SQLConn = New MySqlConnection(sqlserver)
            SQLConn.Open()
            With cmd
                .CommandText = SS
                .Connection = SQLConn
                .ExecuteNonQuery()
            End With
            SQLConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If SQLConn IsNot Nothing Then SQLConn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads all plt_firma rows sorted by name into a DataSet and binds them to C_firma, so that
    ''' the chosen row's value is the Firma_ID and the text shown is the name.
    ''' </summary>
    Public Sub mbush_c_firmi()
        Dim SS As String

        ' Column order matters: Firma_ID comes first and EMRI second, which is what the Columns(0)
        ' and Columns(1) index settings below rely on.
        SS = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri as EMRI FROM plt_firma ORDER BY plt_firma.Firma_Emri ASC "

        Dim dsUps As New DataSet
        Dim dr As MySqlDataAdapter
        Dim cmd As MySqlCommand
        Dim SQLConn As MySqlConnection = Nothing

        Try

            ' The connection is opened explicitly here, although Fill could open and close it by
            ' itself.
            SQLConn = New MySqlConnection(sqlserver)
            SQLConn.Open()

            cmd = New MySqlCommand
            ' If Fill throws, the error is shown and the binding below is skipped.
            dsUps.Clear()
            dr = New MySqlDataAdapter(SS, SQLConn)
            ' Fill puts the result into a table named "TABELA", the only table in dsUps.
            dr.Fill(dsUps, "TABELA")
            SQLConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Exit Sub inside Catch still runs the Finally block, so the connection is disposed
            ' before leaving.
            Exit Sub
        Finally
            If SQLConn IsNot Nothing Then SQLConn.Dispose()
        End Try

        ' Binding happens only after the connection is disposed; the DataSet holds its own copy of
        ' the rows, so the combo does not need the connection.
        C_firma.DataSource = dsUps
        C_firma.DataMember = ""

        C_firma.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        ' SingleBand with ColumnLayout shows the dropdown as one flat list of rows with no child
        ' bands.
        C_firma.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        ' ValueMember and DisplayMember must match the column names in the SELECT: "Firma_ID" and
        ' the alias "EMRI". Renaming either in the query without changing these lines would break
        ' the binding.
        C_firma.ValueMember = "Firma_ID"
        C_firma.DisplayMember = "EMRI"

        C_firma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Column 0 is Firma_ID, hidden so the dropdown shows only names, yet it still serves as
        ' the value.
        C_firma.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' Column 1 is EMRI; 450 pixels leaves room for long company names, and the header caption
        ' replaces the alias EMRI.
        C_firma.DisplayLayout.Bands(0).Columns(1).Width = 450
        C_firma.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        ' The dropdown shows up to 20 rows at a time and scrolls beyond that.
        C_firma.MaxDropDownItems = 20
        ' The filter object is built on C_firma and the same "EMRI" display column; only its
        ' constructor is called here, and the reference is not kept.
        Dim filter As New IComboFilter(C_firma, "EMRI")
    End Sub
    ''' <summary>
    ''' Closing the form from this button ends it the same way as the window's own close box, so the
    ''' usual closing events fire.
    ''' </summary>
    Private Sub btn_izlez_Click(sender As System.Object, e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
