' Locks or unlocks the employee editors, reloads the employee grid from three filter fields, and
' fetches a total of other deductions from MySQL. Changing the grid selection always relocks the
' editors before the selected row is handled. The edit button is the only way to unlock them here.
' The deductions button opens a browse dialog for the current firm and EMBG. After that dialog
' closes, it sums the stored deductions again and writes the total into t_odbDrugi.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.DataRowView
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Public Class plt_Buxhet_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BoniReadonly runs first, so moving to another row leaves the form locked even if the edit
    ''' state was on. The first grid column holds the row key. If that key is DBNull or Nothing,
    ''' pasterfushat is called; otherwise mbush_Fushat receives the firm and the key. Exceptions
    ''' raised here are caught and ignored.
    ''' </summary>
    Private Sub DG_SelectionChanged(sender As Object, e As System.EventArgs) Handles DG.SelectionChanged
        BoniReadonly()
        Try
            If DG.Rows.Count > 0 Then
                If IsDBNull(DG(0, DG.CurrentRow.Index).Value) = True OrElse DG(0, DG.CurrentRow.Index).Value = Nothing Then
                    pasterfushat()
                Else
                    mbush_Fushat(C_firma.Value, DG(0, DG.CurrentRow.Index).Value)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Locks every editor and disables btn_Snimi and Btn_Drugi_Odbitoci. T_sifra is locked here,
    ''' but BoniReadonlyJO never unlocks it, so it stays read-only in the edit state as well.
    ''' </summary>
    Sub BoniReadonly() ''vo ovaa state vraboteniot i delovodniot ne vnesuvaat podatoci
        Me.T_sifra.ReadOnly = True
        Me.t_deled.ReadOnly = True
        Me.t_Ime.ReadOnly = True
        Me.t_prezime.ReadOnly = True
        Me.t_adresa.ReadOnly = True
        Me.t_embg.ReadOnly = True
        Me.C_pol.ReadOnly = True
        Me.c_nacional.ReadOnly = True
        Me.C_funkcija.ReadOnly = True
        Me.T_Mesto.ReadOnly = True
        Me.C_opstina.ReadOnly = True
        Me.C_Skola.ReadOnly = True
        Me.t_RabZadaca.ReadOnly = True
        Me.c_DataVrabot.ReadOnly = True
        Me.c_dataPrest.ReadOnly = True
        Me.C_vidRabOdnos.ReadOnly = True
        Me.c_VidStaz.ReadOnly = True
        Me.t_stazGod.ReadOnly = True
        Me.t_StazMeseci.ReadOnly = True
        Me.t_Tel.ReadOnly = True
        Me.t_email.ReadOnly = True
        Me.t_Smetka.ReadOnly = True
        Me.t_deponent.ReadOnly = True
        Me.C_vidRabOdnos.ReadOnly = True
        Me.t_Procent.ReadOnly = True
        Me.c_pddOrgan.ReadOnly = True
        Me.c_BolDataOD.ReadOnly = True
        Me.c_BolDataDO.ReadOnly = True
        Me.c_oznakaZO.ReadOnly = True
        Me.C_koeficient.ReadOnly = True
        Me.t_Klasen.ReadOnly = True
        Me.t_Uslovirab.ReadOnly = True
        Me.t_KomParalel.ReadOnly = True
        Me.t_Procent.ReadOnly = True
        Me.T_sindikat.ReadOnly = True
        Me.t_Sponzorstva.ReadOnly = True
        Me.t_sudzab.ReadOnly = True
        Me.t_osiguruvanje.ReadOnly = True
        Me.t_odbDrugi.ReadOnly = True
        Me.t_nocRabCas.ReadOnly = True
        Me.t_nocRabotaIznos.ReadOnly = True
        Me.t_casa.ReadOnly = True
        btn_Snimi.Enabled = False
        Me.t_Procent.ReadOnly = True
        Me.c_F1Datum.ReadOnly = True
        Me.C_Vid_PromenaF1.ReadOnly = True
        Me.Btn_Drugi_Odbitoci.Enabled = False
        Me.c_Vred_Koef.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Mirror of BoniReadonly. When a control is added to the form, it must be added to both lists,
    ''' or it will stay stuck in one state.
    ''' </summary>
    Sub BoniReadonlyJO() ''vo ovaa state vraboteniot i delovodniot vnesuvaat podatoci
        Me.t_deled.ReadOnly = False
        Me.t_Ime.ReadOnly = False
        Me.t_prezime.ReadOnly = False
        Me.t_adresa.ReadOnly = False
        Me.t_embg.ReadOnly = False
        Me.C_pol.ReadOnly = False
        Me.c_nacional.ReadOnly = False
        Me.C_funkcija.ReadOnly = False
        Me.T_Mesto.ReadOnly = False
        Me.C_opstina.ReadOnly = False
        Me.C_Skola.ReadOnly = False
        Me.t_RabZadaca.ReadOnly = False
        Me.c_DataVrabot.ReadOnly = False
        Me.c_dataPrest.ReadOnly = False
        Me.C_vidRabOdnos.ReadOnly = False
        Me.c_VidStaz.ReadOnly = False
        Me.t_stazGod.ReadOnly = False
        Me.t_StazMeseci.ReadOnly = False
        Me.t_Tel.ReadOnly = False
        Me.t_email.ReadOnly = False
        Me.t_Smetka.ReadOnly = False
        Me.t_deponent.ReadOnly = False
        Me.C_vidRabOdnos.ReadOnly = False
        Me.t_Procent.ReadOnly = False
        Me.c_pddOrgan.ReadOnly = False
        Me.c_BolDataOD.ReadOnly = False
        Me.c_BolDataDO.ReadOnly = False
        Me.c_oznakaZO.ReadOnly = False
        Me.C_koeficient.ReadOnly = False
        Me.t_Klasen.ReadOnly = False
        Me.t_Uslovirab.ReadOnly = False
        Me.t_KomParalel.ReadOnly = False
        Me.t_Procent.ReadOnly = False
        Me.T_sindikat.ReadOnly = False
        Me.t_Sponzorstva.ReadOnly = False
        Me.t_sudzab.ReadOnly = False
        Me.t_osiguruvanje.ReadOnly = False
        Me.t_odbDrugi.ReadOnly = False
        Me.t_nocRabCas.ReadOnly = False
        Me.t_nocRabotaIznos.ReadOnly = False
        Me.t_casa.ReadOnly = False
        btn_Snimi.Enabled = True
        Me.c_F1Datum.ReadOnly = False
        Me.C_Vid_PromenaF1.ReadOnly = False
        Me.Btn_Drugi_Odbitoci.Enabled = True
        Me.c_Vred_Koef.ReadOnly = False
    End Sub
    ''' <summary>
    ''' The edit state lasts only until the grid selection changes, because DG_SelectionChanged
    ''' calls BoniReadonly.
    ''' </summary>
    Private Sub btn_Izmeni_Click(sender As System.Object, e As System.EventArgs) Handles btn_Izmeni.Click
        BoniReadonlyJO()
    End Sub

    Private Sub Btn_Drugi_Odbitoci_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Drugi_Odbitoci.Click

        ' The check uses Or rather than OrElse, so both sides are evaluated. An empty Text equals
        ' Nothing in VB comparison, so it is rejected. A value of 11 characters is also rejected,
        ' while 12 or more passes.
        If t_embg.Text = Nothing Or t_embg.Text.Length < 12 Then
            MsgBox("Проверете ЕМБГ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!") : Exit Sub

        Else

            ' ShowDialog blocks until the dialog closes. The total is therefore read afterwards
            ' and picks up any deductions added or removed in the dialog.
            Dim Frm As New Plt_Buxhet_Odbitoci_Browse
            Frm.Lloj_Firma = C_firma.Value
            Frm.Lloj_EMBG = t_embg.Text
            Frm.Lloj_Forme = ""

            Frm.ShowDialog()
            Dim odbVkupno As Object = Kthe_Odbitovi_Vkupno(C_firma.Value, t_embg.Text)
            ' Kthe_Odbitovi_Vkupno returns Nothing only after its Catch has shown an error. In
            ' that case the field keeps its previous value.
            If odbVkupno IsNot Nothing Then t_odbDrugi.Value = odbVkupno

        End If

    End Sub
    Function Kthe_Odbitovi_Vkupno(ByVal firma As Integer, ByVal Vraboten As String)
        Dim SqlLista As String
        SqlLista = " SELECT SUM(plt_g_odbitoci.OdbSuma) from plt_g_odbitoci Where plt_g_odbitoci.OdbFirmaID = " & firma & " and  plt_g_odbitoci.OdbEMGB = @Vraboten;"
        Try
            Using SqlConn As New MySqlConnection(sqlserver)
            Dim data As New DataTable
            SqlConn.Open()
            data.Clear()
            Dim Comand As New MySqlCommand
            Dim SqlDa As New MySqlDataAdapter(SqlLista, SqlConn)
            SqlDa.SelectCommand.Parameters.AddWithValue("@Vraboten", Vraboten)
            SqlDa.Fill(data)
            SqlConn.Close()
            If (data.Rows.Count > 0) Then
                Return NotNull(data.Rows(0).ItemArray(0), 0)
            End If
            ' Reached only if the result table has no rows at all, which does not happen for a
            ' single aggregate SELECT like this one.
            Return 0
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Reloads the grid with the current filters, then relocks the editors.
    ''' </summary>
    Private Sub f_Aktivni_CheckedValueChanged(sender As System.Object, e As System.EventArgs) Handles f_Aktivni.CheckedValueChanged

        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
        BoniReadonly()
    End Sub

    ''' <summary>
    ''' Clearing the filter reloads at once rather than waiting for Leave. The coefficient and
    ''' first-name clear buttons below behave the same way.
    ''' </summary>
    Private Sub f_prezime_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles f_prezime.EditorButtonClick
        f_prezime.Text = ""
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub

    Private Sub f_Cmb_Koeficient_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles f_Cmb_Koeficient.EditorButtonClick
        f_Cmb_Koeficient.Value = ""
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub

    Private Sub f_Ime_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles f_Ime.EditorButtonClick
        f_Ime.Text = ""
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub

    ''' <summary>
    ''' Any Leave reloads the grid, even when the filter text did not change. The same holds for the
    ''' last-name and coefficient filters.
    ''' </summary>
    Private Sub f_Ime_Leave(sender As System.Object, e As System.EventArgs) Handles f_Ime.Leave
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub
    Private Sub f_prezime_Leave(sender As System.Object, e As System.EventArgs) Handles f_prezime.Leave
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub
    Private Sub f_Cmb_Koeficient_Leave(sender As System.Object, e As System.EventArgs) Handles f_Cmb_Koeficient.Leave
        mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
    End Sub

    ''' <summary>
    ''' Clearing the change type also clears its date, so a date is never left without a type.
    ''' </summary>
    Private Sub C_Vid_PromenaF1_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_Vid_PromenaF1.EditorButtonClick

        C_Vid_PromenaF1.Value = ""

        c_F1Datum.Value = Nothing
    End Sub

    ''' <summary>
    ''' Clearing c_pddOrgan also empties both the from and the to dates.
    ''' </summary>
    Private Sub c_pddOrgan_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_pddOrgan.EditorButtonClick
        c_pddOrgan.Value = ""
        c_BolDataOD.Value = Nothing
        c_BolDataDO.Value = Nothing
    End Sub
End Class
