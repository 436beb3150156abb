' Loads, validates and saves one customer entry in mat_promet. Load fills the two lookup combos,
' sets defaults only on fields that are still empty, picks the debit or credit side from the mode,
' and in an update mode reads the stored row over those defaults. Save checks the fields, puts the
' amount into one of the two amount columns according to Par_VI, keeps the existing FID or makes a
' new one, runs one UPDATE or INSERT, and sets _Iznos_Drugi to the amount before closing. Callers
' must set the Par_ fields before showing the form, because Load reads them.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' One customer payment in mat_promet under the customer's document types: a payment ("Insert",
''' "Update") goes to MatProm_Pobaruva, a consumer charge ("InsertCon", "UpdateCon", opened with
''' Ctrl) to MatProm_Dolzi. MatEX_Financii_Kupuvaci_Browse opens it for a new or a chosen row
''' (Par_RecID); the invoice list opens it prefilled and reads _Iznos_Drugi after it closes.
''' </summary>
Partial Public Class MatEX_Financii_Kupuvaci_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mode set by the caller. "Update" and "UpdateCon" reload Par_RecID and save with UPDATE, and
    ''' every other value saves with INSERT. The "Con" variants make the entry a debit.
    ''' </summary>
    Public Par_llojforme As String = "Insert"
    ''' <summary>
    ''' Client ID as text. Load selects it in the combo only when it is numeric, so any other value
    ''' is ignored.
    ''' </summary>
    Public Par_Kupuvac As String
    ''' <summary>
    ''' FID of the loaded row. When it is empty, an insert generates a new FID.
    ''' </summary>
    Public Par_OldFID As String = ""
    ''' <summary>
    ''' MatProm_ID that lexo_Update reads and the UPDATE targets. An insert does not use it.
    ''' </summary>
    Public Par_RecID As Integer = 0
    ''' <summary>
    ''' Written to MatProm_IntBr on insert. lexo_Update replaces it with the stored value.
    ''' </summary>
    Public Par_BrDok As Integer = 0
    ''' <summary>
    ''' Default for an empty date combo. It is taken when the form object is created, and Load drops
    ''' the time part.
    ''' </summary>
    Public Par_Datum As Date = Now
    ''' <summary>
    ''' "I" saves the amount to MatProm_Pobaruva with DP "P". Any other value ("V") saves it to
    ''' MatProm_Dolzi with DP "D".
    ''' </summary>
    Dim Par_VI As String = "I"

    ''' <summary>
    ''' Becomes True after the first Load. From then on, the fill methods skip the query while their
    ''' combo already has a data source.
    ''' </summary>
    Dim _Napolneto As Boolean = False

    Public Sub mbush_cmb_ProdaznoMesto()
        ' The method is public, so a caller can fill the combo before Load. This guard then keeps
        ' Load from querying again.
        If _Napolneto And cmb_OE.DataSource IsNot Nothing Then Exit Sub
        Dim DT1 As New DataSet
        Dim cmdsel As String = " SELECT njesia_pune.NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(cmdsel, conndb)
            dataAdapter.Fill(DT1, "TABELA")
            conndb.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Replacing DataSource can drop the selection, so the current value is kept and restored
        ' afterwards. A unit chosen before the list was bound survives this way.
        Dim v As Object = cmb_OE.Value
        cmb_OE.DataSource = DT1
        cmb_OE.DataMember = ""
        cmb_OE.ValueMember = "NjesiaPune_Konto"
        cmb_OE.DisplayMember = "EMRI"
        ' Column 0 is the key used as ValueMember. Only the combined "key - name" text is shown.
        cmb_OE.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns(1).Width = 350
        cmb_OE.Value = v
    End Sub

    Public Sub mbush_cmb_Klient()
        ' Same guard and rebinding pattern as the unit combo, applied to the client list.
        If _Napolneto And cmb_Kupuvac.DataSource IsNot Nothing Then Exit Sub
        Dim DS As New DataSet
        Dim SQL As String = " SELECT Klient_ID , CONCAT(Klient_ID, ' - ', klient.Klient_Emri, ' - ' ,  klient.Klient_Vendi ) as EMRI FROM klient ORDER BY Klient_Emri"
        Try
            Dim MyConn2 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn2.Open()
            Dim MyAdapter2 As New MySqlDataAdapter(SQL, MyConn2)
            MyAdapter2.Fill(DS, "TABELA")
            MyConn2.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The client picked by a caller is restored after rebinding.
        Dim v As Object = cmb_Kupuvac.Value
        cmb_Kupuvac.DataSource = DS
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.ValueMember = "Klient_ID"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Width = 350
        cmb_Kupuvac.Value = v
    End Sub

    Private Sub MatEX_Financii_Kupuvaci_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combos are bound before any defaults are assigned, so the values set below match
        ' rows of the bound lists.
        mbush_cmb_ProdaznoMesto()
        mbush_cmb_Klient()
        _Napolneto = True
        ' Reset on every open, so a caller reading it after the form closes sees 0 unless a save
        ' succeeded.
        _Iznos_Drugi = 0
        ' Each default applies only when the field is still empty, so values the caller prefilled
        ' win.
        If cmb_data.Value Is Nothing Then
            cmb_data.Value = Par_Datum.Date
        End If
        If cmb_OE.Value Is Nothing Then
            cmb_OE.Value = My.Settings.Firma_NjesiPune
        End If
        If cmb_tip.Value Is Nothing Then
            cmb_tip.Value = "663550"
        End If
        If cmb_vidplac.Value Is Nothing Then
            cmb_vidplac.Value = "G"
        End If
        If Par_Kupuvac IsNot Nothing AndAlso IsNumeric(Par_Kupuvac) Then
            ' Converted to a number so it matches the numeric Klient_ID values of the bound list.
            cmb_Kupuvac.Value = CInt(Par_Kupuvac)
        End If
        ' A consumer charge is a debit of the customer, a payment a credit.
        If Par_llojforme = "InsertCon" Or Par_llojforme = "UpdateCon" Then
            Par_VI = "V"
        End If
        If Par_llojforme = "Update" Or Par_llojforme = "UpdateCon" Then
            ' Runs last, so the stored row overrides both the defaults and the side chosen from
            ' the mode.
            lexo_Update(Par_RecID)
        End If
    End Sub

    ''' <summary>
    ''' Loads the row with this ID; a debit amount marks it as a consumer charge.
    ''' </summary>
    Sub lexo_Update(ByVal ID As Integer)
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT MatProm_ProdMesto, MatProm_Klient_ID, MatProm_DataEvd, MatProm_TipDok, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva, MatProm_FID, MatProm_IntBr, MatProm_VidPlac FROM mat_promet WHERE MatProm_ID = @id", conn)
            da.SelectCommand.Parameters.AddWithValue("@id", ID)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' If the row is missing or the query failed, the defaults from Load stay in place.
        If DT.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = DT.Rows(0)
        cmb_OE.Value = NotNull(r.Item(0), "")
        cmb_Kupuvac.Value = NotNull(r.Item(1), 0)
        cmb_data.Value = r.Item(2)
        cmb_tip.Value = NotNull(r.Item(3), "")
        t_opis.Text = NotNull(r.Item(4), "")
        ' The side is judged from the stored amounts, not from the mode. Pobaruva 1500 and Dolzi 0
        ' give "I" with amount 1500. Pobaruva 0 and Dolzi 800 give "V" with amount 800. A row with
        ' both amounts non-zero is read as a credit.
        If NotNull(r.Item(6), 0.0) <> 0 Then
            Par_VI = "I"
            t_iznos.Value = r.Item(6)
        Else
            Par_VI = "V"
            t_iznos.Value = NotNull(r.Item(5), 0.0)
        End If
        ' The FID and number are kept in the Par_ fields. The UPDATE below writes neither column.
        Par_OldFID = NotNull(r.Item(7), "")
        Par_BrDok = NotNull(r.Item(8), 0)
        cmb_vidplac.Value = NotNull(r.Item(9), "G")
    End Sub

    ''' <summary>
    ''' The organisational unit, the partner, the date and an amount other than 0 are required;
    ''' the first missing one is coloured and named.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean
        ' Checks run in the order unit, client, date, amount and stop at the first failure. Each
        ' field that passed is reset to white. For example, with the unit set and no client, the
        ' unit turns white, the client turns salmon, and the date and amount are not checked.
        If cmb_OE.Value Is Nothing OrElse CStr(cmb_OE.Value) = "" Then
            cmb_OE.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        cmb_OE.Appearance.BackColor = System.Drawing.Color.White
        If cmb_Kupuvac.Value Is Nothing OrElse Not IsNumeric(cmb_Kupuvac.Value) Then
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.White
        If cmb_data.Value Is Nothing Then
            cmb_data.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        cmb_data.Appearance.BackColor = System.Drawing.Color.White
        ' Only zero is rejected, so negative amounts pass.
        If t_iznos.Value Is Nothing OrElse CDbl(t_iznos.Value) = 0 Then
            t_iznos.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        t_iznos.Appearance.BackColor = System.Drawing.Color.White
        Return True
    End Function

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        If kontrollo_Stavki() = False Then
            ' The message is in Albanian when _gjuha() returns "sq", and in Macedonian otherwise.
            If _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        Dim iznos As Double = CDbl(t_iznos.Value)
        Dim dolzi As Double = 0
        Dim pobaruva As Double = 0
        ' Exactly one of the two columns receives the amount, and the other stays 0.
        If Par_VI = "I" Then
            pobaruva = iznos
        Else
            dolzi = iznos
        End If
        Dim FID As String = Par_OldFID
        If FID = "" Or FID Is Nothing Then
            ' A new FID is the 14-digit timestamp to the second followed by the user id.
            FID = Format(Now, "yyyyMMddHHmmss") & My.Settings.App_user_id
        End If
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            cmd.Connection = conn
            ' The update rewrites the unit, client, date, type, payment kind, description,
            ' amounts, side, user and time. It leaves FID and MatProm_IntBr as stored.
            If Par_llojforme = "Update" Or Par_llojforme = "UpdateCon" Then
                cmd.CommandText = "UPDATE mat_promet SET MatProm_ProdMesto=@oe, MatProm_Klient=" & MatEX_Financii_Blagajna_Par.Klient_Konto & ", MatProm_Klient_ID=@klient, MatProm_DataEvd=@data, MatProm_TipDok=@tip, MatProm_VidPlac=@vidplac, " & _
                                  " MatProm_Opis=@opis, MatProm_Dolzi=@dolzi, MatProm_Pobaruva=@pobaruva, MatProm_DP=@dp, MatProm_User=@user, MatProm_DateTime=@now WHERE MatProm_ID=@id"
                cmd.Parameters.AddWithValue("@id", Par_RecID)
            Else
                cmd.CommandText = "INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_IntBr, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva, " & _
                                  " MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP, MatProm_Dena, MatProm_Komercialist, MatProm_Klient_ID) VALUES " & _
                                  " (@tip, @oe, @vidplac, @data, @brdok, @opis, @dolzi, @pobaruva, @fid, @user, @now, " & MatEX_Financii_Blagajna_Par.Klient_Konto & ", @dp, 0, '', @klient)"
                ' @brdok and @fid are added only here, because only the INSERT text uses them.
                cmd.Parameters.AddWithValue("@brdok", Par_BrDok)
                cmd.Parameters.AddWithValue("@fid", FID)
            End If
            ' Shared parameters are added after the command text is chosen, since both statements
            ' use them.
            cmd.Parameters.AddWithValue("@vidplac", NotNull(cmb_vidplac.Value, "G"))
            cmd.Parameters.AddWithValue("@tip", NotNull(cmb_tip.Value, "663550"))
            cmd.Parameters.AddWithValue("@oe", CStr(cmb_OE.Value))
            cmd.Parameters.AddWithValue("@klient", CInt(cmb_Kupuvac.Value))
            cmd.Parameters.AddWithValue("@sub", My.Settings.Prg_Fin_Subanalitika)
            ' The date is passed as formatted text, with the time included.
            cmd.Parameters.AddWithValue("@data", Format(CDate(cmb_data.Value), "yyyy-MM-dd HH:mm:ss"))
            cmd.Parameters.AddWithValue("@opis", t_opis.Text)
            cmd.Parameters.AddWithValue("@dolzi", dolzi)
            cmd.Parameters.AddWithValue("@pobaruva", pobaruva)
            ' The side letter follows Par_VI, as does the column that carries the amount.
            cmd.Parameters.AddWithValue("@dp", If(Par_VI = "I", "P", "D"))
            cmd.Parameters.AddWithValue("@user", My.Settings.App_user_id)
            cmd.Parameters.AddWithValue("@now", Format(Now, "yyyy-MM-dd HH:mm:ss"))
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After an error the form stays open and _Iznos_Drugi keeps the 0 set in Load.
            Exit Sub
        End Try
        ' Set only after a successful execute, just before closing, for the caller to read.
        _Iznos_Drugi = iznos
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
