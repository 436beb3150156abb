' Fills two account look-up combos from the konplan_anal table, validates the header fields of a
' foreign-currency entry, and hands those values to Vlezni_Devizni_Kal_Stavki when the continue
' button is clicked. kontrollo runs first and stops at the first failing field, tinting it. Only a
' True result lets btn_prodolzi_Click copy every header value into the item form, which opens
' modally; once it closes, this form closes too. The llojforme, BrDok, Dok_ID and OldFID fields
' decide whether the item form starts a new document or edits an existing one. The small buttons
' open catalog dialogs and then call the matching mbush_cmb_ routine after the dialog closes.
' Option Compare Text makes every string comparison here case-insensitive, including the Select
' Case on llojforme and the setting checks.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinListBar
Partial Public Class Vlezni_Devizni_Kal_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the accounts whose Anal_konto begins with 130 into cmb_DDV. CONCAT builds an EMRI
    ''' column for each row, so konto 130100 with name X becomes "130100 - X". Only that column is
    ''' shown, while Value returns the bare Anal_konto, which btn_prodolzi_Click passes on as
    ''' Par_ShpediterDDVKonto. UltraButton5_Click calls this again to reload the list.
    ''' </summary>
    Public Sub mbush_cmb_DDV()
        Dim strSQL As String
        strSQL = " SELECT " _
                & vbTab & "konplan_anal.Anal_konto, " _
                & vbTab & "konplan_anal.Anal_Emri, " _
                & vbTab & "CONCAT( " _
                & vbTab & vbTab & "konplan_anal.Anal_konto, " _
                & vbTab & vbTab & "' - ', " _
                & vbTab & vbTab & "konplan_anal.Anal_Emri " _
                & vbTab & ") AS EMRI " _
                & " FROM " _
                & vbTab & "konplan_anal" _
                & " WHERE " _
                & vbTab & "konplan_anal.Anal_konto LIKE '130%' "

        ' The DataSet is bound after the Try only if loading succeeded. A database error shows the
        ' exception text instead of being raised to the caller.
        Dim DSIzvestajZbirno_All As New DataSet
        Try
            ' Using disposes the connection even when Open or Fill throws, so the explicit Close
            ' below runs only on success.
            Using vConnection As New MySqlConnection(My.Settings.DBConnStr)
            vConnection.Open()
            Dim vCommand = New MySqlCommand
            DSIzvestajZbirno_All.Clear()
            Dim adapter As New MySqlDataAdapter(strSQL, vConnection)
            ' Fill creates table TABELA with the three selected columns in select order. The
            ' positional indexes used when binding rely on that order: 0 is Anal_konto, 1 is
            ' Anal_Emri and 2 is EMRI.
            adapter.Fill(DSIzvestajZbirno_All, "TABELA")

            vConnection.Close()
            End Using
        Catch ex As Exception
            ' Exit Sub skips the binding below, so a failed reload leaves cmb_DDV with whatever
            ' binding it already had.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Binding happens only after a successful load. ValueMember and DisplayMember name query
        ' columns, so renaming the EMRI alias or Anal_konto in the SELECT breaks the combo.
        Me.cmb_DDV.DataSource = DSIzvestajZbirno_All
        Me.cmb_DDV.DataMember = ""
        Me.cmb_DDV.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        Me.cmb_DDV.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        Me.cmb_DDV.ValueMember = "Anal_konto"
        Me.cmb_DDV.DisplayMember = "EMRI"
        Me.cmb_DDV.DisplayStyle = EmbeddableElementDisplayStyle.Standard
        ' Columns are hidden by position, so reordering the SELECT list would hide different
        ' columns and could expose the raw account fields.
        Me.cmb_DDV.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_DDV.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_DDV.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_DDV.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Me.cmb_DDV.MaxDropDownItems = 20

    End Sub


    ''' <summary>
    ''' Works like mbush_cmb_DDV but selects accounts starting with 500000, then appends ten fixed
    ''' currency rows. The list therefore mixes database accounts with currency codes. For a fixed
    ''' row, Value is the three-letter code, such as EUR, and that is what becomes Par_Valuta.
    ''' </summary>
    Public Sub mbush_cmb_Valuta()
        Dim strSQL As String
        strSQL = " SELECT " _
                & vbTab & "konplan_anal.Anal_konto, " _
                & vbTab & "konplan_anal.Anal_Emri, " _
                & vbTab & "CONCAT( " _
                & vbTab & vbTab & "konplan_anal.Anal_konto, " _
                & vbTab & vbTab & "' - ', " _
                & vbTab & vbTab & "konplan_anal.Anal_Emri " _
                & vbTab & ") AS EMRI " _
                & " FROM " _
                & vbTab & "konplan_anal" _
                & " WHERE " _
                & vbTab & "konplan_anal.Anal_konto LIKE '500000%' "

        Dim DSIzvestajZbirno_All As New DataSet
        Try
            Using vConnection As New MySqlConnection(My.Settings.DBConnStr)
            vConnection.Open()
            Dim vCommand = New MySqlCommand
            DSIzvestajZbirno_All.Clear()
            Dim adapter As New MySqlDataAdapter(strSQL, vConnection)
            adapter.Fill(DSIzvestajZbirno_All, "TABELA")

            ' Appended rows are filled by column position to match the select order. Column 0
            ' holds the code that ValueMember returns and column 2 the shown text. The rows are
            ' added to the in-memory table only, after the database rows and in the order written
            ' here.
            Dim nRow As DataRow
            nRow = DSIzvestajZbirno_All.Tables(0).NewRow

            nRow(0) = "EUR"
            nRow(1) = "Euro"
            nRow(2) = "EUR - Euro"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "USD"
            nRow(1) = "United Stated Dolar"
            nRow(2) = "USD - United Stated Dolar"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "CHF"
            nRow(1) = "Swiss franc"
            nRow(2) = "CHF - Swiss franc"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)


            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "LEK"
            nRow(1) = "Leku Shqiptar"
            nRow(2) = "LEK - Leku Shqiptar"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "YTL"
            nRow(1) = "Turkish Lira"
            nRow(2) = "YTL - Turkish Lira"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "GBP"
            nRow(1) = "British pound sterling"
            nRow(2) = "GBP - British pound sterling"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "HRK"
            nRow(1) = "Croatian kuna"
            nRow(2) = "HRK - Croatian kuna"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "BGN"
            nRow(1) = "Bulgarian lev"
            nRow(2) = "BGN - Bulgarian lev"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "PLN"
            nRow(1) = "Polish złoty"
            nRow(2) = "PLN - Polish złoty"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            nRow = DSIzvestajZbirno_All.Tables(0).NewRow
            nRow(0) = "DIN"
            nRow(1) = "Serbian Dinar"
            nRow(2) = "DIN - Serbian Dinar"
            DSIzvestajZbirno_All.Tables(0).Rows.Add(nRow)

            vConnection.Close()
            End Using
        Catch ex As Exception
            ' The fixed currencies are built inside the Try, so a failed query adds none of them,
            ' and the combo keeps its earlier binding.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' The binding mirrors cmb_DDV exactly; only the data source differs.
        Me.cmb_Valuta.DataSource = DSIzvestajZbirno_All
        Me.cmb_Valuta.DataMember = ""
        Me.cmb_Valuta.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        Me.cmb_Valuta.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        Me.cmb_Valuta.ValueMember = "Anal_konto"
        Me.cmb_Valuta.DisplayMember = "EMRI"
        Me.cmb_Valuta.DisplayStyle = EmbeddableElementDisplayStyle.Standard
        Me.cmb_Valuta.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Valuta.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Valuta.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Valuta.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Me.cmb_Valuta.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Runs kontrollo first, and only on True are the header values copied into a new
    ''' Vlezni_Devizni_Kal_Stavki. The item form is shown modally, so this method waits until it
    ''' closes, then disposes it and closes this form as well. A llojforme that matches neither case
    ''' does nothing further after validation.
    ''' </summary>
    Private Sub btn_prodolzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prodolzi.Click
        If kontrollo() = True Then

            Select Case llojforme
                Case "Insert"
                    Dim forma As New Vlezni_Devizni_Kal_Stavki

                    ' Combo Values are the ValueMember keys, not the shown text; cmb_DDV, for
                    ' example, yields the Anal_konto.
                    forma.Par_PrimenoVo1 = cmb_PrimenoVo.Value
                    forma.Par_PrimenoVo2 = cmb_primeno2.Value
                    forma.Par_Dobavuvac = cmb_dobavuvac.Value
                    forma.Par_BrFakturaDev = txt_brojFakt.Text
                    forma.Par_Datum = cmb_data.Value
                    forma.Par_UCDBroj = txt_UCDbroj.Text
                    forma.Par_Kurs = txt_kurs.Value
                    forma.Par_Valuta = cmb_Valuta.Value
                    forma.Par_Iznoscarina232 = txt_Iznoscarina232.Value
                    forma.Par_ShpediterKonto = cmb_Spediter.Value
                    forma.Par_ShpediterFra = txt_SpediterFraBroj.Text
                    forma.Par_ShpediterIznosfra = txt_SpedFaturaIznos.Value
                    forma.Par_ShpediterUslugiKonto = cmb_SpediterskiUslugi.Value
                    forma.Par_ShpediterUslugiIznos = txt_SpedUslugiVkupno.Value
                    forma.Par_ShpediterDDVKonto = cmb_DDV.Value
                    forma.Par_ShpediterDDVIznos = txt_DDV_vkupno.Value
                    forma.Par_TransportKonto = cmb_transport.Value
                    forma.Par_TransportIznos = txt_transport_Iznos.Value
                    forma.Par_TransportBrdok = txt_transport_brdok.Text
                    forma.Par_OsigKonto = cmb_osiguruvanje.Value
                    forma.Par_OsigIznos = txt_Osig_Iznos.Value
                    forma.Par_OsigBrdok = txt_osig_brfakture.Text
                    forma.Par_TaksaKonto = cmb_carinskaTaksa.Value
                    forma.Par_TaksaIznos = txt_taksa_iznos.Value
                    forma.Par_TaksaBrDok = txt_taksa_brdok.Text
                    forma.Par_DrugoKonto = cmb_Drugo.Value
                    forma.Par_DrugoIznos = txt_drugo_iznos.Value
                    forma.Par_DrugoBrDok = txt_drugo_brdok.Text
                    forma.Par_ShpediterTroshIznos = txt_SpedTroshociVkupno.Value
                    forma.Par_ShpediterTroshKonto = cmb_SpediterskiTroshoci.Value
                    forma.Par_LlojForme = "Insert"

                    ' A new document starts with a document number and ID of zero and an empty
                    ' FID.
                    forma.Par_BrDok = 0
                    forma.Par_MatBrID = 0
                    forma.Par_FID = ""
                    forma.Par_Analitika_DEV = cmb_analitika_221.Value
                    forma.Par_Analitika = cmb_analitika_domas.Value
                    forma.ShowDialog()
                    forma.Dispose()
                    Me.Close()

                Case "Update"
                    Dim forma As New Vlezni_Devizni_Kal_Stavki

                    forma.Par_PrimenoVo1 = cmb_PrimenoVo.Value
                    forma.Par_PrimenoVo2 = cmb_primeno2.Value
                    forma.Par_Dobavuvac = cmb_dobavuvac.Value
                    forma.Par_BrFakturaDev = txt_brojFakt.Text
                    forma.Par_Datum = cmb_data.Value
                    forma.Par_UCDBroj = txt_UCDbroj.Text
                    forma.Par_Kurs = txt_kurs.Value
                    forma.Par_Valuta = cmb_Valuta.Value
                    forma.Par_Iznoscarina232 = txt_Iznoscarina232.Value
                    forma.Par_ShpediterKonto = cmb_Spediter.Value
                    forma.Par_ShpediterFra = txt_SpediterFraBroj.Text
                    forma.Par_ShpediterIznosfra = txt_SpedFaturaIznos.Value
                    forma.Par_ShpediterUslugiKonto = cmb_SpediterskiUslugi.Value
                    forma.Par_ShpediterUslugiIznos = txt_SpedUslugiVkupno.Value
                    forma.Par_ShpediterDDVKonto = cmb_DDV.Value
                    forma.Par_ShpediterDDVIznos = txt_DDV_vkupno.Value
                    forma.Par_TransportKonto = cmb_transport.Value
                    forma.Par_TransportIznos = txt_transport_Iznos.Value
                    forma.Par_TransportBrdok = txt_transport_brdok.Text
                    forma.Par_OsigKonto = cmb_osiguruvanje.Value
                    forma.Par_OsigIznos = txt_Osig_Iznos.Value
                    forma.Par_OsigBrdok = txt_osig_brfakture.Text
                    forma.Par_TaksaKonto = cmb_carinskaTaksa.Value
                    forma.Par_TaksaIznos = txt_taksa_iznos.Value
                    forma.Par_TaksaBrDok = txt_taksa_brdok.Text
                    forma.Par_DrugoKonto = cmb_Drugo.Value
                    forma.Par_DrugoIznos = txt_drugo_iznos.Value
                    forma.Par_DrugoBrDok = txt_drugo_brdok.Text
                    forma.Par_ShpediterTroshIznos = txt_SpedTroshociVkupno.Value
                    forma.Par_ShpediterTroshKonto = cmb_SpediterskiTroshoci.Value
                    forma.Par_LlojForme = "Update"

                    ' These three values identify the document being edited. Apart from
                    ' Par_LlojForme, they are the only inputs that differ from the Insert branch.
                    forma.Par_BrDok = BrDok
                    forma.Par_MatBrID = Dok_ID
                    forma.Par_FID = OldFID
                    forma.Par_Analitika_DEV = cmb_analitika_221.Value
                    forma.Par_Analitika = cmb_analitika_domas.Value
                    forma.ShowDialog()
                    forma.Dispose()
                    Me.Close()
            End Select


        Else
            ' Focus always returns to cmb_PrimenoVo, whichever field failed; the failing field is
            ' the one kontrollo tinted.
            MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Me.cmb_PrimenoVo.Select()
            Me.cmb_PrimenoVo.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Checks the fields in a fixed order and returns False at the first failure, tinting that
    ''' control. Controls checked earlier are reset to white, while later ones keep their previous
    ''' colour. Returns True only after every check passes.
    ''' </summary>
    Public Function kontrollo() As Boolean

        ' The supplier value must be present and numeric: 1203 passes, while a text code fails.
        If cmb_dobavuvac.Value = Nothing Then
            cmb_dobavuvac.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        ElseIf IsNumeric(cmb_dobavuvac.Value) = True Then
            cmb_dobavuvac.Appearance.BackColor = Color.White
        Else
            cmb_dobavuvac.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If

        If cmb_Valuta.Value = Nothing Then
            ' This field is tinted LightCyan rather than the LightSalmon used for every other
            ' failure.
            cmb_Valuta.Appearance.BackColor = Color.LightCyan
            kontrollo = False
            Exit Function
        Else
            cmb_Valuta.Appearance.BackColor = Color.White
        End If

        ' Only a rate of exactly zero fails; the sign is not tested.
        If Me.txt_kurs.Value = 0 Then
            txt_kurs.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        Else
            txt_kurs.Appearance.BackColor = Color.White
        End If

        If Me.txt_UCDbroj.Value = Nothing Then
            txt_UCDbroj.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        Else
            txt_UCDbroj.Appearance.BackColor = Color.White
        End If


        ' The year and analytic checks apply only when Prg_llojProgrami is KNIG, compared
        ' case-insensitively. Any date whose year differs from Prg_Rabotna_Godina fails.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            If CDate(cmb_data.Value).Year <> My.Settings.Prg_Rabotna_Godina Then
                cmb_data.Appearance.BackColor = Color.LightSalmon
                kontrollo = False
                Exit Function
            Else
                cmb_data.Appearance.BackColor = Color.White
            End If

            ' When Prg_Fin_Subanalitika is 1, both analytic combos must hold a value; an empty
            ' string or Nothing fails.
            If My.Settings.Prg_Fin_Subanalitika = 1 Then
                If cmb_analitika_221.Value = "" Or cmb_analitika_221.Value = Nothing Then
                    cmb_analitika_221.Appearance.BackColor = Color.LightSalmon
                    kontrollo = False
                    Exit Function
                Else
                    cmb_analitika_221.Appearance.BackColor = Color.White
                End If
                If cmb_analitika_domas.Value = "" Or cmb_analitika_domas.Value = Nothing Then
                    cmb_analitika_domas.Appearance.BackColor = Color.LightSalmon
                    kontrollo = False
                    Exit Function
                Else
                    cmb_analitika_domas.Appearance.BackColor = Color.White
                End If
            End If

        End If


        ' Fails only when both combos are empty. Either one filled is enough, and then both are
        ' reset to white.
        If cmb_PrimenoVo.Value = Nothing And cmb_primeno2.Value = Nothing Then
            cmb_PrimenoVo.Appearance.BackColor = Color.LightSalmon
            cmb_primeno2.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        cmb_PrimenoVo.Appearance.BackColor = Color.White
        cmb_primeno2.Appearance.BackColor = Color.White

        Return True
    End Function


    ''' <summary>
    ''' Turns Enter into Tab so that Enter moves to the next control, and returns True to swallow
    ''' the original key. When either button has focus, or for any other key, the function falls
    ''' through and returns False, its default value. The key is then processed normally, so Enter
    ''' presses the focused button.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If (btn_prodolzi.Focused) Or btn_otkazi.Focused Then

        Else
            If keyData = Keys.Enter Then
                System.Windows.Forms.SendKeys.Send("{Tab}")
                Return True
            End If
        End If


    End Function

    Private Sub btn_otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens Mat_Kat_OrgEdinica_Par in Insert mode and, after the modal dialog closes, calls
    ''' mbush_cmb_PrimenoVo. UltraButton8 does the same but calls mbush_cmb_PrimenoVo2.
    ''' </summary>
    Private Sub btn_usluga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_usluga.Click
        Dim forma As New Mat_Kat_OrgEdinica_Par
        forma.Lloj_Forme = "Insert"
        forma.ShowDialog()
        Call mbush_cmb_PrimenoVo()
    End Sub

    Private Sub UltraButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton8.Click
        Dim forma As New Mat_Kat_OrgEdinica_Par
        forma.Lloj_Forme = "Insert"
        forma.ShowDialog()
        Call mbush_cmb_PrimenoVo2()
    End Sub

    ''' <summary>
    ''' Opens Mat_Kat_Kupuvac_Par with DZ preset in both t_zemja and Par_KupDob, then calls
    ''' mbush_cmb_Spediter once the dialog closes. UltraButton4, 6, 7 and 9 repeat this pattern,
    ''' each with its own refill call.
    ''' </summary>
    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton3.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "DZ"
        forma.ShowDialog()
        Call mbush_cmb_Spediter()
    End Sub

    ''' <summary>
    ''' Opens Fin_NewLook_Konto_new with no presets, then calls mbush_cmb_Spediter_Troshoci.
    ''' UltraButton5 opens the same dialog but reloads cmb_DDV instead.
    ''' </summary>
    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        Dim forma As New Fin_NewLook_Konto_new
        forma.ShowDialog()
        Call mbush_cmb_Spediter_Troshoci()
    End Sub

    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton5.Click
        Dim forma As New Fin_NewLook_Konto_new
        forma.ShowDialog()
        Call mbush_cmb_DDV()
    End Sub

    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "DZ"
        forma.ShowDialog()
        Call mbush_cmb_Transport()
    End Sub

    Private Sub UltraButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton7.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "DZ"
        forma.ShowDialog()
        Call mbush_cmb_Osiguruvanje()
    End Sub

    Private Sub UltraButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton6.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "DZ"
        forma.ShowDialog()
        Call mbush_cmb_Carinskataksa()
    End Sub

    Private Sub UltraButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton9.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "DZ"
        forma.ShowDialog()
        Call mbush_cmb_Drugo()
    End Sub

    ''' <summary>
    ''' This is the only catalog button that presets DS instead of DZ. It then calls
    ''' mbush_cmb_Dobavuvaci, whose combo kontrollo requires to hold a numeric value.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DS"
        forma.Par_KupDob = "DS"
        forma.ShowDialog()
        Call mbush_cmb_Dobavuvaci()
    End Sub
End Class
