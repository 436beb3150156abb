' Builds a browse form over the DG grid. Load reads the Par_ properties, which the caller must set
' beforehand. LexoFillimi fills the work-unit, article-group and sales-rep combos from MySQL and
' copies those parameters into the combos and date pickers. Columns of DG are then hidden,
' reordered and relabelled by program type, price setting, UI language and the work unit's account
' prefix, and Load passes the chosen filters to mbush_Fillim and then mbush_Shumen. With Option
' Compare Text, every string equality in this file, such as "KON" or "mk", ignores case.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid

Imports Infragistics.Win

Imports MySql.Data.MySqlClient
Partial Public Class Mat_Zal_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that handlers can attach to them with Handles
    ''' clauses; the grid columns below are reached through DG.Columns by index, not through these
    ''' fields.
    ''' </summary>
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_vkup_kolicina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Bound by mbush_cmb_komercialist; its Value is passed to mbush_Fillim on load.
    ''' </summary>
    Friend WithEvents cmb_komercialist As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' Set to "2" at the start of Load, before LexoFillimi runs, and passed as the last filter
    ''' argument to mbush_Fillim.
    ''' </summary>
    Friend WithEvents cmb_PoKol As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel


    ''' <summary>
    ''' Load reads all five Par_ properties, so the caller has to set them before the form is shown.
    ''' Par_PoTezina, Par_ProdMesto and Par_ArtGrup are strings, but Load compares them with the
    ''' numbers 1 and 999, which VB does by converting the string to Double. A non-numeric value
    ''' throws there and lands in Load's catch.
    ''' </summary>
    Public Property Par_PoTezina As String
    Public Property Par_ProdMesto As String
    Public Property Par_ArtGrup As String
    ''' <summary>
    ''' An unset date stays at Date.MinValue, and LexoFillimi writes it into the date picker as is.
    ''' </summary>
    Public Property Par_DataPrej As Date
    Public Property Par_DataDeri As Date


    ''' <summary>
    ''' Loads every article group and appends a "999" row meaning all groups, so the same combo can
    ''' select one group or none. Columns are hidden below by position, so the SELECT order (ID,
    ''' name, EMRI) has to stay as it is.
    ''' </summary>
    Sub mbush_cmb_Grupa()

        Dim TxtSQLQuery As String
        Dim objDataSet As DataSet

        TxtSQLQuery = " SELECT artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri, CONCAT(artgrup.ArtGrup_ID,' - ',artgrup.ArtGrup_Emri) as EMRI FROM artgrup "
        objDataSet = New DataSet

        Try
            Using objConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim objDataAdapter As MySqlDataAdapter
            Dim objCommand As New MySqlCommand
            Dim dRow As DataRow
            objConn.Open()
            objDataSet.Clear()

            objDataAdapter = New MySqlDataAdapter(TxtSQLQuery, objConn)


            ' Fill creates TABELA as the only table of the DataSet, so it is the Tables(0) that
            ' the extra row is added to.
            objDataAdapter.Fill(objDataSet, "TABELA")

            objConn.Close()

            ' The extra row exists only in memory. Its text follows the UI language: "sq" gets the
            ' Albanian label, while "mk" or any other value gets the Macedonian one.
            If Funkcionet_Perbashketa._gjuha = "mk" Then

                dRow = objDataSet.Tables(0).NewRow
                dRow(0) = "999"
                dRow(1) = "Сите"
                dRow(2) = "999 - Сите"
                objDataSet.Tables(0).Rows.Add(dRow)

            ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                dRow = objDataSet.Tables(0).NewRow
                dRow(0) = "999"
                dRow(1) = "Të gjitha"
                dRow(2) = "999 - Të gjitha"
                objDataSet.Tables(0).Rows.Add(dRow)

            Else

                dRow = objDataSet.Tables(0).NewRow
                dRow(0) = "999"
                dRow(1) = "Сите"
                dRow(2) = "999 - Сите"
                objDataSet.Tables(0).Rows.Add(dRow)


            End If
            End Using
        Catch ex As Exception
            ' The error is only shown; execution continues to the binding below with whatever the
            ' DataSet holds.
            MsgBox(ex.ToString)
        End Try



        ' Binding sits outside the Try, so it runs both on success and after a caught failure.
        cmb_GrupaArt.DataSource = objDataSet

        cmb_GrupaArt.DataMember = ""

        cmb_GrupaArt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.Standard
        cmb_GrupaArt.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' ValueMember is the group ID, so the combo's Value is "999" for the all-groups row and a
        ' real ArtGrup_ID otherwise.
        cmb_GrupaArt.ValueMember = "ArtGrup_ID"
        cmb_GrupaArt.DisplayMember = "EMRI"
        cmb_GrupaArt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        ' Only the combined EMRI text is visible, for example "12 - " followed by the group name.
        ' The hidden ID column still backs ValueMember.
        cmb_GrupaArt.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_GrupaArt.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_GrupaArt.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_GrupaArt.DisplayLayout.Bands(0).Columns(2).Header.Caption = "   "
        cmb_GrupaArt.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Lists only sales reps with Komerc_delete = 0, ordered by first name and shown as first name
    ''' plus surname. Unlike the other two combos, no all-reps row is added.
    ''' </summary>
    Sub mbush_cmb_komercialist()

        Dim TxtSQLQuery As String
        Dim objDataSet As DataSet

        TxtSQLQuery = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        objDataSet = New DataSet


        Try
            Using objConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim objDataAdapter As MySqlDataAdapter

            Dim objCommand As New MySqlCommand

            objConn.Open()
            objDataSet.Clear()

            objDataAdapter = New MySqlDataAdapter(TxtSQLQuery, objConn)

            objDataAdapter.Fill(objDataSet, "TABELA")

            objConn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        cmb_komercialist.DataSource = objDataSet

        cmb_komercialist.DataMember = ""

        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.Standard
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"
        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "    "
        cmb_komercialist.MaxDropDownItems = 20
        ' The filter object is given the combo and its EMRI display column, and it is not kept in
        ' a field.
        Dim filter As New IComboFilter(cmb_komercialist, "EMRI")

    End Sub

    ''' <summary>
    ''' Fills the three combos first so that the values set next can match rows in their data
    ''' sources. The group combo is filled but is not given Par_ArtGrup here. The grid layout is
    ''' then set by program type and finally by the selected work unit.
    ''' </summary>
    Sub LexoFillimi()
        mbush_cmb_ProdMesto()
        mbush_cmb_Grupa()
        mbush_cmb_komercialist()
        cmb_ProdMesto.Value = Par_ProdMesto
        cmb_dataOD.Value = Par_DataPrej
        cmb_DataDo.Value = Par_DataDeri


        ' "KON" and "KONX" hide columns 0 and 1 and move columns 10 to 12 to the front. "BUTIK"
        ' does the same and also puts column 14 fourth. Every other type hides columns 10 to 13
        ' instead. Columns are addressed only by index, so adding or removing a grid column shifts
        ' all of these.
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

            DG.Columns(0).Visible = False
            DG.Columns(1).Visible = False
            DG.Columns(10).DisplayIndex = 0
            DG.Columns(11).DisplayIndex = 1
            DG.Columns(12).DisplayIndex = 2

        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
            DG.Columns(0).Visible = False
            DG.Columns(1).Visible = False
            DG.Columns(10).DisplayIndex = 0
            DG.Columns(11).DisplayIndex = 1
            DG.Columns(12).DisplayIndex = 2
            DG.Columns(14).DisplayIndex = 3

        Else

            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False

        End If

        ' Uses the combo's Value rather than Par_ProdMesto, so the layout follows what the combo
        ' actually holds.
        _regullo_Shikimin(cmb_ProdMesto.Value)

    End Sub

    ''' <summary>
    ''' Relabels price columns 6 and 7 and the total label for the given work-unit account. Nothing
    ''' happens unless the value is numeric; then its first three characters pick the branch. For
    ''' example, "63012" gives "630", and the all-units value "999" falls to the last branch. A
    ''' numeric value shorter than three characters makes Substring throw. Only the properties named
    ''' in a branch are set, so everything else keeps its designer state or what an earlier call
    ''' left.
    ''' </summary>
    Sub _regullo_Shikimin(ByVal _Prodmesto As String)

        Dim n As String
        If IsNumeric(_Prodmesto) Then
            n = _Prodmesto.Substring(0, 3)

            If n = "310" Then
                ' With Prg_Odluka_NabCeni = 3, account 310 switches to planned prices. Columns 18
                ' and 19 are shown at display positions 7 and 8, column 7 moves to 9, and columns
                ' 15 and 16, UltraLabel3 and t_vkup_nab are hidden. Otherwise, sale-price captions
                ' in the UI language are used and those controls are shown.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    DG.Columns(6).HeaderText = "Планска Цена"
                    DG.Columns(7).HeaderText = "Залиха Износ"
                    DG.Columns(15).Visible = False
                    DG.Columns(16).Visible = False
                    UltraLabel6.Text = "По Планска Цена :"
                    UltraLabel3.Visible = False
                    t_vkup_nab.Visible = False
                    DG.Columns(18).Visible = True
                    DG.Columns(19).Visible = True
                    DG.Columns(18).DisplayIndex = 7
                    DG.Columns(19).DisplayIndex = 8
                    DG.Columns(7).DisplayIndex = 9

                Else

                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        DG.Columns(6).HeaderText = "Прод. Цена"
                        DG.Columns(7).HeaderText = "Прод. Износ"
                        DG.Columns(15).Visible = True
                        DG.Columns(16).Visible = True
                        UltraLabel6.Text = "Вкупна Продажна :"
                        UltraLabel3.Visible = True
                        t_vkup_nab.Visible = True
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        DG.Columns(6).HeaderText = "Çmimi shiës"
                        DG.Columns(7).HeaderText = "Shuma shitëse"
                        DG.Columns(15).Visible = True
                        DG.Columns(16).Visible = True
                        UltraLabel6.Text = "Gjithsejt Shitje:"
                        UltraLabel3.Visible = True
                        t_vkup_nab.Visible = True
                    Else
                        DG.Columns(6).HeaderText = "Прод. Цена"
                        DG.Columns(7).HeaderText = "Прод. Износ"
                        DG.Columns(15).Visible = True
                        DG.Columns(16).Visible = True
                        UltraLabel6.Text = "Вкупна Продажна :"
                        UltraLabel3.Visible = True
                        t_vkup_nab.Visible = True

                    End If
                End If

            ElseIf n = "633" Then

                ' Accounts 633, 630 and 660 follow 310's planned-price layout but do not hide
                ' columns 15 and 16, UltraLabel3 or t_vkup_nab. Their sale-price captions are
                ' always Macedonian, whatever the language.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    DG.Columns(6).HeaderText = "Планска Цена"
                    DG.Columns(7).HeaderText = "Залиха Износ"
                    UltraLabel6.Text = "По Планска Цена :"
                    DG.Columns(18).Visible = True
                    DG.Columns(19).Visible = True
                    DG.Columns(18).DisplayIndex = 7
                    DG.Columns(19).DisplayIndex = 8
                    DG.Columns(7).DisplayIndex = 9
                Else
                    DG.Columns(6).HeaderText = "Прод. Цена"
                    DG.Columns(7).HeaderText = "Прод. Износ"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Вкупна Продажна :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True


                End If

            ElseIf n = "630" Then

                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    DG.Columns(6).HeaderText = "Планска Цена"
                    DG.Columns(7).HeaderText = "Залиха Износ"
                    UltraLabel6.Text = "По Планска Цена :"
                    DG.Columns(18).Visible = True
                    DG.Columns(19).Visible = True
                    DG.Columns(18).DisplayIndex = 7
                    DG.Columns(19).DisplayIndex = 8
                    DG.Columns(7).DisplayIndex = 9

                Else
                    DG.Columns(6).HeaderText = "Прод. Цена"
                    DG.Columns(7).HeaderText = "Прод. Износ"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Вкупна Продажна :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True


                End If

            ElseIf n = "660" Then

                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    DG.Columns(6).HeaderText = "Планска Цена"
                    DG.Columns(7).HeaderText = "Залиха Износ"
                    UltraLabel6.Text = "По Планска Цена :"
                    DG.Columns(18).Visible = True
                    DG.Columns(19).Visible = True
                    DG.Columns(18).DisplayIndex = 7
                    DG.Columns(19).DisplayIndex = 8
                    DG.Columns(7).DisplayIndex = 9

                Else
                    DG.Columns(6).HeaderText = "Прод. Цена"
                    DG.Columns(7).HeaderText = "Прод. Износ"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Вкупна Продажна :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True
                End If

            Else
                ' Any other prefix, including the "999" all-units row, gets sale-price captions in
                ' the UI language.
                If Funkcionet_Perbashketa._gjuha = "mk" Then
                    DG.Columns(6).HeaderText = "Прод. Цена"
                    DG.Columns(7).HeaderText = "Прод. Износ"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Вкупна Продажна :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True

                ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then

                    DG.Columns(6).HeaderText = "Çmimi shitës"
                    DG.Columns(7).HeaderText = "Shuma shitëse"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Gjithsejt Shitje :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True
                Else

                    DG.Columns(6).HeaderText = "Прод. Цена"
                    DG.Columns(7).HeaderText = "Прод. Износ"
                    DG.Columns(15).Visible = True
                    DG.Columns(16).Visible = True
                    UltraLabel6.Text = "Вкупна Продажна :"
                    UltraLabel3.Visible = True
                    t_vkup_nab.Visible = True

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Escape closes the form; other keys are left alone.
    ''' </summary>
    Private Sub Mat_Zal_Browse_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The cmb_PoKol default and the positions of columns 15 and 16 are set
    ''' before LexoFillimi so that its layout code can override them. The combos must also be filled
    ''' before their values are read for mbush_Fillim. Any exception in the sequence is shown, and
    ''' the rest of the load is skipped.
    ''' </summary>
    Private Sub Mat_Zal_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmb_PoKol.Value = "2"
            DG.Columns(15).DisplayIndex = 8
            DG.Columns(16).DisplayIndex = 9
            Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
            LexoFillimi()
            Dim Prod_Mesto As String
            Dim Art_Grupa As String


            ' The all-units value 999 becomes an empty string before it is passed on.
            If Par_ProdMesto = 999 Then

                Prod_Mesto = ""

            Else

                Prod_Mesto = Par_ProdMesto

            End If


            ' "999" is the all-groups row, passed on as an empty string as the refresh does.
            If Par_ArtGrup = 999 Then
                Art_Grupa = ""
            Else
                Art_Grupa = Par_ArtGrup
            End If
            ' Column 17 is shown, at position 6, only when Prg_Opt_Art_Paket is 1.
            If My.Settings.Prg_Opt_Art_Paket = 1 Then
                DG.Columns(17).Visible = True
                DG.Columns(17).DisplayIndex = 6
            Else
                DG.Columns(17).Visible = False
            End If


            ' Only "mk" and "sq" set a warning text; with any other language, UltraLabel4 keeps
            ' its designer text.
            If Par_PoTezina = 1 Then
                Select Case Funkcionet_Perbashketa._gjuha
                    Case "mk"
                        UltraLabel4.Text = "!!! ПО ТЕЖИНА  !!!"
                    Case "sq"
                        UltraLabel4.Text = "!!! SIPAS PESHËS  !!!"

                End Select
            Else

                UltraLabel4.Text = ""
            End If


            ' Dates come from the pickers that LexoFillimi set, but work unit and group come from
            ' the converted Par_ values, not from the combos. The fifth argument is always an
            ' empty string. mbush_Shumen runs after mbush_Fillim returns.
            mbush_Fillim(Prod_Mesto, cmb_dataOD.Value, cmb_DataDo.Value, Art_Grupa, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
            mbush_Shumen()

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Loads all work units keyed by account number and appends the "999" all-units row, whose
    ''' label is Macedonian regardless of language. The account key is the value whose first three
    ''' characters _regullo_Shikimin inspects.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()

        Dim TxtSQLQuery As String
        Dim objDataSet As DataSet

        TxtSQLQuery = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI" &
                           " FROM njesia_pune"
        objDataSet = New DataSet


        Try
            Using objConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim objDataAdapter As MySqlDataAdapter

            Dim objCommand As New MySqlCommand
            Dim dRow As DataRow
            objConn.Open()

            objDataSet.Clear()

            objDataAdapter = New MySqlDataAdapter(TxtSQLQuery, objConn)

            objDataAdapter.Fill(objDataSet, "TABELA")

            dRow = objDataSet.Tables(0).NewRow
            dRow(0) = "999"
            dRow(1) = "Сите"
            dRow(2) = "999 - Сите"
            objDataSet.Tables(0).Rows.Add(dRow)

            objConn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        cmb_ProdMesto.DataSource = objDataSet

        cmb_ProdMesto.DataMember = ""

        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.Standard
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "     "
        cmb_ProdMesto.MaxDropDownItems = 20
        Dim filter As New IComboFilter(cmb_ProdMesto, "EMRI")

    End Sub

    ''' <summary>
    ''' Left-pads a number with zeros to six characters. For example, 42 falls in the "&lt;= 99"
    ''' branch and gives "0000" &amp; 42 = "000042", while anything above 99999 is returned
    ''' unpadded, so 123456 stays "123456". The number becomes text in the current culture, so a
    ''' fraction keeps its decimals: 12.5 gives "000012.5".
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim res As String
        res = ""
        If vlera <= 9 Then
            res = "00000" & vlera
        ElseIf vlera <= 99 Then
            res = "0000" & vlera
        ElseIf vlera <= 999 Then
            res = "000" & vlera
        ElseIf vlera <= 9999 Then
            res = "00" & vlera
        ElseIf vlera <= 99999 Then
            res = "0" & vlera
        ElseIf vlera > 99999 Then
            res = vlera.ToString
        End If
        Return (res)

    End Function


End Class
