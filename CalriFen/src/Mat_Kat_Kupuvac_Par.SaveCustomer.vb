' Saves the partner entered on this form in one of five modes chosen by Lloj_Forme: Insert,
' Update, Konto, Nalog or NalogSub. Each mode writes the partner row through incizo_ART or
' Update_ART. When Prg_Fin_Subanalitika is 0, it also drops the old analytic account and writes it
' again with incizo_KontenplanANAL. It then rewrites the linked article rows from the DG grid and
' closes the form, handing the account and name back through Fin_Konto and Fin_Konto_Emri. Option
' Compare Text makes every string comparison here case-insensitive, so "insert" selects the Insert
' branch and "ds" matches "DS".
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

    Private Sub BTN_PRODOLZI_Click(sender As Object, e As EventArgs) Handles BTN_PRODOLZI.Click

        ' If kontrollo fails, nothing is written: the user is warned, focus returns to the name
        ' field and the form stays open.
        If kontrollo() = False Then
            MsgBox("Проверете ги полињата... ", vbCritical, "ВНИМАНИЕ !!!!")
            t_emri.Select()
            Exit Sub
        End If

        Select Case Lloj_Forme
            Case "Insert"


                Dim Dtr_Skadenca As String

                ' A date box showing only ".." or nothing counts as no due date, and Nothing is
                ' passed on. Any other text goes through CDate, which throws if it cannot parse
                ' it, and is then reformatted as year-month-day for the database.
                If (cmb_Datumracanje.Text = ".." Or cmb_Datumracanje.Text = "") Then
                    Dtr_Skadenca = Nothing

                Else
                    Dtr_Skadenca = Format((CDate(cmb_Datumracanje.Text)), "yyyy-MM-dd")
                End If

                Dim Tipi_KasaVirman As String

                ' This first choice survives only when t_zemja is "N", because every other branch
                ' below overwrites Tipi_KasaVirman.
                If Par_KupDob = "DS" Or Par_KupDob = "DZ" Then
                    Tipi_KasaVirman = "D"
                Else
                    Tipi_KasaVirman = "K"
                End If


                If t_zemja.Value = "D" Then
                    Tipi_KasaVirman = "K"
                ElseIf t_zemja.Value = "N" Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then t_konto.Text = Next_Konto("121")
                ElseIf t_zemja.Value = "DZ" Then
                    Tipi_KasaVirman = "D"
                ElseIf t_zemja.Value = "DS" Then
                    Tipi_KasaVirman = "D"
                Else
                    ' Any t_zemja value outside D, N, DZ and DS gets type "R".
                    Tipi_KasaVirman = "R"
                End If

                ' The next free account is taken under a prefix chosen by t_zemja: D uses 120, N
                ' uses 121, DZ uses 220 and DS uses 221. Any other value keeps whatever account is
                ' already in t_konto.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If t_zemja.Value = "D" Then
                        t_konto.Text = Next_Konto("120")
                    ElseIf t_zemja.Value = "N" Then
                        t_konto.Text = Next_Konto("121")
                    ElseIf t_zemja.Value = "DZ" Then
                        t_konto.Text = Next_Konto("220")
                    ElseIf t_zemja.Value = "DS" Then
                        t_konto.Text = Next_Konto("221")
                    End If
                    ' An empty account stops the save here, before any partner row is written.
                    If t_konto.Text = "" Then MsgBox("Проверете ги полињата... ", vbCritical, "ВНИМАНИЕ !!!!") : Exit Sub

                End If

                ' Llogarit_TVSH is sent as 1 when opt_finance is checked, otherwise as 0.
                Dim Llogarit_TVSH As Integer = 0
                If Me.opt_finance.Checked = True Then
                    Llogarit_TVSH = 1
                Else
                    Llogarit_TVSH = 0
                End If

                incizo_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, t_deponent.Text, t_edb.Text, _
                           t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_email.Value, _
                         1, Tipi_KasaVirman, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, Llogarit_TVSH, t_rok.Value)
                ' When incizo_ART leaves _Art_Greska set, the form stays open and no account, grid
                ' articles or Fin_Konto are written.
                If _Art_Greska Then Exit Sub


                If My.Settings.Prg_Fin_Subanalitika = 0 Then incizo_KontenplanANAL(t_emri.Text, t_konto.Text)
                ' This must run after incizo_ART, because in this mode the grid rows are attached
                ' to the id returned by _kthe_KlinetID.
                _Klinet_Incizoj_NeBaz_artikujt()

                ' The caller reads these after the form closes; when Prg_Fin_Subanalitika is 1,
                ' Fin_Konto is replaced by the sub-analytic id at the end of the sub.
                Fin_Konto = t_konto.Text
                Fin_Konto_Emri = t_emri.Text

                Call Me.Close()

            Case "Update"

                ' This runs before incizo_KontenplanANAL writes the account again, and both
                ' only happen when Prg_Fin_Subanalitika is 0.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then delete_Konto_ID(t_konto.Text)

                Dim Dtr_Skadenca As String

                If (cmb_Datumracanje.Text = ".." Or cmb_Datumracanje.Text = "") Then
                    Dtr_Skadenca = Nothing
                Else
                    Dtr_Skadenca = Format((CDate(cmb_Datumracanje.Text)), "yyyy-MM-dd")
                End If

                Dim Llogarit_TVSH As Integer = 0
                If Me.opt_finance.Checked = True Then
                    Llogarit_TVSH = 1
                Else
                    Llogarit_TVSH = 0
                End If


                ' Update_ART identifies the row by t_id and receives no Tipi_KasaVirman, so the
                ' stored type is left to that method.
                Update_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, _
                           t_deponent.Text, t_edb.Text, _
                           t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, _
                           txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_id.Value, _
                           t_email.Value, 1, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, _
                           Llogarit_TVSH, t_rok.Value)

                If My.Settings.Prg_Fin_Subanalitika = 0 Then incizo_KontenplanANAL(t_emri.Text, t_konto.Text)
                _Klinet_Incizoj_NeBaz_artikujt()
                ' Only Update rewrites the group discounts for the partner id.
                _Incizo_Gropu_Popust_komplet(t_id.Value)
                Call Me.Close()

            Case "Konto"

                ' The account currently in t_konto is deleted first; for "N" a new account number
                ' is then drawn under 121 whatever the setting, while other countries keep the old
                ' number.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then delete_Konto_ID(t_konto.Text)
                Dim Tipi_KasaVirman As String

                If t_zemja.Value = "D" Then
                    Tipi_KasaVirman = "K"

                ElseIf t_zemja.Value = "N" Then
                    Tipi_KasaVirman = "K"
                    t_konto.Text = Next_Konto("121")

                ElseIf t_zemja.Value = "DZ" Then
                    Tipi_KasaVirman = "D"

                ElseIf t_zemja.Value = "DS" Then
                    Tipi_KasaVirman = "D"

                Else
                    Tipi_KasaVirman = "R"

                End If


                Dim Dtr_Skadenca As String

                If (cmb_Datumracanje.Text = ".." Or cmb_Datumracanje.Text = "") Then
                    Dtr_Skadenca = Nothing

                Else

                    Dtr_Skadenca = Format((CDate(cmb_Datumracanje.Text)), "yyyy-MM-dd")
                End If

                Dim Llogarit_TVSH As Integer = 0
                If Me.opt_finance.Checked = True Then
                    Llogarit_TVSH = 1
                Else
                    Llogarit_TVSH = 0
                End If

                incizo_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, t_deponent.Text, t_edb.Text, _
                         t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_email.Value, _
                         1, Tipi_KasaVirman, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, Llogarit_TVSH, t_rok.Value)
                If _Art_Greska Then Exit Sub

                If My.Settings.Prg_Fin_Subanalitika = 0 Then incizo_KontenplanANAL(t_emri.Text, t_konto.Text)
                _Klinet_Incizoj_NeBaz_artikujt()

                Fin_Konto = t_konto.Text
                Fin_Konto_Emri = t_emri.Text

                Call Me.Close()

            Case "Nalog"
                ' Nalog does not recompute t_konto; the account already on the form is deleted and
                ' written again.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then delete_Konto_ID(t_konto.Text)

                Dim Dtr_Skadenca As String

                If (cmb_Datumracanje.Text = ".." Or cmb_Datumracanje.Text = "") Then
                    Dtr_Skadenca = Nothing

                Else
                    Dtr_Skadenca = Format((CDate(cmb_Datumracanje.Text)), "yyyy-MM-dd")

                End If

                ' An empty id means the partner does not exist yet, so it is inserted; otherwise
                ' the existing row is updated.
                If t_id.Value = Nothing Or t_id.Text = "" Then


                    Dim Tipi_KasaVirman As String = ""

                    ' Unlike Insert and Konto, this path has no "R" type: anything other than DS
                    ' or DZ becomes "K".
                    If t_zemja.Value = "DS" Or t_zemja.Value = "DZ" Then
                        Tipi_KasaVirman = "D"
                    Else
                        Tipi_KasaVirman = "K"
                    End If

                    Dim Llogarit_TVSH As Integer = 0
                    If Me.opt_finance.Checked = True Then
                        Llogarit_TVSH = 1
                    Else
                        Llogarit_TVSH = 0
                    End If

                    incizo_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, t_deponent.Text, t_edb.Text, _
                           t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_email.Value, _
                         1, Tipi_KasaVirman, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, Llogarit_TVSH, t_rok.Value)
                    If _Art_Greska Then Exit Sub

                Else

                    Dim Llogarit_TVSH As Integer = 0
                    If Me.opt_finance.Checked = True Then
                        Llogarit_TVSH = 1
                    Else
                        Llogarit_TVSH = 0
                    End If

                    Update_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, _
                               t_deponent.Text, t_edb.Text, _
                               t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, _
                               txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_id.Value, _
                               t_email.Value, 1, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, _
                               Llogarit_TVSH, t_rok.Value)
                End If

                If My.Settings.Prg_Fin_Subanalitika = 0 Then incizo_KontenplanANAL(t_emri.Text, t_konto.Text)
                _Klinet_Incizoj_NeBaz_artikujt()

                Call Me.Close()


            Case "NalogSub"

                ' NalogSub deletes no account before writing and always updates by t_id.
                Dim Dtr_Skadenca As String

                If (cmb_Datumracanje.Text = ".." Or cmb_Datumracanje.Text = "") Then
                    Dtr_Skadenca = Nothing
                Else
                    Dtr_Skadenca = Format((CDate(cmb_Datumracanje.Text)), "yyyy-MM-dd")
                End If

                Dim Llogarit_TVSH As Integer = 0
                If Me.opt_finance.Checked = True Then
                    Llogarit_TVSH = 1
                Else
                    Llogarit_TVSH = 0
                End If


                Update_ART(t_emri.Text, t_Vendi.Text, t_adresa.Text, t_tel.Text, t_lice.Text, t_liceTel.Text, t_Ziro.Text, _
                           t_deponent.Text, t_edb.Text, _
                           t_embs.Text, t_konto.Text, t_Id_SubAnal.Text, _
                           txt_KlubKardID.Text, txt_klubkardPosto.Value, t_zemja.Value, t_id.Value, _
                           t_email.Value, 1, Dtr_Skadenca, opt_newsletter.Value, txt_Max_Zaosta_Dolg.Value, opt_tip.Value, _
                           Llogarit_TVSH, t_rok.Value)

                If My.Settings.Prg_Fin_Subanalitika = 0 Then incizo_KontenplanANAL(t_emri.Text, t_konto.Text)
                _Klinet_Incizoj_NeBaz_artikujt()


                Call Me.Close()
        End Select

        ' This runs after Me.Close() for every mode, but not after any Exit Sub above. When
        ' sub-analytics is on, it hands back the sub-analytic id instead of the account.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then Fin_Konto = t_Id_SubAnal.Text


    End Sub

    Public Sub _Klinet_Incizoj_NeBaz_artikujt()

        ''''Artikujt e lidhur me zbritje te ndryshme.......
        If DG.Rows.Count > 0 Then
            ' Existing article links are deleted before the loop, so saving replaces the list
            ' instead of adding duplicates.
            If IsNumeric(t_id.Value) Then
                Call delete_Klient_art(t_id.Value)
            End If

            For Ls As Integer = 0 To DG.Rows.Count - 1

                ' Rows whose first cell is not numeric are skipped, such as the grid's blank
                ' new-entry row.
                If IsNumeric(DG.Rows(Ls).Cells(0).Value) Then

                    ' New partners have no usable t_id yet: Insert, Konto, and Nalog without a
                    ' numeric id use the id from _kthe_KlinetID. Update, NalogSub and Nalog with
                    ' an id use t_id.
                    If Lloj_Forme = "Insert" Or Lloj_Forme = "Konto" Or (Lloj_Forme = "Nalog" And Not IsNumeric(t_id.Value)) Then
                        incizo_KlientArt(_kthe_KlinetID, DG.Rows(Ls).Cells(0).Value, DG.Rows(Ls).Cells(1).Value, DG.Rows(Ls).Cells(2).Value, DG.Rows(Ls).Cells(3).Value, _
                                         DG.Rows(Ls).Cells(4).Value, DG.Rows(Ls).Cells(5).Value, DG.Rows(Ls).Cells(6).Value)
                    Else
                        incizo_KlientArt(t_id.Value, DG.Rows(Ls).Cells(0).Value, DG.Rows(Ls).Cells(1).Value, DG.Rows(Ls).Cells(2).Value, DG.Rows(Ls).Cells(3).Value, _
                                         DG.Rows(Ls).Cells(4).Value, DG.Rows(Ls).Cells(5).Value, DG.Rows(Ls).Cells(6).Value)
                    End If


                End If

            Next
        End If





    End Sub

    ''' <summary>
    ''' Returns the id of the klient row that incizo_ART has just written, as its own insert gave it,
    ''' so a partner another client inserts meanwhile is not taken for it.
    ''' </summary>
    Public Function _kthe_KlinetID() As Integer
        ' No query runs here. The result is whatever _Klient_NovID holds when called, and the grid
        ' loop reaches this call only after incizo_ART has returned without _Art_Greska.
        Return _Klient_NovID
    End Function

End Class
