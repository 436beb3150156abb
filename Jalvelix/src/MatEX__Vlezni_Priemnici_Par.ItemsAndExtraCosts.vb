' Collects the header of a document, made up of type, unit, partner, invoice number and three cost
' groups (transport, osiguruvanje, drugo), each with a document number, account, amount and two
' VAT amounts. btn_stavki validates these values and copies every one into a new
' MatEX__Vlezni_Priemnici_Stavki dialog. It branches on the mode string Par_llojforme (Insert,
' Update or UpdateP) and closes this form once that dialog returns. The three cost-account combos
' are filled from MySQL by near-identical routines, whose source table depends on a settings flag.
' Any change to an amount field refreshes the cost total, and in UpdateP mode the combos' clear
' buttons do nothing.
Option Compare Text

Partial Public Class MatEX__Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the form first loads: sets the font and the default date, then hands off to
    ''' Fillimi_Formes.
    ''' </summary>
    Private Sub MatEX__Vlezni_Priemnici_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Builds a new Font from the current family at the configured size; assigning the form's
        ' Font also carries to child controls that do not set their own.
        Font = New Drawing.Font(Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        ' Now.Date drops the time of day, so the default is today at midnight.
        cmb_data.Value = Now.Date
        Fillimi_Formes()
    End Sub


    Private Sub btn_stavki_Click(sender As Object, e As EventArgs) Handles btn_stavki.Click
        Dim FormaTransfer As MatEX__Vlezni_Priemnici_Stavki
        Dim FormaTransfer2 As MatEX__Vlezni_Priemnici_Stavki
        Dim FormaTransfer3 As MatEX__Vlezni_Priemnici_Stavki


        ' Validation gate: when kontrollo_Stavki returns False nothing is passed on, focus moves
        ' to cmb_usluga and this form stays open for correction.
        If kontrollo_Stavki() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            cmb_usluga.Focus()
            Exit Sub
        End If

        ' Each branch builds a fresh dialog, copies every header and cost field into it, shows it
        ' modally and closes this form after it returns. A mode string matching none of the three
        ' cases makes the click do nothing after validation.
        Select Case Par_llojforme
            Case "Insert"

                FormaTransfer = New MatEX__Vlezni_Priemnici_Stavki
                ' Insert writes the mode literal, while the two update branches forward
                ' Par_llojforme itself.
                FormaTransfer.llojforme = "Insert"
                FormaTransfer.TipDok = cmb_vrsta_Dok.Value
                FormaTransfer.Pr1 = cmb_usluga.Value
                ' In Insert mode the document number is generated at click time by
                ' Krijo_BrojDok_IN from the current type, unit and date; txt_BrDok is not read in
                ' this branch.
                FormaTransfer.BrDok = Funkcionet_Perbashketa.Krijo_BrojDok_IN(cmb_vrsta_Dok.Value, cmb_usluga.Value, cmb_data.Value)
                FormaTransfer.dobavuvac = cmb_Dobavuvac.Value
                FormaTransfer.FakturaBr = txt_fakturabr.Text
                FormaTransfer.Datanal = cmb_data.Value
                FormaTransfer.Par_TransportBrdok = txt_transport_brdok.Text
                FormaTransfer.Par_TransportKonto = cmb_transport.Value
                FormaTransfer.Par_TransportIznos = txt_transport_Iznos.Value
                FormaTransfer.Par_TransportIznos_DDV18 = txt_Transport_DDV18.Value
                FormaTransfer.Par_TransportIznos_DDV5 = txt_Transport_DDV5.Value
                FormaTransfer.Par_OsigBrdok = txt_osig_brfakture.Text
                FormaTransfer.Par_OsigKonto = cmb_osiguruvanje.Value
                FormaTransfer.Par_OsigIznos = txt_Osig_Iznos.Value
                FormaTransfer.Par_OsigIznos_DDV18 = txt_Osig_Iznos_DDV18.Value
                FormaTransfer.Par_OsigIznos_DDV5 = txt_Osig_Iznos_DDV5.Value
                FormaTransfer.Par_DrugoBrDok = txt_drugo_brdok.Text
                FormaTransfer.Par_DrugoKonto = cmb_Drugo.Value
                FormaTransfer.Par_DrugoIznos = txt_drugo_iznos.Value
                FormaTransfer.Par_DrugoIznos_DDV18 = txt_drugo_iznos_DDV18.Value
                FormaTransfer.Par_DrugoIznos_DDV5 = txt_drugo_iznos_DDV5.Value
                FormaTransfer.Par_DatumPlateno = cmb_datumPLateno.Value
                FormaTransfer.Par_Plateno = plateno_Opt_Box.Value
                ' ShowDialog blocks until the second dialog closes, and only then does Me.Close
                ' run, so this form stays open behind it the whole time.
                FormaTransfer.ShowDialog()
                Me.Close()
            ' Update copies the same fields as Insert, except that BrDok comes from txt_BrDok
            ' instead of being generated, and Par_OldFID is passed on as Par_Old_FID.
            Case "Update"


                FormaTransfer2 = New MatEX__Vlezni_Priemnici_Stavki
                FormaTransfer2.llojforme = Par_llojforme
                FormaTransfer2.TipDok = cmb_vrsta_Dok.Value
                FormaTransfer2.Pr1 = cmb_usluga.Value
                FormaTransfer2.dobavuvac = cmb_Dobavuvac.Value
                FormaTransfer2.FakturaBr = txt_fakturabr.Text
                FormaTransfer2.Datanal = cmb_data.Value
                FormaTransfer2.BrDok = txt_BrDok.Value
                FormaTransfer2.Par_TransportBrdok = txt_transport_brdok.Text
                FormaTransfer2.Par_TransportKonto = cmb_transport.Value
                FormaTransfer2.Par_TransportIznos = txt_transport_Iznos.Value
                FormaTransfer2.Par_TransportIznos_DDV18 = txt_Transport_DDV18.Value
                FormaTransfer2.Par_TransportIznos_DDV5 = txt_Transport_DDV5.Value
                FormaTransfer2.Par_OsigBrdok = txt_osig_brfakture.Text
                FormaTransfer2.Par_OsigKonto = cmb_osiguruvanje.Value
                FormaTransfer2.Par_OsigIznos = txt_Osig_Iznos.Value
                FormaTransfer2.Par_OsigIznos_DDV18 = txt_Osig_Iznos_DDV18.Value
                FormaTransfer2.Par_OsigIznos_DDV5 = txt_Osig_Iznos_DDV5.Value
                FormaTransfer2.Par_DrugoBrDok = txt_drugo_brdok.Text
                FormaTransfer2.Par_DrugoKonto = cmb_Drugo.Value
                FormaTransfer2.Par_DrugoIznos = txt_drugo_iznos.Value
                FormaTransfer2.Par_DrugoIznos_DDV18 = txt_drugo_iznos_DDV18.Value
                FormaTransfer2.Par_DrugoIznos_DDV5 = txt_drugo_iznos_DDV5.Value
                FormaTransfer2.Par_DatumPlateno = cmb_datumPLateno.Value
                FormaTransfer2.Par_Old_FID = Me.Par_OldFID
                FormaTransfer2.Par_Plateno = plateno_Opt_Box.Value
                FormaTransfer2.ShowDialog()
                Me.Close()
            ' UpdateP matches Update field for field; only the forwarded mode string differs, and
            ' the receiving dialog sees it in llojforme.
            Case "UpdateP"


                FormaTransfer3 = New MatEX__Vlezni_Priemnici_Stavki
                FormaTransfer3.llojforme = Par_llojforme
                FormaTransfer3.TipDok = cmb_vrsta_Dok.Value
                FormaTransfer3.Pr1 = cmb_usluga.Value
                FormaTransfer3.dobavuvac = cmb_Dobavuvac.Value
                FormaTransfer3.FakturaBr = txt_fakturabr.Text
                FormaTransfer3.Datanal = cmb_data.Value
                FormaTransfer3.BrDok = txt_BrDok.Value
                FormaTransfer3.Par_TransportBrdok = txt_transport_brdok.Text
                FormaTransfer3.Par_TransportKonto = cmb_transport.Value
                FormaTransfer3.Par_TransportIznos = txt_transport_Iznos.Value
                FormaTransfer3.Par_TransportIznos_DDV18 = txt_Transport_DDV18.Value
                FormaTransfer3.Par_TransportIznos_DDV5 = txt_Transport_DDV5.Value
                FormaTransfer3.Par_OsigBrdok = txt_osig_brfakture.Text
                FormaTransfer3.Par_OsigKonto = cmb_osiguruvanje.Value
                FormaTransfer3.Par_OsigIznos = txt_Osig_Iznos.Value
                FormaTransfer3.Par_OsigIznos_DDV18 = txt_Osig_Iznos_DDV18.Value
                FormaTransfer3.Par_OsigIznos_DDV5 = txt_Osig_Iznos_DDV5.Value
                FormaTransfer3.Par_DrugoBrDok = txt_drugo_brdok.Text
                FormaTransfer3.Par_DrugoKonto = cmb_Drugo.Value
                FormaTransfer3.Par_DrugoIznos = txt_drugo_iznos.Value
                FormaTransfer3.Par_DrugoIznos_DDV18 = txt_drugo_iznos_DDV18.Value
                FormaTransfer3.Par_DrugoIznos_DDV5 = txt_drugo_iznos_DDV5.Value
                FormaTransfer3.Par_DatumPlateno = cmb_datumPLateno.Value
                FormaTransfer3.Par_Old_FID = Me.Par_OldFID
                FormaTransfer3.Par_Plateno = plateno_Opt_Box.Value
                FormaTransfer3.ShowDialog()
                Me.Close()
        End Select


    End Sub

    ''' <summary>
    ''' The editor button clears the unit selection, except in UpdateP mode, where the click is
    ''' ignored and the value stays as it was.
    ''' </summary>
    Private Sub cmb_usluga_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_usluga.EditorButtonClick
        If Par_llojforme = "UpdateP" Then

        Else
            cmb_usluga.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the partner combo: its editor button clears it except in UpdateP mode.
    ''' </summary>
    Private Sub cmb_Dobavuvac_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Dobavuvac.EditorButtonClick
        If Par_llojforme = "UpdateP" Then
        Else
            cmb_Dobavuvac.Value = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Loads the account list for cmb_transport. When Prg_Fin_Subanalitika is 0 it reads
    ''' konplan_anal rows whose Anal_konto starts with 220. Otherwise it reads every klient row and
    ''' aliases Klient_Konto_Sub to Anal_konto, so both queries return the same three columns (code,
    ''' name, and "code - name" as EMRI) and the binding below works for either.
    ''' </summary>
    Public Sub mbush_cmb_Transport()
        Dim TablaKomintenti As DataSet
        Dim SqlAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim SqlConn As MySql.Data.MySqlClient.MySqlConnection
        Dim SqlComm As MySql.Data.MySqlClient.MySqlCommand
        Dim comboFilt As IComboFilter
        Dim stmt As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            stmt = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' "
        Else
            stmt = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient"
        End If


        TablaKomintenti = New DataSet

        Try

            ' A new connection is opened for each call and closed again after the fill.
            SqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            SqlConn.Open()
            SqlComm = New MySql.Data.MySqlClient.MySqlCommand()
            TablaKomintenti.Clear()
            SqlAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(stmt, SqlConn)
            ' Fill puts the rows into a table named TABELA inside the new DataSet, which is then
            ' bound to the combo as a whole.
            SqlAdapter.Fill(TablaKomintenti, "TABELA")
            SqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If SqlConn IsNot Nothing Then SqlConn.Close()
        End Try

        cmb_transport.DataSource = TablaKomintenti
        cmb_transport.DataMember = ""
        cmb_transport.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_transport.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The selected value is the account code, while the drop-down and edit portion show the
        ' combined EMRI text.
        cmb_transport.ValueMember = "Anal_konto"
        cmb_transport.DisplayMember = "EMRI"
        cmb_transport.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns 0 and 1 (code and name) are hidden, which leaves only the EMRI column, 450 wide,
        ' visible in the list.
        cmb_transport.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_transport.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_transport.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_transport.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_transport.MaxDropDownItems = 20
        ' IComboFilter is constructed with this combo and the EMRI column name.
        comboFilt = New IComboFilter(cmb_transport, "EMRI")
    End Sub

    ''' <summary>
    ''' Same load, error handling and layout as mbush_cmb_Transport, applied to cmb_osiguruvanje.
    ''' The query text is identical, so both combos list the same accounts.
    ''' </summary>
    Public Sub mbush_cmb_Osiguruvanje()
        Dim TablaKomintenti As DataSet
        Dim SqlAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim SqlConn As MySql.Data.MySqlClient.MySqlConnection
        Dim SqlComm As MySql.Data.MySqlClient.MySqlCommand
        Dim comboFilt As IComboFilter
        Dim stmt As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            stmt = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' "
        Else
            stmt = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient"
        End If


        TablaKomintenti = New DataSet

        Try

            SqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            SqlConn.Open()
            SqlComm = New MySql.Data.MySqlClient.MySqlCommand()
            TablaKomintenti.Clear()
            SqlAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(stmt, SqlConn)
            SqlAdapter.Fill(TablaKomintenti, "TABELA")
            SqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If SqlConn IsNot Nothing Then SqlConn.Close()
        End Try

        cmb_osiguruvanje.DataSource = TablaKomintenti
        cmb_osiguruvanje.DataMember = ""
        cmb_osiguruvanje.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_osiguruvanje.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_osiguruvanje.ValueMember = "Anal_konto"
        cmb_osiguruvanje.DisplayMember = "EMRI"
        cmb_osiguruvanje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_osiguruvanje.MaxDropDownItems = 20
        comboFilt = New IComboFilter(cmb_osiguruvanje, "EMRI")
    End Sub

    ''' <summary>
    ''' Third copy of the loader, for cmb_Drugo, with the same query text, error handling and column
    ''' layout.
    ''' </summary>
    Public Sub mbush_cmb_Drugo()
        Dim TablaKomintenti As DataSet
        Dim SqlAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim SqlConn As MySql.Data.MySqlClient.MySqlConnection
        Dim SqlComm As MySql.Data.MySqlClient.MySqlCommand
        Dim comboFilt As IComboFilter
        Dim stmt As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            stmt = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' "
        Else
            stmt = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient"
        End If


        TablaKomintenti = New DataSet

        Try

            SqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            SqlConn.Open()
            SqlComm = New MySql.Data.MySqlClient.MySqlCommand()
            TablaKomintenti.Clear()
            SqlAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(stmt, SqlConn)
            SqlAdapter.Fill(TablaKomintenti, "TABELA")
            SqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If SqlConn IsNot Nothing Then SqlConn.Close()
        End Try

        cmb_Drugo.DataSource = TablaKomintenti
        cmb_Drugo.DataMember = ""
        cmb_Drugo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Drugo.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Drugo.ValueMember = "Anal_konto"
        cmb_Drugo.DisplayMember = "EMRI"
        cmb_Drugo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Drugo.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Drugo.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Drugo.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Drugo.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_Drugo.MaxDropDownItems = 20
        comboFilt = New IComboFilter(cmb_Drugo, "EMRI")
    End Sub


    ''' <summary>
    ''' Sets the shared Variables.Var_Mat_Dob_Kup to "220" before opening Mat_VlezniFakt_Dobavuvac
    ''' modally. It then reloads the partner combo after the dialog closes, so the list reflects
    ''' whatever that dialog changed.
    ''' </summary>
    Private Sub UltraButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton4.Click
        Variables.Var_Mat_Dob_Kup = "220"
        Dim Forma As Mat_VlezniFakt_Dobavuvac
        Forma = New Mat_VlezniFakt_Dobavuvac()
        Forma.ShowDialog()
        mbush_cmb_Dobavuvac()
    End Sub

    ''' <summary>
    ''' Identical to UltraButton4_Click: same shared variable value, same dialog, and it likewise
    ''' reloads cmb_Dobavuvac.
    ''' </summary>
    Private Sub UltraButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton7.Click
        Variables.Var_Mat_Dob_Kup = "220"
        Dim Forma As Mat_VlezniFakt_Dobavuvac
        Forma = New Mat_VlezniFakt_Dobavuvac()
        Forma.ShowDialog()
        mbush_cmb_Dobavuvac()
    End Sub

    ''' <summary>
    ''' Third identical handler; it also reloads only cmb_Dobavuvac, not any of the cost-account
    ''' combos.
    ''' </summary>
    Private Sub UltraButton9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton9.Click
        Variables.Var_Mat_Dob_Kup = "220"
        Dim Forma As Mat_VlezniFakt_Dobavuvac
        Forma = New Mat_VlezniFakt_Dobavuvac()
        Forma.ShowDialog()
        mbush_cmb_Dobavuvac()
    End Sub

    ''' <summary>
    ''' The cost-account combos follow the same clearing rule as cmb_usluga: cleared by the editor
    ''' button unless the mode is UpdateP.
    ''' </summary>
    Private Sub cmb_transport_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_transport.EditorButtonClick
        If Par_llojforme = "UpdateP" Then
        Else
            cmb_transport.Value = Nothing
        End If
    End Sub

    Private Sub cmb_Drugo_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Drugo.EditorButtonClick
        If Par_llojforme = "UpdateP" Then
        Else
            cmb_Drugo.Value = Nothing
        End If
    End Sub

    Private Sub cmb_osiguruvanje_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_osiguruvanje.EditorButtonClick
        If Par_llojforme = "UpdateP" Then
        Else
            cmb_osiguruvanje.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Sums only the three base amounts and excludes the six VAT fields. Example: transport 100,
    ''' osig 20 and drugo 5 give 125 in txt_TrosociVkupno, whatever the VAT fields hold.
    ''' </summary>
    Public Sub mbush_Vkupno_Troshoci()
        Dim IznosTr As Double = 0
        IznosTr = txt_transport_Iznos.Value + txt_Osig_Iznos.Value + txt_drugo_iznos.Value
        txt_TrosociVkupno.Value = IznosTr
    End Sub

    ''' <summary>
    ''' One handler is hooked to all nine amount and VAT fields, and any change among them
    ''' recomputes the total from the three base amounts.
    ''' </summary>
    Private Sub txt_transport_Iznos_ValueChanged(sender As Object, e As EventArgs) Handles txt_transport_Iznos.ValueChanged, txt_Osig_Iznos.ValueChanged, txt_drugo_iznos.ValueChanged, txt_Transport_DDV18.ValueChanged, txt_Transport_DDV5.ValueChanged, txt_Osig_Iznos_DDV18.ValueChanged, txt_Osig_Iznos_DDV5.ValueChanged, txt_drugo_iznos_DDV18.ValueChanged, txt_drugo_iznos_DDV5.ValueChanged
        mbush_Vkupno_Troshoci()
    End Sub

    ''' <summary>
    ''' On leaving the unit combo, its colour and the prefilled number follow the value. An empty
    ''' value marks it salmon. A value shorter than three characters exits without a colour change.
    ''' Otherwise the first three characters decide: "123-X" is numeric and turns the field white,
    ''' while "AB1-X" shows an error and marks it salmon.
    ''' </summary>
    Private Sub cmb_usluga_Leave(sender As Object, e As EventArgs) Handles cmb_usluga.Leave
        If cmb_usluga.Value = Nothing Then
            cmb_usluga.Appearance.BackColor = Color.LightSalmon
            Exit Sub
        Else
            Dim Vrednost_Usluga As String = cmb_usluga.Value
            ' This guard must come before Substring(0, 3), which would throw on a string shorter
            ' than three characters.
            If Vrednost_Usluga.Length < 3 Then
                Exit Sub
            End If

            If IsNumeric(Vrednost_Usluga.Substring(0, 3)) Then
                ' Option Compare Text makes this comparison case-insensitive, so it matches the
                ' "Insert" mode that btn_stavki tests. In that mode txt_BrDok is prefilled using
                ' the fixed type "000005" instead of cmb_vrsta_Dok.
                If Par_llojforme = "insert" Then
                    txt_BrDok.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN("000005", cmb_usluga.Value, cmb_data.Value)
                End If
                If Vrednost_Usluga.Substring(0, 3) = "660" Then

                End If
                ' White marks a value that passed the numeric-prefix check; the "660" test just
                ' above changes nothing extra.
                cmb_usluga.Appearance.BackColor = Color.White
            Else
                MsgBox("Немате одбрано Валидно Организациона Единица ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                cmb_usluga.Appearance.BackColor = Color.LightSalmon
            End If
        End If

    End Sub

    ''' <summary>
    ''' An option value of 0 hides the paid-date picker and its label and resets the date to now.
    ''' Any other value shows them again and keeps whatever date is set. Either way, btn_stavki
    ''' still passes the date on as Par_DatumPlateno.
    ''' </summary>
    Private Sub plateno_Opt_Box_ValueChanged(sender As Object, e As EventArgs) Handles plateno_Opt_Box.ValueChanged
        If plateno_Opt_Box.Value = 0 Then
            cmb_datumPLateno.Visible = False
            ' Resetting the date while it is hidden means that switching back later shows the
            ' current date and time, not an earlier choice.
            cmb_datumPLateno.Value = Now
            lbl_datumPLateno.Visible = False
        Else
            cmb_datumPLateno.Visible = True
            lbl_datumPLateno.Visible = True
        End If
    End Sub
End Class
