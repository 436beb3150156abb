' Records a payment for the invoice in the selected grid row, opens a dialog to change a
' document's character, and keeps the browse date range in step with the period selector and the
' "today" checkbox. Uplata opens a prefilled cash-desk dialog and reads _Iznos_Drugi once it
' closes. A non-zero amount deletes the row's debit entries, posts new ones through Promet_Incizo
' and _Incizo_Uplata_Vlezna_Faktura, and reloads the grid. The date handlers write one range to
' the form fields, the global fields and both pickers, save the period code in settings, and call
' refreshGrid.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI

Partial Public Class MatEX_PLT_Browse
    Inherits System.Windows.Forms.Form

    Public Sub Uplata()
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' Kupuvac_ID is used below, after this call, as the customer for the dialog and for the
        ' posting. The call receives column 4 of the row.
        MeriteDhenat_Kupuvac(DG.Item(4, DG.CurrentRow.Index).Value)
        Dim frm As New MatEX_Financii_Blagajna_Par
        frm.Par_VI = "I"
        frm.mbush_cmb_ProdaznoMesto()
        frm.mbush_cmb_Klient()
        frm.Par_OldFID = DG.Item(15, DG.CurrentRow.Index).Value
        frm.Par_Datum = Now
        frm.t_iznos.Value = NUmDec2(DG.Item(9, DG.CurrentRow.Index).Value, My.Settings.Firma_RumbDec)
        frm.cmb_Kupuvac.Value = Kupuvac_ID
        frm.Par_llojforme = "Insert"
        frm.t_opis.Text = "Fakt.: " & DG.Item(6, DG.CurrentRow.Index).Value
        frm.cmb_OE.Value = DG.Item(0, DG.CurrentRow.Index).Value
        frm.cmb_tip.Value = "663800"
        frm.Par_BrDok = DG.Item(3, DG.CurrentRow.Index).Value
        frm.ShowDialog()
        ' _Iznos_Drugi is read after the dialog closes. When it is zero, nothing is deleted or
        ' posted and the grid is not refreshed.
        If _Iznos_Drugi = 0 Then
            Exit Sub
        End If
        ' The existing debit rows are removed only once an amount has been entered.
        Delete_Promet_Out_PLT_Browse(DG.Item(15, DG.CurrentRow.Index).Value, DG.Item(0, DG.CurrentRow.Index).Value)


        ' The row's FID (column 15) and point of sale (column 0) are passed here. These are the
        ' same keys the delete just used, so the new debit entry replaces the removed ones.
        Promet_Incizo(DG.Item(2, DG.CurrentRow.Index).Value, DG.Item(0, DG.CurrentRow.Index).Value, Kupuvac_ID, "D", Now, DG.Item(3, DG.CurrentRow.Index).Value, "PLT: " & DG.Item(6, DG.CurrentRow.Index).Value, "D", _Iznos_Drugi, 0, DG.Item(15, DG.CurrentRow.Index).Value, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
        _Incizo_Uplata_Vlezna_Faktura(DG.Item(15, DG.CurrentRow.Index).Value, NUmDec2(_Iznos_Drugi, My.Settings.Firma_RumbDec))
        refreshGrid()
    End Sub
    Sub Delete_Promet_Out_PLT_Browse(ByVal FID As String, ByVal MatProm_ProdMesto As String)

        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As New MySqlCommand

            ' A row is removed only when it matches both the point of sale and the FID and has
            ' MatProm_Dolzi above zero. Credit rows under the same FID stay. When no row matches,
            ' the statement simply affects nothing.
            Dim queryStr As String = "DELETE FROM mat_promet  WHERE MatProm_ProdMesto=@MatProm_ProdMesto AND MatProm_FID=@MatProm_FID AND MatProm_Dolzi > 0;"
            conn.Open()

            With command
                .CommandText = queryStr
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_FID", FID)
                .ExecuteNonQuery()
            End With

            conn.Close()
            End Using

        Catch ex As Exception
            ' The exception is rethrown unchanged. Uplata has no handler, so a database error
            ' stops it before Promet_Incizo runs.
            Throw
        End Try

    End Sub

    Private Sub cmb_plateno_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_plateno.SelectionChanged
        refreshGrid()
    End Sub
    Private Sub EvidentoPagesëToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvidentoPagesëToolStripMenuItem.Click
        Uplata()
    End Sub

    ''' <summary>
    ''' The dialog gets its values from the row's cells by column position. The grid reloads after
    ''' the dialog closes, whatever the user did in it.
    ''' </summary>
    Private Sub ПромениКарактерНаДокументToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПромениКарактерНаДокументToolStripMenuItem.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim frm = New MatEX_PLT_PromKarakter
        frm.Par_TipDok = DG.Item(2, DG.CurrentRow.Index).Value
        frm.Par_BrDOk = DG.Item(3, DG.CurrentRow.Index).Value
        frm.Par_BrFaktura = DG.Item(6, DG.CurrentRow.Index).Value
        frm.Par_Dobavuvac = DG.Item(4, DG.CurrentRow.Index).Value
        frm.Par_DobavuvacIme = DG.Item(5, DG.CurrentRow.Index).Value
        frm.Par_OldFID = DG.Item(15, DG.CurrentRow.Index).Value
        frm.Par_NabVrednost = DG.Item(9, DG.CurrentRow.Index).Value
        frm.Par_ProdVrednost = DG.Item(13, DG.CurrentRow.Index).Value

        frm.Par_OE = DG.Item(0, DG.CurrentRow.Index).Value
        frm.Par_Datum = DG.Item(1, DG.CurrentRow.Index).Value


        frm.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub chk_denes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_denes.CheckedChanged
        If chk_denes.Checked = True Then
            cmb_odberi_meseci.Value = "D"
            Dim d1, d2 As Date
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                ' In KNIG mode the range is the whole working year; for example, 2024 gives
                ' "01.01.2024" to "31.12.2024". Otherwise both ends are the current moment.
                d1 = "01.01." & My.Settings.Prg_Rabotna_Godina
                d2 = "31.12." & My.Settings.Prg_Rabotna_Godina
            Else
                d1 = Now
                d2 = Now
            End If

            Forma_Prej_date = d1
            Forma_Deri_date = d2
            globDataPrej = d1
            globDataDeri = d2

            cmb_OD.Value = d1
            cmb_Do.Value = d2
            refreshGrid()
        Else
            ' The handler resets to "G" only while the selector still reads "D". When the
            ' selection handler unchecks the box after the user picks another period, that period
            ' is kept.
            If cmb_odberi_meseci.Value <> "D" Then Exit Sub
            cmb_odberi_meseci.Value = "G"
            Dim d1, d2 As Date
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                d1 = "01.01." & My.Settings.Prg_Rabotna_Godina
                d2 = "31.12." & My.Settings.Prg_Rabotna_Godina
            Else
                d1 = "01.01." & Now.Year.ToString
                d2 = "31.12." & Now.Year.ToString
            End If

            Forma_Prej_date = d1
            Forma_Deri_date = d2

            globDataPrej = d1
            globDataDeri = d2

            cmb_OD.Value = d1
            cmb_Do.Value = d2
            refreshGrid()
        End If
        ' An early exit above skips this save, so the stored period code changes only when a range
        ' was applied.
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value
        My.Settings.Save()
    End Sub

    Private Sub cmb_odberi_meseci_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_odberi_meseci.SelectionChanged
        ' The pickers below copy Forma_Prej_date and Forma_Deri_date after this call, so the call
        ' has to come first.
        Rregullojdata_browse(cmb_odberi_meseci.Value)
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value

        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date


        If cmb_odberi_meseci.Value = "D" Then
            chk_denes.Checked = True
        Else
            chk_denes.Checked = False
        End If
        My.Settings.Save()

        refreshGrid()
    End Sub
End Class
