' Backs a form for entering or editing the header of an incoming receipt document: supplier,
' service account, invoice number, dates, and the transport, insurance and other cost lines with
' their amounts and VAT. Fillimi_Formes must run first. It fills the lookup combos from the
' konplan_anal or klient tables, then applies the mode held in Par_llojforme. For the "update" and
' "updateP" modes it then calls load_Update, which pulls one mat_stavki_in row and copies its
' columns into the controls. Because of Option Compare Text, string tests such as the Select Case
' on the mode and the "= Nothing" checks in kontrollo_Stavki ignore letter case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX__Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Date the document was paid. load_Update fills it from the row's last column, and insert mode
    ''' hides it and sets it to the current time.
    ''' </summary>
    Friend WithEvents cmb_datumPLateno As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents lbl_datumPLateno As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Together with Par_BrDok, selects the mat_stavki_in row that load_Update reads, matched
    ''' against Mat_ST_IN_FID and Mat_ST_IN_BrDok.
    ''' </summary>
    Public Property Par_OldFID As String
    Public Property Par_BrDok As Integer
    Public Property Par_Dok_ID As Integer
    ''' <summary>
    ''' Mode switch read by Fillimi_Formes: "update", "updateP" or "insert". Any other value leaves
    ''' the form unloaded and fully editable.
    ''' </summary>
    Public Property Par_llojforme As String

    ''' <summary>
    ''' The combos are bound before load_Update runs, so the account codes it assigns as Value can
    ''' match the bound rows' Anal_konto values.
    ''' </summary>
    Sub Fillimi_Formes()
        ' "000005" is the same code as the row that mbush_cmb_Vrstadok appends to its list.
        cmb_vrsta_Dok.Value = "000005"

        Call mbush_cmb_Vrstadok()
        Call mbush_cmb_Dobavuvac()
        Call mbush_cmb_usluga()

        cmb_usluga.Select()
        cmb_usluga.Focus()

        Call mbush_cmb_Transport()
        Call mbush_cmb_Osiguruvanje()
        Call mbush_cmb_Drugo()

        Select Case Par_llojforme
            Case "update"
                Call load_Update(Par_OldFID, Par_BrDok)
                btn_stavki.Visible = True
            ' Like "update", but it also makes the header, amount and payment fields read-only, so
            ' only the items button stays useful.
            Case "updateP"
                Call load_Update(Par_OldFID, Par_BrDok)
                btn_stavki.Visible = True
                cmb_data.ReadOnly = True
                cmb_Dobavuvac.ReadOnly = True
                txt_BrDok.ReadOnly = True
                txt_fakturabr.ReadOnly = True
                txt_drugo_iznos.ReadOnly = True
                txt_transport_Iznos.ReadOnly = True
                txt_Osig_Iznos.ReadOnly = True
                cmb_usluga.ReadOnly = True
                plateno_Opt_Box.Enabled = False
                txt_TrosociVkupno.ReadOnly = True
            Case "insert"
                cmb_datumPLateno.Visible = False
                cmb_datumPLateno.Value = Now

                lbl_datumPLateno.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Loads every analytic account whose code starts with 310 into cmb_usluga. Code and name are
    ''' joined into EMRI, which is the only visible column.
    ''' </summary>
    Sub mbush_cmb_usluga()

        Dim Datatable As DataSet

        Dim tcb_filter_Dobavuvac As IComboFilter
        Dim vrsta_F As String

        vrsta_F = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '310%' "

        Datatable = New DataSet
        Try
            Using Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Dim DataAdapter As MySqlDataAdapter

            Konekcija.Open()
            Dim komanda As New MySqlCommand

            Datatable.Clear()
            DataAdapter = New MySqlDataAdapter(vrsta_F, Konekcija)
            DataAdapter.Fill(Datatable, "TABELA")
            Konekcija.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        With cmb_usluga
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_usluga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            ' Columns 0 and 1 are Anal_konto and Anal_Emri in SELECT order; only the combined EMRI
            ' column at index 2 is shown.
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With
        ' Attaches an IComboFilter to this combo, keyed on the EMRI display column.
        tcb_filter_Dobavuvac = New Jalvelix.IComboFilter(cmb_usluga, "EMRI")

    End Sub


    ''' <summary>
    ''' Fills the document-type combo with accounts whose code starts with 500000. It then adds one
    ''' extra row in code, so the default type exists even when the table has no such account.
    ''' </summary>
    Sub mbush_cmb_Vrstadok()

        Dim Datatable As DataSet
        Datatable = New DataSet
        Datatable.Clear()

        Dim vrsta_F As String

        vrsta_F = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto LIKE '500000%' "

        Try
            Using Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Dim DataAdapter As MySqlDataAdapter

            Konekcija.Open()
            Dim komanda As New MySqlCommand

            DataAdapter = New MySqlDataAdapter(vrsta_F, Konekcija)
            DataAdapter.Fill(Datatable, "TABELA")

            ' The new row's columns are set by position, so this relies on the SELECT order:
            ' Anal_konto, Anal_Emri, EMRI.
            Dim dkomitent1 As DataRow = Datatable.Tables(0).NewRow
            dkomitent1(0) = "000005"
            dkomitent1(1) = "Приемници"
            dkomitent1(2) = "000005 - Приемници"
            Datatable.Tables(0).Rows.Add(dkomitent1)

            Konekcija.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try


        With cmb_vrsta_Dok
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_vrsta_Dok.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20
            ' The sort indicator is placed on column 0, the hidden account code, so the list is
            ' ordered by code rather than by the displayed text.
            .DisplayLayout.Bands(0).Columns(0).SortIndicator = SortIndicator.Ascending

        End With

    End Sub

    ''' <summary>
    ''' Builds one account list and binds it to four combos: supplier, transport, insurance and
    ''' other costs. Reloading it refreshes all four at once.
    ''' </summary>
    Sub mbush_cmb_Dobavuvac()
        Dim Datatable As DataSet

        Dim tcb_filter_Dobavuvac As IComboFilter
        Dim vrsta_F As String
        Dim tcb_filter_Transport As IComboFilter
        Dim tcb_filter_Osiguruacnje As IComboFilter
        Dim tcb_filter_Drugo As IComboFilter

        ' When the setting is 0, ledger accounts starting with 660 or 220 are offered. Otherwise
        ' client sub-accounts are used, aliased to Anal_konto so the same ValueMember works for
        ' both queries.
        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            vrsta_F = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto like '220%' "
        Else
            vrsta_F = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient"
        End If



        Datatable = New DataSet
        Try
            Using Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Dim DataAdapter As MySqlDataAdapter

            Konekcija.Open()
            Dim komanda As New MySqlCommand

            Datatable.Clear()
            DataAdapter = New MySqlDataAdapter(vrsta_F, Konekcija)
            DataAdapter.Fill(Datatable, "TABELA")
            Konekcija.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        With cmb_Dobavuvac
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_Dobavuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With
        tcb_filter_Dobavuvac = New Jalvelix.IComboFilter(cmb_Dobavuvac, "EMRI")

        '''Vrsta na Trasnport
        With cmb_transport
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_transport.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With
        tcb_filter_Transport = New Jalvelix.IComboFilter(cmb_transport, "EMRI")

        '''Vrsta na Osiguruvanje
        With cmb_osiguruvanje
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_osiguruvanje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With
        tcb_filter_Osiguruacnje = New Jalvelix.IComboFilter(cmb_osiguruvanje, "EMRI")


        '''Vrsta na Drugo
        With cmb_Drugo
            .DataSource = Datatable
            .DataMember = ""
            .DisplayLayout.ViewStyle = ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_Drugo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With
        tcb_filter_Drugo = New Jalvelix.IComboFilter(cmb_Drugo, "EMRI")
    End Sub

    ''' <summary>
    ''' Opens the partner form modally in insert mode, with the country and partner type preset to
    ''' "DZ". ShowDialog blocks until that form closes, so the reload after it can show a newly
    ''' added partner.
    ''' </summary>
    Private Sub btn_Dobavuvac_Click(sender As Object, e As EventArgs) Handles btn_Dobavuvac.Click
        Dim FrmMatKatKomintend As New Mat_Kat_Kupuvac_Par

        FrmMatKatKomintend.Lloj_Forme = "Insert"

        FrmMatKatKomintend.t_zemja.Value = "DZ"
        FrmMatKatKomintend.Par_KupDob = "DZ"
        FrmMatKatKomintend.ShowDialog()

        Call mbush_cmb_Dobavuvac()

    End Sub

    ''' <summary>
    ''' Opens the organisational-unit form in insert mode, then reloads the service combo once that
    ''' dialog closes.
    ''' </summary>
    Private Sub btn_usluga_Click(sender As Object, e As EventArgs)
        Dim FrmOrgEde As New Mat_Kat_OrgEdinica_Par
        FrmOrgEde.Lloj_Forme = "Insert"
        FrmOrgEde.ShowDialog()

        Call mbush_cmb_usluga()
    End Sub

    ''' <summary>
    ''' Turns Enter into Tab so the user moves from field to field. When the items or cancel button
    ''' has focus, Enter is left alone so it can press that button.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If (btn_stavki.Focused = True Or btn_otkazi.Focused = True) Then

        ElseIf (keyData = Keys.Enter) Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
            ' Returning True marks Enter as handled, so only the sent Tab takes effect.
            Return True
        End If

    End Function

    ''' <summary>
    ''' Builds an identifier from the current time as yyyyMMddHHmmss, giving 14 digits. For example,
    ''' a time of 14:07:09 ends the string with 140709. Its resolution is one second, so two calls
    ''' within the same second return equal values.
    ''' </summary>
    Function Krijo_FID() As String
        Dim Fid_Ovod As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Fid_Ovod = Fid_Ovod.Replace("-", "")
        Fid_Ovod = Fid_Ovod.Replace(" ", "")
        Fid_Ovod = Fid_Ovod.Replace(":", "")
        Krijo_FID = Fid_Ovod
    End Function


    ''' <summary>
    ''' Returns midnight on the last day of MyDate's month; the time of day is dropped. DaysInMonth
    ''' handles leap years, so February can give day 28 or 29.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim DaysInMonth = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim LastDayOfMonth As New DateTime(MyDate.Year, MyDate.Month, DaysInMonth)

        Return LastDayOfMonth
    End Function

    ''' <summary>
    ''' Checks the required fields in order: service, document type, supplier, then invoice number.
    ''' It stops at the first empty one and colours it salmon, so fields after it keep their
    ''' previous colour until a later call gets that far.
    ''' </summary>
    Function kontrollo_Stavki() As Boolean

        If (cmb_usluga.Value = Nothing) Then
            cmb_usluga.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_usluga.Appearance.BackColor = Color.White
        End If

        If (cmb_vrsta_Dok.Value = Nothing) Then
            cmb_vrsta_Dok.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_vrsta_Dok.Appearance.BackColor = Color.White
        End If

        If (cmb_Dobavuvac.Value = Nothing) Then
            cmb_Dobavuvac.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_Dobavuvac.Appearance.BackColor = Color.White
        End If

        ' A Text of "" compares equal to Nothing in Visual Basic, so an empty invoice number fails
        ' this check.
        If (txt_fakturabr.Text = Nothing) Then
            txt_fakturabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_fakturabr.Appearance.BackColor = Color.White
        End If

        Return True

    End Function
    ''' <summary>
    ''' Reads the matching document header and copies it into the controls. If no row matches, the
    ''' controls stay as they are. Only the first row returned is used.
    ''' </summary>
    Sub load_Update(Fidja As String, BrDok As Integer)

        Dim Dt_Load As DataSet
        Dim Data_Adapter As MySqlDataAdapter
        Dim ConStr_naseliMesta As MySqlConnection = Nothing
        Dim Comand_Sql As MySqlCommand
        ' Parameterised on @BrDok and @Fidja. load_Update reads the columns below by position, so
        ' adding or reordering columns here shifts every index after the change.
        Dim SQLstr = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_RokPlac, mat_stavki_in.Mat_ST_IN_DevParTransportBrfakt, mat_stavki_in.Mat_ST_IN_DevParTransportKonto, mat_stavki_in.Mat_ST_IN_DevParTransportInzos, mat_stavki_in.Mat_FinDok_Trans_DDV5, mat_stavki_in.Mat_FinDok_Trans_DDV18, mat_stavki_in.Mat_ST_IN_DevParOsigbrfakt, mat_stavki_in.Mat_ST_IN_DevParOsigKonto, mat_stavki_in.Mat_ST_IN_DevParOsigIznos, mat_stavki_in.Mat_FinDok_Orig_DDV5, mat_stavki_in.Mat_FinDok_Orig_DDV18, mat_stavki_in.Mat_ST_IN_DevParDrugoBrfakt,  mat_stavki_in.Mat_ST_IN_DevParDrugoKonto, mat_stavki_in.Mat_ST_IN_DevParDrugiIznos, mat_stavki_in.Mat_FinDok_Drugo_DDV5, mat_stavki_in.Mat_FinDok_Drugo_DDV18, mat_stavki_in.Mat_ST_IN_Datum, Mat_ST_IN_Plateno, Mat_ST_IN_DatumPLateno FROM mat_stavki_in   WHERE mat_stavki_in.Mat_ST_IN_BrDok = @BrDok AND mat_stavki_in.Mat_ST_IN_FID = @Fidja "

        Try
            ConStr_naseliMesta = New MySqlConnection(My.Settings.DBConnStr)
            Dt_Load = New DataSet
            ConStr_naseliMesta.Open()
            Dt_Load.Clear()
            Comand_Sql = New MySqlCommand(SQLstr, ConStr_naseliMesta)
            Comand_Sql.Parameters.AddWithValue("@BrDok", BrDok)
            ' A Nothing FID is sent as an empty string rather than a null parameter.
            Comand_Sql.Parameters.AddWithValue("@Fidja", If(Fidja, ""))
            Data_Adapter = New MySqlDataAdapter(Comand_Sql)
            Data_Adapter.Fill(Dt_Load, "Nalogu")
            ConStr_naseliMesta.Close()

            If (Dt_Load.Tables(0).Rows.Count > 0) Then
                cmb_usluga.Value = Dt_Load.Tables(0).Rows(0)(0)
                cmb_vrsta_Dok.Value = Dt_Load.Tables(0).Rows(0)(1)
                cmb_Dobavuvac.Value = Dt_Load.Tables(0).Rows(0)(2)
                ' Index 21 is Mat_ST_IN_Datum, the document date, which comes late in the SELECT
                ' list.
                cmb_data.Value = Dt_Load.Tables(0).Rows(0)(21)
                txt_BrDok.Value = Dt_Load.Tables(0).Rows(0)(4)
                txt_fakturabr.Text = Dt_Load.Tables(0).Rows(0)(3)
                txt_rokplacanje.Value = Dt_Load.Tables(0).Rows(0)(5)

                ' Indexes 6 to 10 are the transport invoice number, account, amount and the two
                ' VAT values, in SELECT order. The insurance (11 to 15) and other-cost (16 to 20)
                ' groups follow the same pattern.
                txt_transport_brdok.Text = Dt_Load.Tables(0).Rows(0)(6)
                cmb_transport.Value = Dt_Load.Tables(0).Rows(0)(7)
                txt_transport_Iznos.Value = Dt_Load.Tables(0).Rows(0)(8)
                txt_Transport_DDV5.Value = Dt_Load.Tables(0).Rows(0)(9)
                txt_Transport_DDV18.Value = Dt_Load.Tables(0).Rows(0)(10)

                txt_osig_brfakture.Text = Dt_Load.Tables(0).Rows(0)(11)
                cmb_osiguruvanje.Value = Dt_Load.Tables(0).Rows(0)(12)
                txt_Osig_Iznos.Value = Dt_Load.Tables(0).Rows(0)(13)
                txt_Osig_Iznos_DDV5.Value = Dt_Load.Tables(0).Rows(0)(14)
                txt_Osig_Iznos_DDV18.Value = Dt_Load.Tables(0).Rows(0)(15)

                txt_drugo_brdok.Text = Dt_Load.Tables(0).Rows(0)(16)
                cmb_Drugo.Value = Dt_Load.Tables(0).Rows(0)(17)
                txt_drugo_iznos.Value = Dt_Load.Tables(0).Rows(0)(18)
                txt_drugo_iznos_DDV5.Value = Dt_Load.Tables(0).Rows(0)(19)
                txt_drugo_iznos_DDV18.Value = Dt_Load.Tables(0).Rows(0)(20)

                ' Indexes 22 and 23 are the paid flag and the paid date.
                plateno_Opt_Box.Value = Dt_Load.Tables(0).Rows(0)(22)
                cmb_datumPLateno.Value = Dt_Load.Tables(0).Rows(0)(23)

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' The connection is disposed even if opening, filling or copying into the controls
            ' throws.
            If ConStr_naseliMesta IsNot Nothing Then ConStr_naseliMesta.Dispose()
        End Try
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

End Class
