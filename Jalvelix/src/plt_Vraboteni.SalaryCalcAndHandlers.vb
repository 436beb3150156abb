' Handles the employee form's buttons, field exits and grid selection, and converts a net amount
' to gross and back whenever either amount box is left. Saving and deleting call Insert_DB or
' Delete_Firma. They then refill the grid for the firm in C_firma with mbush_DG and clear the
' inputs with pasterfushat, so the grid reflects the change. Choosing a grid row loads that firm's
' account combo from the firm's own database before mbush_Fushat fills the fields. A search by the
' cmb_embg text lists each firm holding that value, and picking one reloads the grid and fields
' for that firm. Option Compare Text makes the string equality tests here ignore case.
Option Compare Text

Partial Public Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Vrb_ID text cut out of the chosen cmb_embg row in cmb_embg_RowSelected. It is passed there
    ''' as the second key to mbush_Fushat and is not read anywhere else in this file.
    ''' </summary>
    Dim CMB_EMBG_Firma_ID As String

    ''' <summary>
    ''' Asks for a Yes/No confirmation, and only Yes deletes the row whose code is in T_sifra. It
    ''' then refreshes the grid for the current firm and empties the inputs. CInt throws if T_sifra
    ''' is empty or not a number.
    ''' </summary>
    Private Sub btn_Brisi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Brisi.Click
        Dim result As Integer
        result = MessageBox.Show("Дали сте сигурни дека сакате да избришете вработен", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result = DialogResult.Yes Then

            Call Delete_Firma(CInt(T_sifra.Text))
            Call mbush_DG(C_firma.Value)
            Call pasterfushat()
            Exit Sub
        ElseIf result = DialogResult.No Then

            Exit Sub
        End If
    End Sub

    Private Sub btn_NovUpis_Click(sender As System.Object, e As System.EventArgs) Handles btn_NovUpis.Click
        Call pasterfushat()
    End Sub

    ''' <summary>
    ''' Derives the gross amount into t_Bruto from the net amount in t_Neto when the net box loses
    ''' focus. Above the Iznos threshold of 8228, the net is raised by Procent of the part above the
    ''' threshold and then grossed up by the share left after the four rates. At or below the
    ''' threshold, fixed contributions computed on osnovica are simply added.
    ''' </summary>
    Private Sub t_Neto_Leave(sender As System.Object, e As System.EventArgs) Handles t_Neto.Leave
        Dim NetoSoAvt As Double
        Dim IznosPosebnaKategorija As Double

        Dim PenZioOsig As Double
        Dim ZdravstvenoOsig As Double
        Dim AkmsOsig As Double
        Dim BezrabotnOsig As Double
        Dim PenZioIznos As Double
        Dim ZdravstvenoIznos As Double
        Dim AkmsIznos As Double
        Dim BezrabotnIznos As Double
        Dim Procent As Double
        Dim Iznos As Double
        Dim Vkupno As Double

        Dim obracuna As Double
        Dim obracunaBruto As Double
        Dim IznosZaDanoki As Double
        Dim DanokOsnovica As Double
        Dim IznosDanok As Double


        Dim osnovica As Double

        Dim min_plata As Double

        PenZioOsig = 18.8 'ZO
        ZdravstvenoOsig = 7.5
        AkmsOsig = 0.5
        BezrabotnOsig = 1.2

        Procent = 11.111
        Iznos = 8228 'Rabomodnik - dokazna plata

        IznosDanok = 10

        min_plata = 14500

        ' For the lower path, the contribution amounts come from this fixed base, not from the
        ' entered salary: 19160 × 18.8% = 3602.08, × 7.5% = 1437, × 0.5% = 95.8 and × 1.2% =
        ' 229.92, together 5364.8.
        osnovica = 19160
        PenZioIznos = osnovica * PenZioOsig / 100
        ZdravstvenoIznos = osnovica * ZdravstvenoOsig / 100
        AkmsIznos = osnovica * AkmsOsig / 100
        BezrabotnIznos = osnovica * BezrabotnOsig / 100

        ' The four rates sum to 28, so IznosZaDanoki is 0.72, the part of gross left after
        ' contributions.
        Vkupno = PenZioOsig + ZdravstvenoOsig + AkmsOsig + BezrabotnOsig

        IznosZaDanoki = (100 - Vkupno) / 100

        NetoSoAvt = CDbl(t_Neto.Value)

        ' The minimum-wage warning appears only for c_VidStaz code 0050 with no c_VrstaDejnost
        ' chosen. It is informational only, and the calculation continues either way.
        If c_VidStaz.Value = "0050" Then
            If NetoSoAvt < min_plata And c_VrstaDejnost.Value = Nothing Then
                MsgBox("Минимална плата во РМ е 14,500 ден. Ако пишувате помала мин плата на Вработен го кршите законот за мин. плата!", MsgBoxStyle.Information, "ВНИМАНИЕ !!!!")
            End If

        End If

        ' Example: a net of 20000 gives obracuna 11772, an extra 1307.99 at 11.111%, an adjusted
        ' net of 21307.99 and a gross of 21307.99 / 0.72 ≈ 29594.43.
        If NetoSoAvt > Iznos Then
            obracuna = NetoSoAvt - Iznos
            IznosPosebnaKategorija = obracuna * Procent / 100
            NetoSoAvt = NetoSoAvt + IznosPosebnaKategorija

            DanokOsnovica = NetoSoAvt / IznosZaDanoki
            t_Bruto.Value = DanokOsnovica

            Exit Sub
        Else

            ' Example: a net of 8000 is at or below 8228, so the gross is 8000 + 5364.8 = 13364.8.
            obracunaBruto = NetoSoAvt + PenZioIznos + ZdravstvenoIznos + AkmsIznos + BezrabotnIznos
            t_Bruto.Value = obracunaBruto

            Exit Sub
        End If
    End Sub

    Private Sub btn_copy_Click(sender As System.Object, e As System.EventArgs) Handles btn_copy.Click
        Dim DataVrabot As String
        Dim dataPrest As String
        Dim VidRabOdnosDO As String
        Dim pddDatumDo As String
        Dim BolDataOD As String
        Dim BolDataDO As String
        ' When validation fails nothing is inserted and focus moves to t_deled. The dates are
        ' converted only once it has passed, as it refuses a date that is partly filled.
        If kontrollo() = True Then
            ' Each date box is handled the same way. '..' or empty text means no date and becomes
            ' Nothing for Insert_DB. Any other text is parsed with CDate under the current culture
            ' and rewritten as yyyy-MM-dd.
            If c_DataVrabot.Text = ".." Or c_DataVrabot.Text = "" Then
                DataVrabot = Nothing
            Else

                DataVrabot = Format(CDate(c_DataVrabot.Text), "yyyy-MM-dd")
            End If
            If c_dataPrest.Text = ".." Or c_dataPrest.Text = "" Then
                dataPrest = Nothing
            Else

                dataPrest = Format(CDate(c_dataPrest.Text), "yyyy-MM-dd")
            End If


            If c_VidRabOdnosDO.Text = ".." Or c_VidRabOdnosDO.Text = "" Then
                VidRabOdnosDO = Nothing
            Else

                VidRabOdnosDO = Format(CDate(c_VidRabOdnosDO.Text), "yyyy-MM-dd")
            End If

            If c_pddDatumDo.Text = ".." Or c_pddDatumDo.Text = "" Then
                pddDatumDo = Nothing
            Else

                pddDatumDo = Format(CDate(c_pddDatumDo.Text), "yyyy-MM-dd")
            End If

            If c_BolDataOD.Text = ".." Or c_BolDataOD.Text = "" Then
                BolDataOD = Nothing
            Else

                BolDataOD = Format(CDate(c_BolDataOD.Text), "yyyy-MM-dd")
            End If

            If c_BolDataDO.Text = ".." Or c_BolDataDO.Text = "" Then
                BolDataDO = Nothing
            Else

                BolDataDO = Format(CDate(c_BolDataDO.Text), "yyyy-MM-dd")
            End If
            ' The row is inserted first. The grid is then refilled for the firm so it includes the
            ' new row, and only then are the inputs cleared for the next entry.
            Call Insert_DB(DataVrabot, dataPrest, VidRabOdnosDO, pddDatumDo, BolDataOD, BolDataDO)

            Call mbush_DG(C_firma.Value)
            Call pasterfushat()
        Else
            t_deled.Focus()
            t_deled.Select()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sets the unit label beside the amount field. Codes 0047, 0041 and 0057 show hours, and every
    ''' other code, 0050 included, shows a percent sign. It runs when either c_VidStaz or
    ''' cmb_konto_vrab loses focus.
    ''' </summary>
    Private Sub c_VidStaz_Leave(sender As System.Object, e As System.EventArgs) Handles c_VidStaz.Leave, cmb_konto_vrab.Leave
        If c_VidStaz.Value = "0047" Then
            lbl_proc.Text = "Часа"
        ElseIf c_VidStaz.Value = "0041" Then
            lbl_proc.Text = "Часа"
        ElseIf c_VidStaz.Value = "0057" Then
            lbl_proc.Text = "Часа"
        ElseIf c_VidStaz.Value = "0050" Then
            lbl_proc.Text = "%"
        Else
            lbl_proc.Text = "%"
        End If
    End Sub

    ''' <summary>
    ''' Refills the grid only when the chosen firm value is numeric, clearing the grid selection
    ''' first. Any exception raised during the refill is caught and ignored.
    ''' </summary>
    Private Sub C_firma_ValueChanged(sender As System.Object, e As System.EventArgs) Handles C_firma.ValueChanged

        Try

            If IsNumeric(C_firma.Value) = True Then

                DG.ClearSelection()

                Call mbush_DG(C_firma.Value)
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the current grid row into the inputs, using column 0 as the row key; a DBNull or
    ''' Nothing key clears the inputs instead. The account combo is filled for the firm before
    ''' mbush_Fushat runs, so its list is already in place when the fields are set.
    ''' </summary>
    Private Sub DG_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DG.SelectionChanged
        Try
            If DG.Rows.Count > 0 Then
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) = True OrElse DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
                    Call pasterfushat()
                Else
                    Call mbush_cmb_konto_sipas_Firmes(C_firma.Value)
                    Call mbush_Fushat(C_firma.Value, DG.Item(0, DG.CurrentRow.Index).Value)
                End If

            End If

        Catch ex As Exception
            ' On any error the inputs are cleared so no partly loaded row stays on screen, and
            ' then the message is shown.
            Call pasterfushat()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Searches all firms for employees whose Vrb_EMBG equals the text typed in cmb_embg, and binds
    ''' the results back into the same combo. Each row's value is Vrb_Firma and its display is
    ''' '(Vrb_ID)     Firma_Emri'. cmb_embg_RowSelected relies on that format to recover Vrb_ID.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click

        Dim dt_Studenti As DataSet
        dt_Studenti = New DataSet

        Dim SqlComand As String
        Dim ilist As IComboFilter

        SqlComand = " SELECT plt_vraboteni.Vrb_Firma, concat('(',plt_vraboteni.Vrb_ID,')     ', plt_firma.Firma_Emri) as Emri " &
                    "FROM plt_vraboteni , plt_firma " &
                    "WHERE plt_vraboteni.Vrb_EMBG = @embg AND plt_vraboteni.Vrb_Firma = plt_firma.Firma_ID "


        Dim conection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            conection = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            conection.Open()
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand

            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            dt_Studenti.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlComand, conection)
            ' The typed text goes in as a command parameter and is not spliced into the SQL
            ' string.
            da.SelectCommand.Parameters.AddWithValue("@embg", cmb_embg.Text)
            da.Fill(dt_Studenti, "TABELA")
            ' If the query fails, the message is shown and the combo is left as it was.
            conection.Close()
        Catch ex As Exception
            If conection IsNot Nothing Then conection.Close()
            MsgBox(ex.ToString)

        End Try

        ' Fill creates TABELA even when nothing matches, so an empty result still rebinds the
        ' combo, to an empty list.
        If dt_Studenti.Tables.Count = 0 Then Exit Sub
        With cmb_embg
            .DataSource = dt_Studenti
            .DataMember = ("")

            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Vrb_Firma"

            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

            ' Column 0 is Vrb_Firma, hidden because it only serves as the value. Column 1 is the
            ' display text.
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Width = 450

            .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Вработен во Правен Субјект"
            .MaxDropDownItems = 20


        End With

        ' An IComboFilter is attached on the EMRI column, and then the dropdown is opened so the
        ' matches show at once.
        ilist = New IComboFilter(cmb_embg, "EMRI")
        cmb_embg.Select()
        cmb_embg.Focus()
        cmb_embg.ToggleDropdown()


    End Sub

    Private Sub cmb_embg_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_embg.EditorButtonClick
        cmb_embg.Value = Nothing
    End Sub

    ''' <summary>
    ''' Reacts to a pick from the search results. Value must be a numeric firm ID, and the text must
    ''' contain both parentheses.
    ''' </summary>
    Private Sub cmb_embg_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cmb_embg.RowSelected
        If cmb_embg.Value = Nothing Then

            Exit Sub
        Else

            If IsNumeric(cmb_embg.Value) Then
                If (cmb_embg.Text.Contains("(") AndAlso cmb_embg.Text.Contains(")")) Then
                    CMB_EMBG_Firma_ID = ""
                    Dim start As Byte = cmb_embg.Text.IndexOf("(")
                    Dim stopNum As Byte = cmb_embg.Text.IndexOf(")")

                    ' GetChar is 1-based while IndexOf is 0-based, so with '(' at index 0,
                    ' positions 2 to stopNum are exactly the characters inside. Example: '(12)
                    ' Firma' gives stopNum 3, reads positions 2 and 3, and yields
                    ' CMB_EMBG_Firma_ID '12'.
                    For i As Integer = 2 To stopNum
                        CMB_EMBG_Firma_ID &= GetChar(cmb_embg.Text, i)
                    Next
                    ' Clears the inputs first, then refills the grid for the firm in Value and
                    ' loads the fields for that Vrb_ID.
                    Call pasterfushat()
                    Call mbush_DG(cmb_embg.Value)
                    Call mbush_Fushat(cmb_embg.Value, CMB_EMBG_Firma_ID)

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The editor button empties the combo. The same pattern is used for cmb_embg above and for
    ''' c_VrstaDejnost and c_pddOrgan below.
    ''' </summary>
    Private Sub C_BolOrgan_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_BolOrgan.EditorButtonClick
        C_BolOrgan.Value = Nothing
    End Sub

    Private Sub c_VrstaDejnost_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_VrstaDejnost.EditorButtonClick
        c_VrstaDejnost.Value = Nothing
    End Sub

    Private Sub c_pddOrgan_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_pddOrgan.EditorButtonClick
        c_pddOrgan.Value = Nothing
    End Sub

    ''' <summary>
    ''' Derives the net amount into t_Neto from the gross in t_Bruto when the gross box is left.
    ''' Contributions are taken on the entered gross. A 10% tax is charged only on what remains
    ''' after subtracting the contributions and Iznos (8228).
    ''' </summary>
    Private Sub t_Bruto_Leave(sender As System.Object, e As System.EventArgs) Handles t_Bruto.Leave
        Try

            Dim PenZioOsig As Double
            Dim ZdravstvenoOsig As Double
            Dim AkmsOsig As Double
            Dim BezrabotnOsig As Double
            Dim Procent As Double
            Dim Iznos As Double
            Dim Vkupno As Double
            Dim bruto As Double

            Dim obracuna As Double
            Dim obracunaBruto As Double
            Dim IznosZaDanoki As Double
            Dim IznosDanok As Double
            Dim SE_Vkupno As Double

            PenZioOsig = 18.8 'ZO
            ZdravstvenoOsig = 7.5
            AkmsOsig = 0.5
            BezrabotnOsig = 1.2
            Procent = 11.111

            IznosDanok = 10
            Iznos = 8228
            bruto = t_Bruto.Value
            If bruto < 21000 And c_VrstaDejnost.Value = Nothing Then
                MsgBox("Минимална плата во РМ е 14,500 ден. Ако пишувате помала мин плата на Вработен го кршите законот за мин. плата!", MsgBoxStyle.Information, "ВНИМАНИЕ !!!!")
            End If


            ' From here on, the four rate variables are reused to hold amounts instead of
            ' percentages.
            PenZioOsig = bruto * PenZioOsig / 100
            ZdravstvenoOsig = bruto * ZdravstvenoOsig / 100
            AkmsOsig = bruto * AkmsOsig / 100
            BezrabotnOsig = bruto * BezrabotnOsig / 100

            Vkupno = PenZioOsig + ZdravstvenoOsig + AkmsOsig + BezrabotnOsig

            obracuna = bruto - Vkupno
            obracunaBruto = obracuna - Iznos
            ' When contributions plus 8228 exceed the gross, no tax is charged and the fixed
            ' 5364.8 from the 19160 base is subtracted instead. Example: a gross of 10000 leaves
            ' 7200 − 8228 < 0, so the net is 10000 − 5364.8 = 4635.2.
            If obracunaBruto < 0 Then
                t_Neto.Value = bruto - (18.8 + 7.5 + 0.5 + 1.2) * 19160 / 100
                Exit Sub
            End If

            ' Example: a gross of 30000 gives contributions of 8400, a taxable amount of 30000 −
            ' 8400 − 8228 = 13372 and tax of 1337.2. The net is then 30000 − 9737.2 = 20262.8.
            IznosZaDanoki = obracunaBruto * IznosDanok / 100

            SE_Vkupno = IznosZaDanoki + Vkupno
            t_Neto.Value = bruto - SE_Vkupno

            Exit Sub

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Fills cmb_konto_vrab with accounts for one firm. It first reads the firm's Firma_DB name
    ''' from plt_firma over the main connection. It then opens a second connection, using server and
    ''' login from My.Settings, to the database named Prg_Rabotna_Godina + '_' + that name. There it
    ''' lists the konplan_anal rows whose Anal_konto starts with 240.
    ''' </summary>
    Public Sub mbush_cmb_konto_sipas_Firmes(FirmaID As Integer)
        Dim DB_Name As String = ""
        Dim SqlComand As String

        SqlComand = "SELECT Firma_DB FROM plt_firma WHERE Firma_ID = " & FirmaID
        Dim dt_Studenti As DataTable
        dt_Studenti = New DataTable

        Dim conection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim conectionTabela As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try

            conection = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            conection.Open()
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

            dt_Studenti.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlComand, conection)
            da.Fill(dt_Studenti)

            conection.Close()

            ' Exactly one match is required. None or several leave DB_Name empty, and the method
            ' then returns without changing the combo.
            If dt_Studenti.Rows.Count = 1 Then
                DB_Name = dt_Studenti.Rows(0).Item(0)
            Else
                DB_Name = ""
            End If


            Dim DS_opstiniRM As DataSet
            DS_opstiniRM = New DataSet
            If DB_Name = "" Then
                DS_opstiniRM.Clear()
                Exit Sub
            End If

            Dim DataBaseName As String

            DataBaseName = ("server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=" & My.Settings.Prg_Rabotna_Godina & "_" & DB_Name)

            Dim Sql As String

            Sql = "SELECT Anal_konto, CONCAT(Anal_konto,' - ', Anal_Emri) as KONTO FROM konplan_anal WHERE Anal_konto like '240%';"
            conectionTabela = New MySql.Data.MySqlClient.MySqlConnection(DataBaseName)
            conectionTabela.Open()
            Dim cmdTabela As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            Dim daTabela As MySql.Data.MySqlClient.MySqlDataAdapter

            DS_opstiniRM.Clear()
            daTabela = New MySql.Data.MySqlClient.MySqlDataAdapter(Sql, conectionTabela)
            daTabela.Fill(DS_opstiniRM, "tabela")

            conectionTabela.Close()


            With cmb_konto_vrab
                .DataSource = DS_opstiniRM
                .DataMember = ("")

                .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

                .ValueMember = "Anal_konto"

                .DisplayMember = "KONTO"
                .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

                ' Anal_konto is the hidden value column, and the visible column shows 'konto -
                ' name'.
                .DisplayLayout.Bands(0).Columns(0).Hidden = True
                .DisplayLayout.Bands(0).Columns(1).Width = 450

                .MaxDropDownItems = 10

            End With


            Dim ilist_konto_sintetichko As IComboFilter
            ilist_konto_sintetichko = New IComboFilter(cmb_konto_vrab, "KONTO")


        Catch ex As Exception
            ' Depending on where the failure happened, either connection may still be open, so
            ' both are closed if they exist.
            If conection IsNot Nothing Then conection.Close()
            If conectionTabela IsNot Nothing Then conectionTabela.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
