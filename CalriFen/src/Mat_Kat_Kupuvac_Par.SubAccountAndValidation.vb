' Loads one client record, looked up by sub-account code, into this form's controls, and validates
' the form's fields before the record is kept. update_Mbush_Konto_Sub reads the row with a
' parameterized MySQL query and copies its columns into the controls by position. kontrollo checks
' the fields in a fixed order, tinting each bad one LightSalmon and good ones White. Option
' Compare Text makes string comparisons here, such as the Lloj_Forme mode checks and the account
' prefixes, case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.OleDb

Partial Public Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

#Region " Funksion : update_Mbush_Konto_Sub "
    Public Sub update_Mbush_Konto_Sub(ByVal konto As String)

        ' The column order in this SELECT fixes the Item indexes used below, so adding or
        ' reordering columns shifts every assignment.
        Dim Qry As String = " SELECT klient.Klient_ID, klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Rruga, klient.Klient_Tel, klient.Klient_PersonKontakt, klient.Klient_PersonKontaktTel, klient.Klient_ZiroLlog1,  klient.Klient_Deponen1, klient.Klient_NrTatimor, klient.Klient_NrBiznisit, klient.Klient_Konto,Klient_Konto_Sub, Klient_KlubCardID, Klient_perqindja, Klient_Konto_Zemja, Klient_Mesecno, Klient_KlubCard_Vkupno, Klient_DataRacanje, Klient_NewsLetter, Klient_Email, Klient_Pobaruva, Klient_tip, Klient_AfatPagese FROM klient WHERE Klient_Konto_Sub = @konto;"

        Dim msDt As New DataTable
        Try

            Using Sql_con As New MySqlConnection(My.Settings.DBConnStr)
            Sql_con.Open()

            Dim cmd As New MySqlCommand
            msDt.Clear()

            Dim mSDa As New MySqlDataAdapter(Qry, Sql_con)
            mSDa.SelectCommand.Parameters.AddWithValue("@konto", konto)
            mSDa.Fill(msDt)
            Sql_con.Close()
            End Using

            ' The form is filled only when exactly one client matches; zero or several matches
            ' leave every control as it was.
            If msDt.Rows.Count = 1 Then
                t_id.Text = msDt.Rows(0).Item(0)              'Klient_ID
                t_emri.Text = msDt.Rows(0).Item(1)            'Klient_Emri
                t_Vendi.Text = msDt.Rows(0).Item(2)           'Klient_Vendi
                t_adresa.Text = msDt.Rows(0).Item(3)            'Klient_Rruga
                t_tel.Text = msDt.Rows(0).Item(4)               'Klient_Tel
                t_lice.Text = msDt.Rows(0).Item(5)              'Klient_PersonKontakt
                t_liceTel.Text = msDt.Rows(0).Item(6)           'Klient_PersonKontaktTel
                t_Ziro.Text = msDt.Rows(0).Item(7)              'Klient_ZiroLlog1
                t_deponent.Text = msDt.Rows(0).Item(8)          'Klient_Deponen1
                t_edb.Text = msDt.Rows(0).Item(9)        'Klient_NrTatimor
                t_embs.Text = msDt.Rows(0).Item(10)        'Klient_Nrbiznisit
                ' With Prg_Fin_Subanalitika at 0, the country type comes from the first three
                ' characters of Klient_Konto, so "1205" gives "D" and "2210" gives "DS". Any other
                ' prefix leaves t_zemja unchanged.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Dim front As String = msDt.Rows(0).Item(11)
                    Select Case front.Substring(0, 3) 'Klient_Konto
                        Case "120" : t_zemja.Value = "D"
                        Case "121" : t_zemja.Value = "N"
                        Case "220" : t_zemja.Value = "DZ"
                        Case "221" : t_zemja.Value = "DS"
                    End Select
                Else
                    ' Otherwise the stored Klient_Konto_Zemja column (index 15) is used directly.
                    t_zemja.Value = msDt.Rows(0).Item(15) 'Klient_Konto_Zemja
                End If


                t_konto.Text = msDt.Rows(0).Item(11)            'Klient_Konto
                t_Id_SubAnal.Text = msDt.Rows(0).Item(12)       'Klient_Konto_Sub

                txt_KlubKardID.Text = msDt.Rows(0).Item(13)     'Klient_KlubCardID
                txt_klubkardPosto.Value = msDt.Rows(0).Item(14) 'Klient_perqindja


                ' A null Klient_Mesecno counts as 0. Only the value 1 shows the third tab (index
                ' 2).
                Opt_Mes_Fakt.Value = NotNull(msDt.Rows(0).Item(16), 0) 'Klient_Mesecno
                If Opt_Mes_Fakt.Value = 1 Then
                    Tabi.Tabs(2).Visible = True
                Else
                    Tabi.Tabs(2).Visible = False
                End If
                cmb_Datumracanje.Value = NotNull(msDt.Rows(0).Item(18), "") 'Klient_DataRacanje
                opt_newsletter.Value = msDt.Rows(0).Item(19) 'Klient_NewsLetter
                t_email.Text = NotNull(msDt.Rows(0).Item(20), "") 'Klient_Email
                txt_Max_Zaosta_Dolg.Value = NotNull(msDt.Rows(0).Item(21), 0) 'Klient_Pobaruva

                opt_tip.Value = msDt.Rows(0).Item(22) 'Klient_tip
                t_rok.Value = msDt.Rows(0).Item(23) 'Klient_AfatPagese

            End If

        Catch ex As Exception
            ' Any failure, such as a Klient_Konto shorter than three characters in Substring, is
            ' shown with its full details. Controls assigned before the failure keep their new
            ' values.
            MsgBox(ex.ToString)
        End Try
    End Sub
