' Fills three lookup drop-downs on the company form from the plt_opstina, plt_oznaka_zo and
' plt_vid_obvrznik tables, validates the required fields, and writes the form to plt_firma as
' either an insert or an update. Each fill method opens its own connection, copies the rows into a
' fresh DataSet, and binds the combo so it stores the code column but shows a combined
' code-and-name text. The save button runs kontrollo first. Only if that passes does it choose
' between incizo_DB and Update_DB, depending on whether t_sifra is empty, and then it calls
' mbush_DG. The combos need to be filled before a save can pass, because kontrollo checks their
' selected values and both SQL statements store them.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Infragistics.Win

Partial Public Class Plt_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every municipality row, ordered by ID, and binds c_opstina to it. The SELECT returns
    ''' three columns in this order: ID, name, and EMRI, which joins the ID and name with ' - '. So
    ''' a row with ID 5 and name Alpha shows as '5 - Alpha'.
    ''' </summary>
    Public Sub mbush_c_opstina()
        Dim sSQLCmd As String
        Dim myConn As MySqlConnection
        Dim Sql As String
        Dim Cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim ds As DataSet
        ' Each method builds its own connection string from My.Settings, and every table used on
        ' this form is in the jalvelix_system database.
        sSQLCmd = "server=" + My.Settings.Prg_Server + _
                    ";User Id=" + My.Settings.Prg_Username + _
                    ";password=" + My.Settings.Prg_Password + _
                    "; Persist Security Info=True;database=jalvelix_system;"
        ds = New DataSet
        Sql = "SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime , CONCAT(plt_opstina.Opstina_ID, ' - ',plt_opstina.Opstina_Ime) as EMRI " & _
            "FROM plt_opstina " & _
            "ORDER BY plt_opstina.Opstina_ID ASC "

        Try
            ' myConn is assigned inside Try, so if the constructor throws it stays Nothing and the
            ' Finally guard skips the Close.
            myConn = New MySqlConnection(sSQLCmd)
            myConn.Open()

            Cmd = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            Dim myData As MySqlDataAdapter
            myData = New MySqlDataAdapter(Sql, myConn)
            ' The rows go into a table named TABELA inside a DataSet created fresh on each call,
            ' so a repeated call rebinds the combo to new data instead of adding to the old rows.
            myData.Fill(ds, "TABELA")
            myConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On any failure the message shows the full exception text, and the method returns
            ' before rebinding, so the combo keeps whatever data source it had. Finally still
            ' closes the connection.
            Exit Sub
        Finally
            If myConn IsNot Nothing Then myConn.Close()
        End Try
        c_opstina.DataSource = ds
        c_opstina.DataMember = ""
        c_opstina.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_opstina.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        ' The stored value is the Opstina_ID column while the user sees EMRI, so c_opstina.Value
        ' later hands the ID, not the display text, to kontrollo and to both save methods.
        c_opstina.ValueMember = "Opstina_ID"
        c_opstina.DisplayMember = "EMRI"
        c_opstina.DisplayStyle = EmbeddableElementDisplayStyle.Default
        ' Columns are addressed by position, which follows the SELECT order. Indexes 0 and 1 (ID
        ' and name) are hidden, and only the combined EMRI column at index 2 is shown. Reordering
        ' the SELECT list would hide the wrong columns.
        c_opstina.DisplayLayout.Bands(0).Columns.Item(0).Hidden = True
        c_opstina.DisplayLayout.Bands(0).Columns.Item(1).Hidden = True
        c_opstina.DisplayLayout.Bands(0).Columns.Item(2).Width = 450
        c_opstina.DisplayLayout.Bands(0).Columns.Item(2).Header.Caption = "Име"
        c_opstina.MaxDropDownItems = 20
    End Sub
    ''' <summary>
    ''' Same load-and-bind sequence as mbush_c_opstina, here for plt_oznaka_zo ordered by Oznaka_ZO.
    ''' The combo's value becomes the Oznaka_ZO code that both save methods write to Firma_OznakaZO.
    ''' </summary>
    Public Sub mbush_c_oznakazo()
        Dim sSQLCmd As String
        Dim myConn As MySqlConnection
        Dim Sql As String
        Dim Cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim ds As DataSet
        sSQLCmd = "server=" + My.Settings.Prg_Server + _
                    ";User Id=" + My.Settings.Prg_Username + _
                    ";password=" + My.Settings.Prg_Password + _
                    "; Persist Security Info=True;database=jalvelix_system;"
        ds = New DataSet
        Sql = " SELECT plt_oznaka_zo.Oznaka_ZO, plt_oznaka_zo.Oznaka_Zo_Ime, CONCAT(plt_oznaka_zo.Oznaka_ZO, ' - ',plt_oznaka_zo.Oznaka_Zo_Ime) as EMRI  FROM plt_oznaka_zo ORDER BY plt_oznaka_zo.Oznaka_ZO ASC "

        Try
            myConn = New MySqlConnection(sSQLCmd)
            myConn.Open()

            Cmd = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            Dim myData As MySqlDataAdapter
            myData = New MySqlDataAdapter(Sql, myConn)
            myData.Fill(ds, "TABELA")
            myConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn IsNot Nothing Then myConn.Close()
        End Try
        c_OznakaZO.DataSource = ds
        c_OznakaZO.DataMember = ""
        c_OznakaZO.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_OznakaZO.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_OznakaZO.ValueMember = "Oznaka_ZO"
        c_OznakaZO.DisplayMember = "EMRI"
        c_OznakaZO.DisplayStyle = EmbeddableElementDisplayStyle.Default
        ' Index positions again mirror the SELECT list, so only the code-and-name EMRI column
        ' stays visible in the drop-down.
        c_OznakaZO.DisplayLayout.Bands(0).Columns.Item(0).Hidden = True
        c_OznakaZO.DisplayLayout.Bands(0).Columns.Item(1).Hidden = True
        c_OznakaZO.DisplayLayout.Bands(0).Columns.Item(2).Width = 450
        c_OznakaZO.DisplayLayout.Bands(0).Columns.Item(2).Header.Caption = "Име"
        c_OznakaZO.MaxDropDownItems = 20
    End Sub
    ''' <summary>
    ''' Same pattern for plt_vid_obvrznik. The values are Vid_Obvrz_ID, later stored in
    ''' Firma_VidObvrznik, and the visible text is the ID and name joined by ' - '.
    ''' </summary>
    Public Sub mbush_c_vidobvrznik()
        Dim sSQLCmd As String
        Dim myConn As MySqlConnection
        Dim Sql As String
        Dim Cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim ds As DataSet
        sSQLCmd = "server=" + My.Settings.Prg_Server + _
                    ";User Id=" + My.Settings.Prg_Username + _
                    ";password=" + My.Settings.Prg_Password + _
                    "; Persist Security Info=True;database=jalvelix_system;"
        ds = New DataSet
        Sql = " SELECT plt_vid_obvrznik.Vid_Obvrz_ID, plt_vid_obvrznik.Vid_Obvrznik_Ime, CONCAT(plt_vid_obvrznik.Vid_Obvrz_ID, ' - ',plt_vid_obvrznik.Vid_Obvrznik_Ime) as EMRI " & _
            " FROM plt_vid_obvrznik " & _
            "ORDER BY plt_vid_obvrznik.Vid_Obvrz_ID ASC  "

        Try
            myConn = New MySqlConnection(sSQLCmd)
            myConn.Open()

            Cmd = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            Dim myData As MySqlDataAdapter
            myData = New MySqlDataAdapter(Sql, myConn)
            myData.Fill(ds, "TABELA")
            myConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If myConn IsNot Nothing Then myConn.Close()
        End Try
        c_vidObvrz.DataSource = ds
        c_vidObvrz.DataMember = ""
        c_vidObvrz.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_vidObvrz.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_vidObvrz.ValueMember = "Vid_Obvrz_ID"
        c_vidObvrz.DisplayMember = "EMRI"
        c_vidObvrz.DisplayStyle = EmbeddableElementDisplayStyle.Default
        c_vidObvrz.DisplayLayout.Bands(0).Columns.Item(0).Hidden = True
        c_vidObvrz.DisplayLayout.Bands(0).Columns.Item(1).Hidden = True
        c_vidObvrz.DisplayLayout.Bands(0).Columns.Item(2).Width = 450
        c_vidObvrz.DisplayLayout.Bands(0).Columns.Item(2).Header.Caption = "Име"
        c_vidObvrz.MaxDropDownItems = 20
    End Sub
    ''' <summary>
    ''' Closes the form directly; nothing here saves or checks for pending edits.
    ''' </summary>
    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validation gates the whole save. An empty t_sifra goes to incizo_DB as a new company,
    ''' because VB treats an empty string as equal to Nothing. Any other text is taken as the
    ''' Firma_ID to update, so '17' updates the row with Firma_ID 17. mbush_DG runs after either
    ''' path even when the write failed, because both write methods catch and report their own
    ''' errors.
    ''' </summary>
    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        If kontrollo() Then
            If t_sifra.Text = Nothing Then
                incizo_DB()
            Else
                Update_DB()
            End If
            mbush_DG()
        Else
            ' On a failed check, focus always goes to t_edb, whichever field kontrollo coloured.
            t_edb.Focus()
            t_edb.Select()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites every listed column of the plt_firma row whose Firma_ID equals t_sifra. If no row
    ''' matches, the UPDATE changes nothing, and since the affected-row count is not read, no
    ''' message appears.
    ''' </summary>
    Public Sub Update_DB()
        Dim sSQLCmd As String

        Dim Sql As String

        sSQLCmd = "server=" + My.Settings.Prg_Server + _
            ";User Id=" + My.Settings.Prg_Username + _
            ";password=" + My.Settings.Prg_Password + _
            "; Persist Security Info=True;database=jalvelix_system;"
        Try
            ' The outer Try reports connection failures with the full exception text; the inner
            ' one below reports only the message of a failed UPDATE.
            Dim myConn As MySqlConnection = New MySqlConnection(sSQLCmd)
            myConn.Open()
            Dim myCommand As MySqlCommand = New MySqlCommand

            Sql = "UPDATE plt_firma SET " & _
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
                " Firma_Ziro1=@Firma_Ziro1, " & _
                " Firma_Ziro3=@Firma_Ziro3, " & _
                " Firma_Ziro2=@Firma_Ziro2, " & _
                " Firma_Ziro4=@Firma_Ziro4, " & _
                " Firma_dod_plata_Neto=@Firma_dod_plata_Neto " & _
                " WHERE Firma_ID=@Firma_ID"
            Try
                With myCommand
                    .CommandText = Sql
                    .Connection = myConn
                    ' Parameters are matched by name, so the order of the AddWithValue calls need
                    ' not follow the SET list. Combo parameters pass the ValueMember column of the
                    ' selected row, and t_adresabr passes its Value rather than its Text.
                    .Parameters.AddWithValue("@Firma_ID", t_sifra.Text)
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
                    .Parameters.AddWithValue("@Firma_DB", t_baza.Text)
                    .Parameters.AddWithValue("@Firma_OznakaZO", c_OznakaZO.Value)
                    .Parameters.AddWithValue("@Firma_Pov_Br", c_povbr.Value)
                    .Parameters.AddWithValue("@Firma_KontaktLice", T_kontakt.Text)
                    .Parameters.AddWithValue("@Firma_VidObvrznik", c_vidObvrz.Value)
                    .Parameters.AddWithValue("@Firma_SifOpstina", c_opstina.Value)
                    .Parameters.AddWithValue("@Firma_KontaktLiceTel", t_TelKontakt.Text)
                    .Parameters.AddWithValue("@Firma_Ziro1", t_z1.Text)
                    .Parameters.AddWithValue("@Firma_Ziro3", t_z2.Text)
                    .Parameters.AddWithValue("@Firma_Ziro2", t_z3.Text)
                    .Parameters.AddWithValue("@Firma_Ziro4", t_z4.Text)
                    .Parameters.AddWithValue("@Firma_dod_plata_Neto", cmb_Dod_Neto.Value)
                    .ExecuteNonQuery()
                End With

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' This Finally closes the connection opened above whether the UPDATE succeeded or
                ' its error was just shown.
                myConn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a new plt_firma row from the same form fields Update_DB writes. Firma_ID is not in the
    ''' column list, so this method never sets the row's ID itself and leaves t_sifra unchanged.
    ''' </summary>
    Public Sub incizo_DB()
        Try
            Dim sSQLCmd As String = "server=" + My.Settings.Prg_Server + _
            ";User Id=" + My.Settings.Prg_Username + _
            ";password=" + My.Settings.Prg_Password + _
            "; Persist Security Info=True;database=jalvelix_system;"
            Dim myConn As MySqlConnection
            Dim myCommand As MySqlCommand
            Dim Sql As String
            myConn = New MySqlConnection(sSQLCmd)
            myCommand = New MySqlCommand
            Sql = "INSERT INTO plt_firma ( " & _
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
            "Firma_Ziro1, " & _
            "Firma_Ziro3, " & _
            "Firma_Ziro2, " & _
            "Firma_Ziro4, " & _
            "Firma_dod_plata_Neto " & _
            " )  VALUES (  " & _
            "@Firma_Emri, " & _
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
            "@Firma_Ziro1, " & _
            "@Firma_Ziro3, " & _
            "@Firma_Ziro2, " & _
            "@Firma_Ziro4, " & _
            "@Firma_dod_plata_Neto " & _
            " ) "

            ' The connection opens only after the SQL text is built. If opening fails, the inner
            ' Try is skipped and the outer Catch reports the error.
            myConn.Open()
            ' This inner Try has no Catch. A failed INSERT still closes the connection in Finally,
            ' then surfaces through the outer Catch with its full exception text.
            Try
            With myCommand
                .CommandText = Sql
                .Connection = myConn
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
                .Parameters.AddWithValue("@Firma_DB", t_baza.Text)
                .Parameters.AddWithValue("@Firma_OznakaZO", c_OznakaZO.Value)
                .Parameters.AddWithValue("@Firma_Pov_Br", c_povbr.Value)
                .Parameters.AddWithValue("@Firma_KontaktLice", T_kontakt.Text)
                .Parameters.AddWithValue("@Firma_VidObvrznik", c_vidObvrz.Value)
                .Parameters.AddWithValue("@Firma_SifOpstina", c_opstina.Value)
                .Parameters.AddWithValue("@Firma_KontaktLiceTel", t_TelKontakt.Text)
                .Parameters.AddWithValue("@Firma_Ziro1", t_z1.Text)
                .Parameters.AddWithValue("@Firma_Ziro3", t_z2.Text)
                .Parameters.AddWithValue("@Firma_Ziro2", t_z3.Text)
                .Parameters.AddWithValue("@Firma_Ziro4", t_z4.Text)
                .Parameters.AddWithValue("@Firma_dod_plata_Neto", cmb_Dod_Neto.Value)
                .ExecuteNonQuery()
            End With
            Finally
            myConn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first empty one, painting it
    ''' LightSalmon and returning False. Fields already passed are reset to White, while fields
    ''' after it keep their previous colour. For example, with the name filled and t_edb empty,
    ''' t_naziv turns white, t_edb turns salmon, and t_matbr onward are not examined.
    ''' </summary>
    Public Function kontrollo() As Boolean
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
        ' A combo with no selected row has a Value of Nothing and fails here, so each of the three
        ' lookups needs a selection before a save can go through.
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
        If t_adresabr.Text = Nothing Then
            t_adresabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_adresabr.Appearance.BackColor = Color.White
        End If
        ' Reaching this line means all ten checked fields were non-empty, and each has just been
        ' reset to White.
        Return True
    End Function
End Class
