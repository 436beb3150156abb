' Drives a customer card form: the caller sets the public properties, and the Load handler then
' picks a mode from Lloj_Forme to prepare a new record, load one by client ID or load one by
' account. Both loaders read one klient row over MySQL and copy its columns into the controls by
' position. When the Prg_Fin_Subanalitika setting is 0, the country code in t_zemja and the first
' three digits of the account are kept matched through the 120/121/220/221 table. Option Compare
' Text makes every string comparison here case-insensitive, including the Select Case on the mode.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Konto_ID is read only by the "Nalog" and "NalogSub" modes, as the account to look up.
    ''' </summary>
    Public Property Konto_ID As String
    ''' <summary>
    ''' Konto_Emri is used as the customer name only when update_Mbush_Konto finds no single row for
    ''' the account.
    ''' </summary>
    Public Property Konto_Emri As String
    Public Property Par_KupDob As String
    ''' <summary>
    ''' Klient_ID is the key that update_Mbush filters on in "Update" mode, so it must be set before
    ''' the form loads.
    ''' </summary>
    Public Property Klient_ID As String

    ''' <summary>
    ''' Lloj_Forme chooses the Load branch: "Insert", "Update", "Konto", "Nalog" or "NalogSub". Any
    ''' other value skips every branch, leaving only the shared setup.
    ''' </summary>
    Public Property Lloj_Forme As String

    ''' <summary>
    ''' Turns Enter into Tab so the fields are walked in tab order, except while either button has
    ''' focus.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If BTN_PRODOLZI.Focused Or btn_Otkazi.Focused Then
            ' Exit Function returns the default False, and so does a non-Enter key falling past
            ' the If, so in both cases ProcessCmdKey reports the key as not handled.
            Exit Function
        ElseIf (keyData = Keys.Enter) Then
            SendKeys.Send("{Tab}")
            ' True marks Enter as consumed after the Tab is queued.
            Return True
        End If
    End Function
    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
    Private Sub Mat_Kat_Kupuvac_Par_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Shows the seventh grid column in the third display position.
        DG.Columns(6).DisplayIndex = 2
        Dim Konto_Subanal_Emri As String = ""
        ' With subanalytics off, the country code picks the account prefix used when numbering a
        ' new account. For example, "DZ" gives "220". An unmatched code leaves the prefix empty.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            If t_zemja.Value = "D" Then
                Konto_Subanal_Emri = "120"
            ElseIf t_zemja.Value = "N" Then
                Konto_Subanal_Emri = "121"
            ElseIf t_zemja.Value = "DZ" Then
                Konto_Subanal_Emri = "220"
            ElseIf t_zemja.Value = "DS" Then
                Konto_Subanal_Emri = "221"
            End If
        End If
        t_emri.Focus()
        t_emri.Select()
        ' Runs after the prefix is worked out, because "Insert" passes it to Next_Konto.
        Select Case Lloj_Forme
            Case "Insert"
                t_Id_SubAnal.ReadOnly = False
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    t_konto.Text = Next_Konto(Konto_Subanal_Emri)
                    t_Id_SubAnal.Text = Next_Konto_Sub()
                Else
                    lbl_Next_Sub.Text = Next_Konto_Sub()
                    t_Id_SubAnal.Text = lbl_Next_Sub.Text
                    t_konto.Text = ""
                    ' A value of 0 hides the third tab. Any other value shows it.
                    If Opt_Mes_Fakt.Value = 0 Then
                        Tabi.Tabs(2).Visible = False
                    Else
                        Tabi.Tabs(2).Visible = True
                    End If
                End If
                cmb_Datumracanje.Value = Nothing
                grp_IDCard.Visible = False
            Case "Update"
                t_Id_SubAnal.ReadOnly = True
                ' Must run before mbush_Artikujt, because it fills t_id from the loaded row.
                update_Mbush(Klient_ID)
                mbush_Artikujt(t_id.Value)
                grp_IDCard.Visible = True
                _mbush_DG_Popust(Klient_ID)
                ' Locks the country after loading so it cannot drift from the loaded account.
                t_zemja.Enabled = False

            Case "Konto"
                t_Id_SubAnal.Text = Next_Konto_Sub()
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Dim Konto As String = t_konto.Text
                    ' Needs at least three characters in t_konto, or Substring throws; this is
                    ' outside any Try. For example, "1210042" gives "121", so the country becomes
                    ' "N".
                    Dim Konto_Qendror As String = Konto.Substring(0, 3)
                    If Konto_Qendror = "120" Then
                        t_zemja.Value = "D"
                    ElseIf Konto_Qendror = "121" Then
                        t_zemja.Value = "N"
                    ElseIf Konto_Qendror = "220" Then
                        t_zemja.Value = "DZ"
                    ElseIf Konto_Qendror = "221" Then
                        t_zemja.Value = "DS"
                    End If
                    Tabi.Tabs(2).Visible = False
                End If
                cmb_Datumracanje.Value = Nothing

            Case "Nalog"
                t_Id_SubAnal.ReadOnly = True
                t_konto.ReadOnly = True
                ' This loader also sets up a new entry when the account has no single match.
                update_Mbush_Konto(Konto_ID)
                mbush_Artikujt(t_id.Value)
                grp_IDCard.Visible = False
            Case "NalogSub"
                t_Id_SubAnal.ReadOnly = True
                t_konto.ReadOnly = True
                update_Mbush_Konto_Sub(Konto_ID)
                mbush_Artikujt(t_id.Value)
                grp_IDCard.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Fills the form from one klient row. The reads are by column position, so the SELECT list
    ''' order must not change.
    ''' </summary>
    Sub update_Mbush(ByVal klienti As String)
        Dim query As String = " SELECT klient.Klient_ID, " & _
    "klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Rruga, " & _
    "klient.Klient_Tel, klient.Klient_PersonKontakt, " & _
    "klient.Klient_PersonKontaktTel, klient.Klient_ZiroLlog1,  " & _
    "klient.Klient_Deponen1, " & _
    "klient.Klient_NrTatimor, klient.Klient_NrBiznisit, " & _
    "klient.Klient_Konto,Klient_Konto_Sub, Klient_KlubCardID, Klient_perqindja, Klient_Konto_Zemja, Klient_Mesecno, Klient_KlubCard_Vkupno, Klient_DataRacanje, Klient_NewsLetter, Klient_Email, Klient_Pobaruva, Klient_tip, Klient_fin, Klient_AfatPagese " & _
    "FROM klient " & _
    "WHERE klient.Klient_ID = @Klient_ID"

        Dim Dt As New DataTable
        Dim i As Integer

        Try
            Using mycon As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            mycon.Open()
            Dim sqlComm As New MySqlCommand
            Dt.Clear()
            Dim da As New MySqlDataAdapter(query, mycon)
            ' The filter takes its value from the Klient_ID property, not from the klienti
            ' argument.
            da.SelectCommand.Parameters.AddWithValue("@Klient_ID", Klient_ID)
            da.Fill(Dt)
            mycon.Close()
            End Using
            ' Zero or several matches leave the controls as they were.
            If Dt.Rows.Count = 1 Then
                ' CStr on a NULL column throws. The Catch then shows the error, and the fields set
                ' before it keep their new values.
                t_id.Text = CStr(Dt.Rows(0).Item(0))
                t_emri.Text = CStr(Dt.Rows(0).Item(1))
                t_Vendi.Text = CStr(Dt.Rows(0).Item(2))
                t_adresa.Text = CStr(Dt.Rows(0).Item(3))
                t_tel.Text = CStr(Dt.Rows(0).Item(4))
                t_lice.Text = CStr(Dt.Rows(0).Item(5))
                t_liceTel.Text = CStr(Dt.Rows(0).Item(6))
                t_Ziro.Text = CStr(Dt.Rows(0).Item(7))
                t_deponent.Text = CStr(Dt.Rows(0).Item(8))
                t_edb.Text = CStr(Dt.Rows(0).Item(9))
                t_embs.Text = CStr(Dt.Rows(0).Item(10))
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' Index 11 is Klient_Konto. Its three-digit prefix sets the country, and a
                    ' prefix outside the table leaves t_zemja unchanged.
                    Dim Konto As String = CStr(Dt.Rows(0).Item(11))
                    Dim Konto_Qendror As String = Konto.Substring(0, 3)
                    If Konto_Qendror = "120" Then
                        t_zemja.Value = "D"
                    ElseIf Konto_Qendror = "121" Then
                        t_zemja.Value = "N"
                    ElseIf Konto_Qendror = "220" Then
                        t_zemja.Value = "DZ"
                    ElseIf Konto_Qendror = "221" Then
                        t_zemja.Value = "DS"
                    End If
                Else
                    ' With subanalytics on, the country comes from the stored Klient_Konto_Zemja
                    ' column (index 15).
                    t_zemja.Value = Dt.Rows(0).Item(15)
                End If

                t_konto.Text = CStr(Dt.Rows(0).Item(11))
                t_Id_SubAnal.Text = CStr(Dt.Rows(0).Item(12))
                txt_KlubKardID.Text = CStr(Dt.Rows(0).Item(13))
                txt_klubkardPosto.Value = Dt.Rows(0).Item(14)
                ' Klient_Mesecno (index 16) also decides whether the third tab is shown.
                Opt_Mes_Fakt.Value = NotNull(Dt.Rows(0).Item(16), 0)
                If Opt_Mes_Fakt.Value = 1 Then
                    Tabi.Tabs(2).Visible = True
                Else
                    Tabi.Tabs(2).Visible = False
                End If
                ' Index 17 (Klient_KlubCard_Vkupno) is skipped, so 18 is Klient_DataRacanje.
                cmb_Datumracanje.Value = NotNull(Dt.Rows(0).Item(18), "")
                opt_newsletter.Value = Dt.Rows(0).Item(19)
                t_email.Text = NotNull(Dt.Rows(0).Item(20), "")

                txt_Max_Zaosta_Dolg.Value = NotNull(Dt.Rows(0).Item(21), 0)
                opt_tip.Value = Dt.Rows(0).Item(22)
                ' Index 23 is Klient_fin here only. The query in update_Mbush_Konto has no such
                ' column, so there 23 is Klient_AfatPagese.
                opt_finance.Checked = Dt.Rows(0).Item(23)
                t_rok.Value = Dt.Rows(0).Item(24)

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads a customer by account number, or prepares a new one for that account when the number
    ''' does not match exactly one row.
    ''' </summary>
    Sub update_Mbush_Konto(ByVal konto As String)
        Dim query As String = " SELECT klient.Klient_ID, " & _
    "klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Rruga, " & _
    "klient.Klient_Tel, klient.Klient_PersonKontakt, " & _
    "klient.Klient_PersonKontaktTel, klient.Klient_ZiroLlog1,  " & _
    "klient.Klient_Deponen1, " & _
    "klient.Klient_NrTatimor, klient.Klient_NrBiznisit, " & _
    "klient.Klient_Konto,Klient_Konto_Sub, Klient_KlubCardID, Klient_perqindja, Klient_Konto_Zemja, Klient_Mesecno, Klient_KlubCard_Vkupno, Klient_DataRacanje, Klient_NewsLetter, Klient_Email, Klient_Pobaruva, Klient_tip, Klient_AfatPagese " & _
    "FROM klient " & _
    "WHERE Klient_Konto = @Konto;"

        Dim Dt As New DataTable
        Dim i As Integer

        Try
            Using mycon As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            mycon.Open()
            Dim sqlComm As New MySqlCommand
            Dt.Clear()
            Dim da As New MySqlDataAdapter(query, mycon)
            da.SelectCommand.Parameters.AddWithValue("@Konto", konto)
            da.Fill(Dt)
            mycon.Close()
            End Using
            ' Exactly one row fills the form. Zero or several matches fall to the Else and start a
            ' new entry for the account.
            If Dt.Rows.Count = 1 Then
                t_id.Text = CStr(Dt.Rows(0).Item(0))
                t_emri.Text = CStr(Dt.Rows(0).Item(1))
                t_Vendi.Text = CStr(Dt.Rows(0).Item(2))
                t_adresa.Text = CStr(Dt.Rows(0).Item(3))
                t_tel.Text = CStr(Dt.Rows(0).Item(4))
                t_lice.Text = CStr(Dt.Rows(0).Item(5))
                t_liceTel.Text = CStr(Dt.Rows(0).Item(6))
                t_Ziro.Text = CStr(Dt.Rows(0).Item(7))
                t_deponent.Text = CStr(Dt.Rows(0).Item(8))
                t_edb.Text = CStr(Dt.Rows(0).Item(9))
                t_embs.Text = CStr(Dt.Rows(0).Item(10))
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' Konto_Plot is the stored account, not the konto argument, although both
                    ' should match here.
                    Dim Konto_Plot As String = CStr(Dt.Rows(0).Item(11))
                    Dim Konto_Qendror As String = Konto_Plot.Substring(0, 3)
                    If Konto_Qendror = "120" Then
                        t_zemja.Value = "D"
                    ElseIf Konto_Qendror = "121" Then
                        t_zemja.Value = "N"
                    ElseIf Konto_Qendror = "220" Then
                        t_zemja.Value = "DZ"
                    ElseIf Konto_Qendror = "221" Then
                        t_zemja.Value = "DS"
                    End If
                Else
                    t_zemja.Value = Dt.Rows(0).Item(15)
                End If


                t_konto.Text = CStr(Dt.Rows(0).Item(11))
                t_Id_SubAnal.Text = CStr(Dt.Rows(0).Item(12))
                txt_KlubKardID.Text = CStr(Dt.Rows(0).Item(13))
                txt_klubkardPosto.Value = Dt.Rows(0).Item(14)
                Opt_Mes_Fakt.Value = NotNull(Dt.Rows(0).Item(16), 0)
                If Opt_Mes_Fakt.Value = 1 Then
                    Tabi.Tabs(2).Visible = True
                Else
                    Tabi.Tabs(2).Visible = False
                End If
                cmb_Datumracanje.Value = NotNull(Dt.Rows(0).Item(18), "")

                opt_newsletter.Value = Dt.Rows(0).Item(19)
                t_email.Text = NotNull(Dt.Rows(0).Item(20), "")

                txt_Max_Zaosta_Dolg.Value = NotNull(Dt.Rows(0).Item(21), 0)
                opt_tip.Value = Dt.Rows(0).Item(22)

                ' Klient_fin is absent from this SELECT list, so Klient_AfatPagese sits at index
                ' 23.
                t_rok.Value = Dt.Rows(0).Item(23)

            Else
                ' No single match: the form gets a fresh sub-account number, the given account and
                ' the caller's Konto_Emri as its name.
                t_Id_SubAnal.Text = Next_Konto_Sub()
                t_konto.Text = konto
                t_emri.Text = Konto_Emri
                ' The country is taken from the account prefix here whatever the subanalytics
                ' setting. This needs konto to have at least three characters, or the Catch
                ' reports the Substring error.
                Dim Konto_Qendror As String = konto.Substring(0, 3)
                If Konto_Qendror = "120" Then
                    t_zemja.Value = "D"
                ElseIf Konto_Qendror = "121" Then
                    t_zemja.Value = "N"
                ElseIf Konto_Qendror = "220" Then
                    t_zemja.Value = "DZ"
                ElseIf Konto_Qendror = "221" Then
                    t_zemja.Value = "DS"
                End If
                ' Clears the date so a new entry does not show a leftover value.
                cmb_Datumracanje.Value = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
