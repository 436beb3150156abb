' Code-behind for a company form: it clears the inputs for a new entry, deletes a company by its
' code, turns Enter into Tab, and fills the inputs from the grid row the user selects.
' Btn_Brisi_Click confirms, calls Delete_Firma, then reloads the grid via mbush_DG. Selecting a
' row hands its first-column value to mbush_Fushat. Rows colored LightCyan also pass their third
' column to mbush_Fushat_prej_Load.
Option Compare Text

Partial Public Class Plt_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every text box and resets every combo so the form shows an empty record. The same
    ''' list appears in the blank-row branch of DG_SelectionChanged, so a field added here must be
    ''' added there too.
    ''' </summary>
    Private Sub btn_NovUpis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_NovUpis.Click

        Me.t_sifra.Text = ""
        Me.t_naziv.Text = ""
        Me.t_adresa.Text = ""
        Me.t_adresabr.Text = ""
        Me.t_posta.Text = ""
        Me.t_tel.Text = ""
        Me.t_edb.Text = ""
        Me.t_baza.Text = ""
        Me.t_email.Text = ""
        Me.t_faks.Text = ""
        Me.t_grad.Text = ""
        Me.T_kontakt.Text = ""
        Me.t_matbr.Text = ""
        Me.t_TelKontakt.Text = ""
        Me.t_z1.Text = ""
        Me.t_z2.Text = ""
        Me.t_z3.Text = ""
        Me.t_z4.Text = ""
        Me.c_opstina.Value = Nothing
        Me.c_OznakaZO.Value = Nothing
        Me.c_povbr.Value = Nothing
        Me.c_vidObvrz.Value = Nothing
        ' This combo is reset to 0 rather than Nothing, as on a blank row in DG_SelectionChanged.
        cmb_Dod_Neto.Value = 0
        ' Puts the cursor in t_edb, so entry of a new record starts there.
        Me.t_edb.Focus()
        Me.t_edb.Select()

    End Sub

    ''' <summary>
    ''' Enter moves to the next control like Tab, except while one of the five listed buttons has
    ''' focus, so Enter still presses those buttons. Returning True marks the key as handled, so it
    ''' is not processed further.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If btn_Snimi.Focused = True Or btn_izlez.Focused = True Or btn_Brisi.Focused = True Or btn_NovUpis.Focused = True Or btn_Vcitaj.Focused = True Then
            'do nothing
        Else
            If keyData = Keys.Enter Then
                SendKeys.Send("{Tab}")
                Return True
            End If
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Deletes the plt_firma row whose Firma_ID equals ID, in the jalvelix_system database, through
    ''' a parameterized query. Server, user and password come from My.Settings. Any error is shown
    ''' as the full exception text and is not rethrown, so the caller carries on.
    ''' </summary>
    Public Sub Delete_Firma(ByVal ID As Integer)

        Dim s_SQL As String = _
        " DELETE FROM plt_firma " _
        & "WHERE Firma_ID=@Firma_ID"

        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim connection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim connstring As String = "server=" + My.Settings.Prg_Server + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + "; Persist Security Info=True;database=jalvelix_system;"
        Try
            connection = New MySql.Data.MySqlClient.MySqlConnection(connstring)
            connection.Open()
            With command
                .CommandText = s_SQL
                .Connection = connection
                .Parameters.AddWithValue("@Firma_ID", ID)
                .ExecuteNonQuery()
            End With

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' The connection is closed only if it was created; the command is disposed in every
            ' case.
            If connection IsNot Nothing Then connection.Close()
            command.Dispose()
        End Try
    End Sub

    Private Sub btn_Brisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Brisi.Click
        Dim Dijalog As Integer
        Dijalog = MessageBox.Show("Дали сте сигурни дека сакате да избришете фирма", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Dijalog = DialogResult.Yes Then

            ' The text is converted to Integer implicitly, so the delete runs only when t_sifra
            ' holds a number.
            If IsNumeric(t_sifra.Text) Then Delete_Firma(t_sifra.Text)
            ' The grid is reloaded after the delete attempt even when t_sifra was not numeric or
            ' the delete failed.
            mbush_DG()

        ElseIf Dijalog = DialogResult.No Then
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Uses the current row's first cell as the record key. DBNull or Nothing clears all fields;
    ''' any other value fills them through mbush_Fushat. Every exception is caught and ignored, so a
    ''' failure leaves the fields as far as they got.
    ''' </summary>
    Private Sub DG_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG.SelectionChanged
        Try
            If DG.Rows.Count > 0 Then
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) = True Or DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
                    t_sifra.Text = ""
                    t_naziv.Text = ""
                    t_adresa.Text = ""
                    t_adresabr.Text = ""
                    t_posta.Text = ""
                    t_tel.Text = ""
                    t_edb.Text = ""
                    t_baza.Text = ""
                    t_email.Text = ""
                    t_faks.Text = ""
                    t_grad.Text = ""
                    T_kontakt.Text = ""
                    t_matbr.Text = ""
                    t_TelKontakt.Text = ""
                    t_z1.Text = ""
                    t_z2.Text = ""
                    t_z3.Text = ""
                    t_z4.Text = ""
                    c_opstina.Value = Nothing
                    c_OznakaZO.Value = Nothing
                    c_povbr.Value = Nothing
                    c_vidObvrz.Value = Nothing
                    cmb_Dod_Neto.Value = 0
                Else
                    mbush_Fushat(DG.Item(0, DG.CurrentRow.Index).Value)

                End If

                ' A LightCyan row background triggers an extra load keyed by the row's third
                ' column.
                If DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.LightCyan Then
                    Dim Baza_prej As String
                    Baza_prej = DG.Item(2, DG.CurrentRow.Index).Value
                    mbush_Fushat_prej_Load(Baza_prej)
                End If


            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