#End Region


#Region " Public Sub Kontrollo "
    ''' <summary>
    ''' Returns False at the first failing check, so fields after it keep their earlier colour. True
    ''' means every check passed.
    ''' </summary>
    Public Function kontrollo() As Boolean

        ' On these one-line Ifs, Return False belongs to the Then branch that sets LightSalmon, so
        ' it runs only on failure.
        If t_emri.Text = Nothing Then t_emri.Appearance.BackColor = Color.LightSalmon : Return False Else t_emri.Appearance.BackColor = Color.White
        If t_zemja.Value = Nothing Then t_zemja.Appearance.BackColor = Color.LightSalmon : Return False Else t_zemja.Appearance.BackColor = Color.White
        If t_Ziro.TextLength < 16 Or t_Ziro.Text = Nothing Then t_Ziro.Appearance.BackColor = Color.White Else t_Ziro.Appearance.BackColor = Color.LightSalmon : Return False
        If t_edb.TextLength < 14 Or t_edb.Text = Nothing Then t_edb.Appearance.BackColor = Color.White Else t_edb.Appearance.BackColor = Color.LightSalmon : Return False
        ' In Update, Nalog and NalogSub modes the sub-account duplicate check is skipped.
        If Lloj_Forme = "Update" Or Lloj_Forme = "Nalog" Or Lloj_Forme = "NalogSub" Then
            'Pass
        Else
            ' When Sub_Egziston returns True for the sub-account code, the field is marked and the
            ' check fails.
            If Sub_Egziston(t_Id_SubAnal.Text) = True Then t_Id_SubAnal.Appearance.BackColor = Color.LightSalmon : Return False Else t_Id_SubAnal.Appearance.BackColor = Color.White
        End If

        ' An empty email is accepted. A non-empty one must pass ValidateEmail.
        If t_email.Text = Nothing Or t_email.Text = "" Then
        Else
            If ValidateEmail(t_email.Text) = True Then
                t_email.Appearance.BackColor = Color.White
            Else
                t_email.Appearance.BackColor = Color.LightSalmon : Return False
            End If
        End If
        '###########klubi
        If Lloj_Forme = "Update" Or Lloj_Forme = "Nalog" Or Lloj_Forme = "NalogSub" Then
            'Pass
        Else
            ' An empty club card ID is allowed. Otherwise a True result from _kontrollo_klubID
            ' rejects it.
            If txt_KlubKardID.Text = "" Or txt_KlubKardID.Text = Nothing Then
            Else
                If _kontrollo_klubID(txt_KlubKardID.Text) = True Then txt_KlubKardID.Appearance.BackColor = Color.LightSalmon : Return False Else txt_KlubKardID.Appearance.BackColor = Color.White
            End If

        End If

        Return True
    End Function
#End Region


End Class
