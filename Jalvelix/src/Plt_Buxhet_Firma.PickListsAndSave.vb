' Loads two lookup tables into drop-down combos, checks the required fields, and saves the form's
' plt_firma record by insert or update. On a Save click, kontrollo must pass first. After that,
' the text of t_sifra picks the path: when it is empty incizo_DB inserts a row, and otherwise
' Update_DB rewrites the row with that Firma_ID. After an insert, t_sifra holds the new key, so
' later saves of the same form update that row, and btn_NovUpis clears it again to start a new
' record. Option Compare Text makes the file's string comparisons ignore case.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class Plt_Buxhet_Firma
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills c_OznakaZO from plt_oznaka_zo and configures it to show only the combined EMRI text.
    ''' ValueMember makes the combo's Value the Oznaka_ZO code, and that code is what kontrollo
    ''' checks and what both save methods write to Firma_OznakaZO.
    ''' </summary>
    Public Sub mbush_c_oznakazo()
        ' Every database method here builds this same string from My.Settings on each call, so
        ' changed settings take effect on the next call without restarting the form.
        Dim ConString As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Dim sqlSelect As String
        ' CONCAT joins code and name into EMRI, so a row with code A and name B is displayed as "A
        ' - B". Rows are sorted by code.
        sqlSelect = " SELECT plt_oznaka_zo.Oznaka_ZO, plt_oznaka_zo.Oznaka_Zo_Ime, CONCAT(plt_oznaka_zo.Oznaka_ZO, ' - ',plt_oznaka_zo.Oznaka_Zo_Ime) as EMRI " & _
                    " FROM plt_oznaka_zo " & _
                    "ORDER BY plt_oznaka_zo.Oznaka_ZO ASC "
        Dim objDataAdapter As MySqlDataAdapter
        Dim myCmd As MySqlCommand

        Dim objConnection As MySqlConnection
        Dim objDataSet As New DataSet
        Try
            objConnection = New MySqlConnection(ConString)
            objConnection.Open()
            myCmd = New MySqlCommand
            objDataSet.Clear()

            objDataAdapter = New MySqlDataAdapter(sqlSelect, objConnection)
            ' Fill puts the rows into a single table named TABELA, the only table in objDataSet.
            objDataAdapter.Fill(objDataSet, "TABELA")

            objConnection.Close()
        Catch ex As Exception
            ' On any failure the full exception text is shown and the sub exits before the binding
            ' below, so the combo keeps whatever data source it had before.
            MsgBox(ex.ToString())
            Exit Sub
        Finally
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try

        ' With DataMember empty, the combo binds to the DataSet, which holds just the TABELA
        ' filled above.
        Me.c_OznakaZO.DataSource = objDataSet
        Me.c_OznakaZO.DataMember = ""
        Me.c_OznakaZO.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        Me.c_OznakaZO.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        Me.c_OznakaZO.ValueMember = "Oznaka_ZO"
        Me.c_OznakaZO.DisplayMember = "EMRI"
        Me.c_OznakaZO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' The column indices follow the SELECT order: 0 is the code, 1 the name, 2 EMRI.
        ' Reordering the SELECT would hide or size the wrong columns.
        Me.c_OznakaZO.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.c_OznakaZO.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_OznakaZO.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.c_OznakaZO.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Me.c_OznakaZO.MaxDropDownItems = 20
    End Sub


    ''' <summary>
    ''' Same load-and-bind sequence as mbush_c_oznakazo, here for plt_vid_obvrznik into c_vidObvrz.
    ''' The combo's Value is the Vid_Obvrz_ID code that gets saved as Firma_VidObvrznik.
    ''' </summary>
    Public Sub mbush_c_vidobvrznik()
        Dim ConString As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Dim sqlSelect As String
        sqlSelect = " SELECT plt_vid_obvrznik.Vid_Obvrz_ID, plt_vid_obvrznik.Vid_Obvrznik_Ime, CONCAT(plt_vid_obvrznik.Vid_Obvrz_ID, ' - ',plt_vid_obvrznik.Vid_Obvrznik_Ime) as EMRI " & _
                    " FROM plt_vid_obvrznik " & _
                    "ORDER BY plt_vid_obvrznik.Vid_Obvrz_ID ASC " & _
                     " "
        Dim objDataAdapter As MySqlDataAdapter
        Dim myCmd As MySqlCommand

        Dim objConnection As MySqlConnection
        Dim objDataSet As New DataSet
        Try
            objConnection = New MySqlConnection(ConString)
            objConnection.Open()
            myCmd = New MySqlCommand
            objDataSet.Clear()

            objDataAdapter = New MySqlDataAdapter(sqlSelect, objConnection)
            objDataAdapter.Fill(objDataSet, "TABELA")

            objConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        Finally
            If objConnection IsNot Nothing Then objConnection.Close()
        End Try

        Me.c_vidObvrz.DataSource = objDataSet
        Me.c_vidObvrz.DataMember = ""
        Me.c_vidObvrz.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        Me.c_vidObvrz.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        Me.c_vidObvrz.ValueMember = "Vid_Obvrz_ID"
        Me.c_vidObvrz.DisplayMember = "EMRI"
        Me.c_vidObvrz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.c_vidObvrz.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.c_vidObvrz.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.c_vidObvrz.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.c_vidObvrz.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Me.c_vidObvrz.MaxDropDownItems = 20
    End Sub


    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        ' Closes the form without saving, so unsaved edits are discarded.
        Me.Close()
    End Sub

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        ' Validation runs first, and no database call is made unless every required field is
        ' filled.
        If kontrollo() = True Then
            ' In VB a String compared to Nothing is also equal when it is "", so an empty key box
            ' sends the record to incizo_DB.
            If t_sifra.Text = Nothing Then
                incizo_DB()
            Else
                Update_DB()
            End If
            ' mbush_DG runs after either path, even when the save showed an error, because both
            ' save methods catch their own exceptions and return normally.
            mbush_DG()
        Else
            ' Focus always returns to t_edb, whichever field failed. The failing field is marked
            ' by its salmon background.
            t_edb.Focus()
            t_edb.Select()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every listed column of the plt_firma row whose Firma_ID equals the text in t_sifra,
    ''' taking all values from the form's controls.
    ''' </summary>
    Sub Update_DB()
        Dim ConString As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Try
            Dim sqlConnection As MySqlConnection
            Dim strUpdate As String
            Dim myCmd As MySqlCommand
            sqlConnection = New MySqlConnection(ConString)
            sqlConnection.Open()
            myCmd = New MySqlCommand

            strUpdate = "UPDATE plt_firma SET " & _
                        " Firma_Emri=@Firma_Emri, " & _
                        " Firma_Adresa=@Firma_Adresa, " & _
                        " Firma_AdresaBr=@Firma_AdresaBr, " & _
                        " Firma_ZIP=@Firma_zip, " & _
                        " Firma_Mesto=@Firma_Mesto, " & _
                        " Firma_email=@Firma_email, " & _
                        " Firma_Tel=@Firma_Tel, " & _
                        " Firma_TelFax=@Firma_TelFax, " & _
                        " Firma_Maticen=@Firma_Maticen, " & _
                        " Firma_EDB=@Firma_EDB, " & _
                        " Firma_DB=@Firma_DB, " & _
                        " Firma_OznakaZO=@Firma_OznakaZO, " & _
                        " Firma_Pov_Br=@Firma_Pov_Br, " & _
                        " Firma_KontaktLice=@Firma_KontaktLice, " & _
                        " Firma_VidObvrznik=@Firma_VidObvrznik, " & _
                        " Firma_SifOpstina=@Firma_SifOpstina, " & _
                        " Firma_KontaktLiceTel=@Firma_KontaktLiceTel, " & _
                        " Firma_G_RKB=@Firma_G_RKB, " & _
                        " Firma_G_Identif=@Firma_G_Identif, " & _
                        " Firma_G_Programa=@Firma_G_Programa, " & _
                        " Firma_G_Razdel=@Firma_G_Razdel, " & _
                        " Firma_G_TrzorSmetka=@Firma_G_TrzorSmetka, " & _
                        " Firma_Ziro1=@Firma_Ziro1, " & _
                        " Firma_Depo1=@Firma_Depo1, " & _
                        " Firma_Ziro2=@Firma_Ziro2, " & _
                        " Firma_Depo2=@Firma_Depo2, " & _
                        " Firma_Ziro3=@Firma_Ziro3, " & _
                        " Firma_Depo3=@Firma_Depo3 " & _
                        " WHERE Firma_ID=@Firma_ID"
            Try

                With myCmd
                    .CommandText = strUpdate

                    .Connection = sqlConnection

                    ' MySqlCommand matches parameters by name, so the order of these AddWithValue
                    ' calls need not follow the order in the SQL text.
                    .Parameters.AddWithValue("@Firma_ID", t_sifra.Text)
                    .Parameters.AddWithValue("@Firma_Emri", t_naziv.Text)
                    .Parameters.AddWithValue("@Firma_Adresa", t_adresa.Text)
                    ' Uses the editor's Value rather than its Text, so the stored address number
                    ' comes from the editor's parsed value.
                    .Parameters.AddWithValue("@Firma_AdresaBr", t_adresabr.Value)
                    .Parameters.AddWithValue("@Firma_zip", t_posta.Text)
                    .Parameters.AddWithValue("@Firma_Mesto", t_grad.Text)
                    .Parameters.AddWithValue("@Firma_email", t_email.Text)
                    .Parameters.AddWithValue("@Firma_Tel", t_tel.Text)
                    .Parameters.AddWithValue("@Firma_TelFax", t_faks.Text)
                    .Parameters.AddWithValue("@Firma_EDB", t_edb.Text)
                    .Parameters.AddWithValue("@Firma_Maticen", t_matbr.Text)
                    ' Firma_DB is always written as an empty string, whatever it held before.
                    .Parameters.AddWithValue("@Firma_DB", "")

                    ' For the combos, Value is the ValueMember code of the chosen row, such as
                    ' Oznaka_ZO, not the displayed "code - name" text.
                    .Parameters.AddWithValue("@Firma_OznakaZO", c_OznakaZO.Value)
                    .Parameters.AddWithValue("@Firma_Pov_Br", c_povbr.Value)
                    .Parameters.AddWithValue("@Firma_KontaktLice", T_kontakt.Text)
                    .Parameters.AddWithValue("@Firma_VidObvrznik", c_vidObvrz.Value)
                    .Parameters.AddWithValue("@Firma_SifOpstina", c_opstina.Value)
                    .Parameters.AddWithValue("@Firma_KontaktLiceTel", t_TelKontakt.Text)
                    .Parameters.AddWithValue("@Firma_G_RKB", t_rkb.Text)
                    .Parameters.AddWithValue("@Firma_G_Identif", t_identifikator.Text)
                    .Parameters.AddWithValue("@Firma_G_Programa", t_Programa.Text)
                    .Parameters.AddWithValue("@Firma_G_Razdel", t_razdel.Text)
                    .Parameters.AddWithValue("@Firma_G_TrzorSmetka", t_trzorsmetka.Text)
                    .Parameters.AddWithValue("@Firma_Ziro1", t_Ziro1.Text)
                    .Parameters.AddWithValue("@Firma_Depo1", t_Deponent1.Text)
                    .Parameters.AddWithValue("@Firma_Ziro2", t_ziro2.Text)
                    .Parameters.AddWithValue("@Firma_Depo2", t_deponent2.Text)
                    .Parameters.AddWithValue("@Firma_Ziro3", t_ziro3.Text)
                    .Parameters.AddWithValue("@Firma_Depo3", t_deponent3.Text)
                    ' The affected-row count is ignored. If no row has this Firma_ID, nothing
                    ' changes and no message is shown.
                    .ExecuteNonQuery()
                End With

            Catch ex As Exception
                ' Errors from the query are shown here, and the Finally then closes the
                ' connection.
                MsgBox(ex.Message)
            Finally
                sqlConnection.Close()
            End Try
        Catch objException As Exception
            ' The outer handler catches failures outside the inner block, such as when opening the
            ' connection fails.
            MsgBox(objException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new plt_firma row from the form. Firma_ID is not in the column list, so its value
    ''' comes from the database, and t_sifra is filled from it after the insert.
    ''' </summary>
    Sub incizo_DB()
        Dim sqlInsert As String
        Try
            Dim ConString As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
            Dim sqlConnection As MySqlConnection
            Dim sqlCommand As MySqlCommand
            sqlConnection = New MySqlConnection(ConString)
            sqlCommand = New MySqlCommand


            sqlInsert = "INSERT INTO plt_firma ( " & _
                         "Firma_Emri, " & _
                         "Firma_Adresa, " & _
                         "Firma_AdresaBr, " & _
                         "Firma_zip, " & _
                         "Firma_Mesto, " & _
                         "Firma_email, " & _
                         "Firma_Tel, " & _
                         "Firma_TelFax, " & _
                         "Firma_EDB, " & _
                         "Firma_Maticen, " & _
                         "Firma_DB, " & _
                         "Firma_OznakaZO, " & _
                         "Firma_Pov_Br, " & _
                         "Firma_KontaktLice, " & _
                         "Firma_VidObvrznik, " & _
                         "Firma_SifOpstina, " & _
                         "Firma_KontaktLiceTel, " & _
                         "Firma_G_RKB,  " & _
                         "Firma_G_Identif, " & _
                         "Firma_G_Programa, " & _
                         "Firma_G_Razdel, " & _
                         "Firma_G_TrzorSmetka, " & _
                         "Firma_Ziro1, " & _
                         "Firma_Depo1, " & _
                         "Firma_Ziro2, " & _
                         "Firma_Depo2, " & _
                         "Firma_Ziro3, " & _
                         "Firma_Depo3 " & _
                       " ) " & _
                       " VALUES (  @Firma_Emri, " & _
                                  "@Firma_Adresa, " & _
                                  "@Firma_AdresaBr, " & _
                                  "@Firma_zip, " & _
                                  "@Firma_Mesto, " & _
                                  "@Firma_email, " & _
                                  "@Firma_Tel, " & _
                                  "@Firma_TelFax, " & _
                                  "@Firma_EDB, " & _
                                  "@Firma_Maticen, " & _
                                  "@Firma_DB, " & _
                                  "@Firma_OznakaZO, " & _
                                  "@Firma_Pov_Br, " & _
                                  "@Firma_KontaktLice, " & _
                                  "@Firma_VidObvrznik, " & _
                                  "@Firma_SifOpstina, " & _
                                  "@Firma_KontaktLiceTel, " & _
                                  "@Firma_G_RKB,  " & _
                                  "@Firma_G_Identif, " & _
                                  "@Firma_G_Programa, " & _
                                  "@Firma_G_Razdel, " & _
                                  "@Firma_G_TrzorSmetka, " & _
                                  "@Firma_Ziro1, " & _
                                  "@Firma_Depo1, " & _
                                  "@Firma_Ziro2, " & _
                                  "@Firma_Depo2, " & _
                                  "@Firma_Ziro3, " & _
                                  "@Firma_Depo3 " & _
                                  " ) "

            ' The connection opens only after the SQL is built. An open failure goes to the outer
            ' handler, which shows the full exception text.
            sqlConnection.Open()
            Try
            With sqlCommand

                .CommandText = sqlInsert

                .Connection = sqlConnection

                ' These values come from the same controls, and in the same form, as in Update_DB,
                ' so a changed field must be changed in both methods.
                .Parameters.AddWithValue("@Firma_Emri", t_naziv.Text)
                .Parameters.AddWithValue("@Firma_Adresa", t_adresa.Text)
                .Parameters.AddWithValue("@Firma_AdresaBr", t_adresabr.Value)
                .Parameters.AddWithValue("@Firma_zip", t_posta.Text)
                .Parameters.AddWithValue("@Firma_Mesto", t_grad.Text)
                .Parameters.AddWithValue("@Firma_email", t_email.Text)
                .Parameters.AddWithValue("@Firma_Tel", t_tel.Text)
                .Parameters.AddWithValue("@Firma_TelFax", t_faks.Text)
                .Parameters.AddWithValue("@Firma_EDB", t_edb.Text)
                .Parameters.AddWithValue("@Firma_Maticen", t_matbr.Text)
                .Parameters.AddWithValue("@Firma_DB", "")
                .Parameters.AddWithValue("@Firma_OznakaZO", c_OznakaZO.Value)
                .Parameters.AddWithValue("@Firma_Pov_Br", c_povbr.Value)
                .Parameters.AddWithValue("@Firma_KontaktLice", T_kontakt.Text)
                .Parameters.AddWithValue("@Firma_VidObvrznik", c_vidObvrz.Value)
                .Parameters.AddWithValue("@Firma_SifOpstina", c_opstina.Value)
                .Parameters.AddWithValue("@Firma_KontaktLiceTel", t_TelKontakt.Text)
                .Parameters.AddWithValue("@Firma_G_RKB", t_rkb.Text)
                .Parameters.AddWithValue("@Firma_G_Identif", t_identifikator.Text)
                .Parameters.AddWithValue("@Firma_G_Programa", t_Programa.Text)
                .Parameters.AddWithValue("@Firma_G_Razdel", t_razdel.Text)
                .Parameters.AddWithValue("@Firma_G_TrzorSmetka", t_trzorsmetka.Text)
                .Parameters.AddWithValue("@Firma_Ziro1", t_Ziro1.Text)
                .Parameters.AddWithValue("@Firma_Depo1", t_Deponent1.Text)
                .Parameters.AddWithValue("@Firma_Ziro2", t_ziro2.Text)
                .Parameters.AddWithValue("@Firma_Depo2", t_deponent2.Text)
                .Parameters.AddWithValue("@Firma_Ziro3", t_ziro3.Text)
                .Parameters.AddWithValue("@Firma_Depo3", t_deponent3.Text)


                .ExecuteNonQuery()
                ' After this, a second Save click on the same form goes to Update_DB for the new
                ' row instead of inserting a duplicate.
                t_sifra.Text = .LastInsertedId.ToString()

            End With

            Finally
            ' There is no inner Catch, so an insert error closes the connection here and then
            ' reaches the outer handler. t_sifra stays empty, and the next Save tries the insert
            ' again.
            sqlConnection.Close()
            End Try

        Catch objException As Exception

            MsgBox(objException.ToString())

        End Try
    End Sub

    ''' <summary>
    ''' Checks nine required fields in a fixed order and returns False at the first empty one,
    ''' coloring it LightSalmon. Fields before it are reset to white, and fields after it keep their
    ''' old color. For example, if t_naziv is filled and t_edb is empty, t_naziv turns white, t_edb
    ''' turns salmon, and t_matbr is not checked at all.
    ''' </summary>
    Function kontrollo() As Boolean
        ' An empty Text equals Nothing here, but text made only of spaces does not, so it passes
        ' the check.
        If t_naziv.Text = Nothing Then
            t_naziv.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_naziv.Appearance.BackColor = Color.White
        End If
        If t_edb.Text = Nothing Then
            t_edb.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_edb.Appearance.BackColor = Color.White
        End If
        If t_matbr.Text = Nothing Then
            t_matbr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_matbr.Appearance.BackColor = Color.White
        End If
        If t_grad.Text = Nothing Then
            t_grad.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_grad.Appearance.BackColor = Color.White
        End If
        If t_TelKontakt.Text = Nothing Then
            t_TelKontakt.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_TelKontakt.Appearance.BackColor = Color.White
        End If
        If t_posta.Text = Nothing Then
            t_posta.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_posta.Appearance.BackColor = Color.White
        End If

        ' The combo checks compare Value to Nothing, which holds when no item is selected. c_povbr
        ' is not checked and may be saved empty.
        If c_opstina.Value = Nothing Then
            c_opstina.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_opstina.Appearance.BackColor = Color.White
        End If
        If c_OznakaZO.Value = Nothing Then
            c_OznakaZO.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_OznakaZO.Appearance.BackColor = Color.White
        End If
        If c_vidObvrz.Value = Nothing Then
            c_vidObvrz.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_vidObvrz.Appearance.BackColor = Color.White
        End If
        Return True
    End Function


    ''' <summary>
    ''' Clears every input so the next Save inserts a new record. Emptying t_sifra is what switches
    ''' btn_Snimi to incizo_DB.
    ''' </summary>
    Private Sub btn_NovUpis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_NovUpis.Click
        t_sifra.Text = ""
        t_naziv.Text = ""
        t_adresa.Text = ""
        t_adresabr.Text = ""
        t_posta.Text = ""
        t_tel.Text = ""
        t_edb.Text = ""
        t_email.Text = ""
        t_faks.Text = ""
        t_grad.Text = ""
        T_kontakt.Text = ""
        t_matbr.Text = ""
        t_TelKontakt.Text = ""
        ' Setting the combos to Nothing clears their selection, so kontrollo will flag them until
        ' a new item is picked.
        c_opstina.Value = Nothing
        c_OznakaZO.Value = Nothing
        c_povbr.Value = Nothing
        c_vidObvrz.Value = Nothing
        t_rkb.Text = ""
        t_identifikator.Text = ""
        t_Programa.Value = ""
        t_razdel.Text = ""
        t_trzorsmetka.Text = ""
        t_Ziro1.Text = ""
        t_Deponent1.Text = ""
        t_ziro2.Text = ""
        t_deponent2.Text = ""
        t_ziro3.Text = ""
        t_deponent3.Text = ""
        ' Focus goes to t_edb, the same field a failed validation returns to.
        t_edb.Focus()
        t_edb.Select()
    End Sub
    ''' <summary>
    ''' Makes Enter act like Tab in the input controls, so the user can move through the fields with
    ''' Enter.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
                              ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' When one of the four buttons has focus, Enter is passed to the base handler, so it still
        ' activates that button instead of moving focus.
        If btn_Snimi.Focused Or btn_izlez.Focused Or btn_Brisi.Focused Or btn_NovUpis.Focused Then
            'Do Nothing
        Else
            ' Only a bare Enter matches. Keys such as Shift+Enter carry modifier bits, so they are
            ' not equal and fall through to the base handler.
            If keyData = Keys.Enter Then
                SendKeys.Send("{Tab}")
                ' Returning True marks the key as handled, so the original Enter is not processed
                ' further and only the sent Tab moves focus.
                Return True
            End If
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
