' Collects the header of an outgoing invoice (sales unit, customer, sub-customer, dates, document
' and invoice numbers, salesperson, currency and rate) and then hands it to the invoice line form.
' On Load the lookup combos are filled from MySQL. Depending on Par_llojforme, the fields are then
' either loaded from a stored invoice or given freshly generated numbers and dates. Callers must
' set the Par_ properties before showing the form, because Load reads them. Continue validates
' with kontrollo_Stavki, passes every value to MatEX_Prodazba_Izlezni_Fakturi_Stavki shown
' modally, and then closes this form. Option Compare Text makes all string comparisons here
' case-insensitive, including the mode names in Select Case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports DunaComputers.Fiscal.Razvigorec

Public Class MatEX_Prodazba_Izlezna_Faktura_Par

    ''' <summary>
    ''' Backing fields for the Par_ properties. Load reads them once, so values set after the form
    ''' is shown are used only by the event handlers that read them later.
    ''' </summary>
    Private _Par_llojForme As String
    Private _Par_ProdMesto As String
    Private _par_Klient As String
    Private _Par_Datum As Date
    Private _Par_BrDOk As Integer
    ''' <summary>
    ''' Together with Par_TipDok, this identifies the stored invoice that lexo_Update reads in
    ''' Update and Display mode. It is also passed on to the line form.
    ''' </summary>
    Private _Par_OldFID As String
    Private _Par_TipDok As String
    ''' <summary>
    ''' This array is not read here; it is handed unchanged to the line form as Par_IspFakt.
    ''' </summary>
    Public Par_ispfakt() As String
    ''' <summary>
    ''' Passed to Krijo_BrojDok_OUT when document numbers are generated. cmb_ProdMesto_Leave sets it
    ''' to 1 when the multi-unit box is checked, and nothing here sets it back to 0.
    ''' </summary>
    Private _Par_MultiOE As Integer
    Private _Par_Opis As String

    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(ByVal value As String)
            _Par_Opis = value
        End Set
    End Property

    Public Property Par_MultiOE() As Integer
        Get
            Return _Par_MultiOE
        End Get
        Set(ByVal value As Integer)
            _Par_MultiOE = value
        End Set
    End Property


    Public Property Par_ProdMesto() As String
        Get
            Return _Par_ProdMesto
        End Get
        Set(ByVal value As String)
            _Par_ProdMesto = value
        End Set
    End Property

    Public Property Par_TipDok() As String
        Get
            Return _Par_TipDok
        End Get
        Set(ByVal value As String)
            _Par_TipDok = value
        End Set
    End Property

    Public Property Par_Datum() As Date
        Get
            Return _Par_Datum
        End Get
        Set(ByVal value As Date)
            _Par_Datum = value
        End Set
    End Property

    Public Property Par_Klient() As String
        Get
            Return _par_Klient
        End Get
        Set(ByVal value As String)
            _par_Klient = value
        End Set
    End Property

    Public Property Par_llojforme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property

    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property

    Public Property Par_BrDOk() As Integer
        Get
            Return _Par_BrDOk
        End Get
        Set(ByVal value As Integer)
            _Par_BrDOk = value
        End Set
    End Property

    ''' <summary>
    ''' Turns Enter into Tab so the user can move through the fields with Enter. When either button
    ''' has focus, Enter is left alone so it presses that button. Other keys fall through with
    ''' Nothing, which converts to False for a Boolean.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If btn_prodolzi.Focused Or btn_otkazi.Focused Then
        Else
            If keyData = Keys.Enter Then
                SendKeys.Send("{Tab}")

                Return True
            End If
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' Loads every work unit. The value kept is the unit's account code, and only the combined
    ''' "code  -  name" column is visible. On a database error the message is shown and the combo is
    ''' left unbound.
    ''' </summary>
    Public Sub mbush_cmb_ProdaznoMesto()

        Dim query As String
        query = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"

        Dim TabelaPagesa As New DataSet
        Try
            ' Each loader opens its own connection, and Using closes it even when Fill throws.
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            TabelaPagesa.Clear()
            Dim adapterPageses As New MySqlDataAdapter(query, conn)
            adapterPageses.Fill(TabelaPagesa, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' An empty DataMember binds the combo to the DataSet's only table, the one filled as
        ' "TABELA".
        cmb_ProdMesto.DataSource = TabelaPagesa
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "           "
        cmb_ProdMesto.MaxDropDownItems = 20


    End Sub

    ''' <summary>
    ''' The subanalytics setting picks which customer code is used. At 0 it uses Klient_Konto,
    ''' limited to Klient_KD = 'K'. Otherwise it uses Klient_Konto_Sub, limited to
    ''' Klient_Konto_Zemja = 'D'. Both are aliased Anal_konto, so ValueMember works for either
    ''' query.
    ''' </summary>
    Public Sub mbush_cmb_Klient()
        Dim filter As IComboFilter
        Dim query As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = "SELECT Klient_Konto as Anal_konto, CONCAT(  Klient_Konto,' - ', Klient_Emri, ' - ', IFNULL(Klient_Vendi, '')) AS EMRI FROM klient WHERE Klient_KD = 'K'"
        Else
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri , ' - ' , IFNULL(klient.Klient_Vendi, '')) AS EMRI FROM klient WHERE klient.Klient_Konto_Zemja = 'D'"
        End If

        Dim TabelaPagesa As New DataSet
        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            TabelaPagesa.Clear()
            Dim adapterPageses As New MySqlDataAdapter(query, conn)
            adapterPageses.Fill(TabelaPagesa, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString & "cmbklient")
            Exit Sub
        End Try

        cmb_Kupuvac.DataSource = TabelaPagesa
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ' The second query has an extra Klient_Emri column in position 1. In the first query
        ' position 1 is EMRI itself, so it is hidden only when subanalytics is on. The width and
        ' caption below use the column name because EMRI's position differs between the two
        ' queries.
        If My.Settings.Prg_Fin_Subanalitika <> 0 Then
            cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        End If
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns("EMRI").Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns("EMRI").Header.Caption = "          "
        cmb_Kupuvac.MaxDropDownItems = 20
        filter = New IComboFilter(cmb_Kupuvac, "EMRI")



    End Sub

    ''' <summary>
    ''' Only salespeople not flagged as deleted are listed, sorted by first name. The value is
    ''' Komerc_ID and the display is the first name plus the last name.
    ''' </summary>
    Public Sub mbush_cmb_komercialist()
        Dim filter As IComboFilter
        Dim query As String
        query = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        Dim TabelaPagesa As New DataSet

        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            TabelaPagesa.Clear()
            Dim adapterPageses As New MySqlDataAdapter(query, conn)
            adapterPageses.Fill(TabelaPagesa, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_komercialist.DataSource = TabelaPagesa
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"
        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "     "
        cmb_komercialist.MaxDropDownItems = 20
        filter = New IComboFilter(cmb_komercialist, "EMRI")

    End Sub

    ''' <summary>
    ''' Lists every sub-customer with no filter. The ID is the value, and the "ID - name" column is
    ''' the only visible one.
    ''' </summary>
    Public Sub mbush_cmb_Sub_Kupuvac()
        Dim filter As IComboFilter
        Dim query As String
        query = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri) AS EMRI FROM  klient_sub ;"
        Dim TabelaSub_Kupuvac As New DataSet
        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            TabelaSub_Kupuvac.Clear()
            Dim adapterPageses As New MySqlDataAdapter(query, conn)
            adapterPageses.Fill(TabelaSub_Kupuvac, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_SubKupuvac.DataSource = TabelaSub_Kupuvac
        cmb_SubKupuvac.DataMember = ""
        cmb_SubKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_SubKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_SubKupuvac.ValueMember = "KlientSub_ID"
        cmb_SubKupuvac.DisplayMember = "EMRI"
        cmb_SubKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_SubKupuvac.MaxDropDownItems = 20
        filter = New IComboFilter(cmb_SubKupuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Fills the combos first so that the values assigned afterwards, from the Par_ properties or
    ''' from lexo_Update, match rows that already exist in their lists.
    ''' </summary>
    Public Sub lexo_Fillimin()
        mbush_cmb_ProdaznoMesto()
        mbush_cmb_Klient()
        mbush_cmb_komercialist()
        mbush_cmb_Sub_Kupuvac()

        ' Users below level 6 cannot change the sales unit, so it stays as Par_ProdMesto or the
        ' company's default unit.
        If My.Settings.Prg_Nivo < 6 Then
            cmb_ProdMesto.ReadOnly = True
        End If

        If My.Settings.Firma_EdbMK = 0 Then
            lbl_edb.Text = "НЕ Е"
        Else
            lbl_edb.Text = " E "
        End If


        ' Kthe_Kursin returns the default currency at index 0 and the rate at index 1. In Update
        ' and Display mode lexo_Update overwrites both with the stored values.
        Dim VK_ar(2) As Object
        VK_ar = Funkcionet_Perbashketa.Kthe_Kursin

        cmb_Valuta.Value = VK_ar(0)
        txt_kurs.Value = VK_ar(1)

        ' The multi-unit box is never editable here. Only a stored invoice read by lexo_Update can
        ' show it as checked.
        chk_multi_OE.Checked = False
        chk_multi_OE.Enabled = False

        ' A new invoice, one made from delivery notes, purchases or pro-formas (the lists pass
        ' Par_TipDok, the unit, the customer and the description) or a stored one to change or show.
        Dim tipDok As String = If(Par_TipDok = Nothing, "663550", Par_TipDok)
        ' Update and Display load with Par_TipDok exactly as passed, not with the defaulted
        ' tipDok. Any mode not listed keeps only the defaults set above.
        Select Case Par_llojforme
            Case "Update", "Display"
                lexo_Update(Par_ProdMesto, Par_TipDok, Par_OldFID)
            Case "insertPOS", "Insert", "faktura", "faktura-plt", "profaktura"
                cmb_data.Value = Today
                cmb_ProdMesto.Value = If(Par_ProdMesto = Nothing, My.Settings.Firma_NjesiPune, Par_ProdMesto)
                If Par_Klient <> Nothing Then cmb_Kupuvac.Value = Par_Klient
                If Par_Opis <> Nothing Then txt_Opis.Text = Par_Opis
                ' Krijo_BrojDok_OUT reads the unit and the date from the combos, so they must be
                ' set before this line. The next line reads txt_brdok, so it must come after this
                ' one.
                txt_brdok.Value = Krijo_BrojDok_OUT(tipDok, cmb_ProdMesto.Value, cmb_data.Value, Par_MultiOE)
                Dim datumFakt As Date = cmb_data.Value
                txt_BrFakt.Text = _kthe_Br_Fakture()
                Dim d As Date
                ' The due date is the invoice date plus the payment days. For example, 30 days
                ' from 10 March gives 9 April.
                d = datumFakt.AddDays(txt_rokplacanje.Value)
                cmb_DataDo.Value = d
                cmb_vrsta_Dok.Value = tipDok

        End Select

    End Sub

    ''' <summary>
    ''' Builds the printed invoice number from txt_brdok and cmb_data. If Prg_Opt_Fakr_Br_Int is 1
    ''' it is the document number alone. Otherwise the two-digit month, a slash and the year are
    ''' appended, so document 15 dated in March becomes "1503/" followed by the four-digit year.
    ''' </summary>
    Public Function _kthe_Br_Fakture() As String
        Dim caunDate As Date
        caunDate = cmb_data.Value
        If My.Settings.Prg_Opt_Fakr_Br_Int = 1 Then
            Return txt_brdok.Text
        Else
            Return txt_brdok.Text & caunDate.Month.ToString.PadLeft(2, "0") & "/" & caunDate.Year
        End If
    End Function

    ''' <summary>
    ''' Reads the header of one stored invoice by document type and FID using bound parameters. Only
    ''' the first row is used. When nothing matches, the fields keep the defaults set by
    ''' lexo_Fillimin.
    ''' </summary>
    Public Sub lexo_Update(ByVal OE As String, ByVal tipdok As String, ByVal Fidja As String)
        Dim query As String

        query = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_Kupuvac, mat_stavki_out.Mat_Stavki_Out_BrDok, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_Rok, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_Clen32, mat_stavki_out.Mat_Stavki_Out_Opis, Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Kurs, Mat_Stavki_Out_Valuta, Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub " & _
        " FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok AND mat_stavki_out.Mat_Stavki_Out_FID = @fidja "


        Dim TableFatkura As New DataTable
        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            TableFatkura.Clear()
            Dim adapterPageses As New MySqlDataAdapter(query, conn)
            adapterPageses.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            adapterPageses.SelectCommand.Parameters.AddWithValue("@fidja", Fidja)
            adapterPageses.Fill(TableFatkura)
            End Using

            If TableFatkura.Rows.Count > 0 Then
                ' Fields are taken by position in the SELECT list, 0 through 14. Reordering or
                ' adding columns in the query shifts every assignment below.
                cmb_ProdMesto.Value = TableFatkura.Rows(0).Item(0)
                cmb_vrsta_Dok.Value = TableFatkura.Rows(0).Item(1)
                cmb_Kupuvac.Value = TableFatkura.Rows(0).Item(2)
                txt_brdok.Value = TableFatkura.Rows(0).Item(3)
                txt_BrFakt.Text = TableFatkura.Rows(0).Item(4)
                cmb_data.Value = TableFatkura.Rows(0).Item(5)
                txt_rokplacanje.Value = TableFatkura.Rows(0).Item(6)
                cmb_DataDo.Value = TableFatkura.Rows(0).Item(7)
                chkbox_clen32.Checked = TableFatkura.Rows(0).Item(8)
                txt_Opis.Text = TableFatkura.Rows(0).Item(9)

                cmb_komercialist.Value = TableFatkura.Rows(0).Item(10)
                ' Rate, currency, the multi-unit flag and the sub-customer go through NotNull so
                ' that database NULLs become 0 or "". Items 0 to 10 are assigned as they come.
                txt_kurs.Value = NotNull(TableFatkura.Rows(0).Item(11), 0)
                cmb_Valuta.Value = NotNull(TableFatkura.Rows(0).Item(12), "")

                ' A multi-unit invoice clears the unit selection. kontrollo_Stavki then skips the
                ' unit check, and the line form receives an empty unit.
                If NotNull(TableFatkura.Rows(0).Item(13), 0) = 1 Then
                    chk_multi_OE.Checked = True
                    cmb_ProdMesto.Value = ""
                Else
                    chk_multi_OE.Checked = False
                    cmb_ProdMesto.Value = TableFatkura.Rows(0).Item(0)
                End If

                cmb_SubKupuvac.Value = NotNull(TableFatkura.Rows(0).Item(14), "")

            End If

        Catch ex As Exception
            ' The error is shown and the form stays open with whatever fields were already filled.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub MatEX_Prodazba_Izlezna_Faktura_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The font size comes from settings before any controls are filled.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        lexo_Fillimin()
    End Sub

    Private Sub btn_prodolzi_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click
        ' On failure the message language follows _gjuha: mk, sq and tr have their own texts, and
        ' any other value falls back to the Macedonian one. Focus then moves to the document type,
        ' and nothing is opened.
        If kontrollo_Stavki() = False Then
            If Funkcionet_Perbashketa._gjuha = "mk" Then
                MsgBox(" Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox(" Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            cmb_vrsta_Dok.Focus()
            cmb_vrsta_Dok.Select()
            Exit Sub
        End If

        Dim ClenNumber As Byte
        If chkbox_clen32.Checked Then
            ClenNumber = 1
        Else
            ClenNumber = 0
        End If

        ' The flag passed as Par_VetUsluga is 1 only when the unit code's first three characters
        ' are "740". A blank unit, as on a multi-unit invoice, leaves it at 0.
        Dim veteranUsluga As Integer = 0

        If Not cmb_ProdMesto.Value = Nothing And Not cmb_ProdMesto.Value = "" Then
            If cmb_ProdMesto.Value.ToString.Substring(0, 3) = "740" Then
                veteranUsluga = 1
            Else
                veteranUsluga = 0
            End If
        End If

        ' The chosen rate and currency are written into My.Settings as the working values before
        ' the line form opens.
        My.Settings.Prg_Dev_Kurs = txt_kurs.Value
        My.Settings.Prg_Dev_Valuta = cmb_Valuta.Value

        ' Every mode takes the same branch and differs only in the mode value forwarded to the
        ' line form.
        Select Case Par_llojforme
            Case Else
                Dim fForma As New MatEX_Prodazba_Izlezni_Fakturi_Stavki
                ' The line form takes the same mode; a customer return (663552) is its storno mode.
                fForma.Par_llojForme = Par_llojforme
                If cmb_vrsta_Dok.Value = "663552" And Par_llojforme = "Insert" Then fForma.Par_llojForme = "InsertStorno"
                If cmb_vrsta_Dok.Value = "663552" And Par_llojforme = "Update" Then fForma.Par_llojForme = "StornoUpdate"
                fForma.Par_OldFID = Par_OldFID
                fForma.Par_IspFakt = Par_ispfakt
                fForma.Par_ProdaznoMesto = cmb_ProdMesto.Value
                fForma.Par_Kupuvac = cmb_Kupuvac.Value
                fForma.Par_TipDok = cmb_vrsta_Dok.Value
                fForma.Par_DatumOD = cmb_data.Value
                fForma.Par_DatumDO = cmb_DataDo.Value
                fForma.Par_BrDok = txt_brdok.Value
                fForma.Par_RokDena = txt_rokplacanje.Value
                fForma.Par_FakturaBr = txt_BrFakt.Text
                fForma.Par_Opis = txt_Opis.Text
                fForma.Par_komercialist = cmb_komercialist.Value
                _Incizo_Kurs(txt_kurs.Value, cmb_Valuta.Value, Now)
                fForma.Par_kurs = txt_kurs.Value
                fForma.Par_Valuta = cmb_Valuta.Value
                If chk_multi_OE.Checked = True Then
                    fForma.Par_MultiOE = 1
                Else
                    fForma.Par_MultiOE = 0
                End If
                fForma.Par_VetUsluga = veteranUsluga
                ' An empty sub-customer selection is sent as "" rather than Nothing.
                fForma.Par_SubKupuvac = NotNull(cmb_SubKupuvac.Value, "")

                ' The line form runs modally, and this header form closes once it returns,
                ' whatever happened there.
                fForma.ShowDialog()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and returns False at the first failure. The failing
    ''' control is coloured LightSalmon, and each control that passed is reset to White. Controls
    ''' after the failure keep their previous colour.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean


        ' The unit is required only when the invoice is not multi-unit.
        If chk_multi_OE.Checked = False Then
            If cmb_ProdMesto.Value = Nothing Then
                cmb_ProdMesto.Appearance.BackColor = System.Drawing.Color.LightSalmon
                Return False
            Else
                cmb_ProdMesto.Appearance.BackColor = System.Drawing.Color.White
            End If
        End If



        If cmb_Kupuvac.Value = Nothing Then
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        Else
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.White
        End If

        ' The customer must also be numeric. Text typed into the combo that matches no list row
        ' does not pass.
        If Not IsNumeric(cmb_Kupuvac.Value) Then
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        Else
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.White
        End If

        If txt_BrFakt.Text = Nothing Then
            txt_BrFakt.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        Else
            txt_BrFakt.Appearance.BackColor = System.Drawing.Color.White
        End If

        ' komercialist 
        If IsNumeric(cmb_komercialist.Value) Then
            cmb_komercialist.Appearance.BackColor = System.Drawing.Color.White
        ElseIf cmb_komercialist.Value = Nothing Or cmb_komercialist.Value = "" Then
            cmb_komercialist.Appearance.BackColor = System.Drawing.Color.White
        Else
            cmb_komercialist.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Recomputes the due date whenever the payment-days field is left, in every mode. Non-numeric
    ''' input is reset to 0, which makes the due date equal to the invoice date.
    ''' </summary>
    Private Sub txt_rokplacanje_Leave(sender As Object, e As EventArgs) Handles txt_rokplacanje.Leave

        If IsNumeric(txt_rokplacanje.Value) Then
            Dim datumFakt As Date = cmb_data.Value
            Dim d As Date
            d = datumFakt.AddDays(txt_rokplacanje.Value)
            cmb_DataDo.Value = d
        Else
            txt_rokplacanje.Value = 0
            Dim datumFakt As Date = cmb_data.Value
            Dim d As Date
            d = datumFakt.AddDays(txt_rokplacanje.Value)
            cmb_DataDo.Value = d
        End If

    End Sub

    ''' <summary>
    ''' Only insertPOS recomputes the due date while the value is being edited. In the other modes
    ''' it changes when the field is left.
    ''' </summary>
    Private Sub txt_rokplacanje_ValueChanged(sender As Object, e As EventArgs) Handles txt_rokplacanje.ValueChanged
        Select Case Par_llojforme
            Case "insertPOS"
                Dim datumFakt As Date = cmb_data.Value

                If IsNumeric(txt_rokplacanje.Value) Then
                    Dim d As Date
                    d = datumFakt.AddDays(txt_rokplacanje.Value)
                    cmb_DataDo.Value = d
                Else
                    Dim d As Date
                    d = datumFakt.AddDays(0)
                    cmb_DataDo.Value = d
                End If

                Dim d2 As Date
                If IsNumeric(txt_rokplacanje.Value) Then
                    d2 = datumFakt.AddDays(txt_rokplacanje.Value)
                    cmb_DataDo.Value = d2
                End If
        End Select
    End Sub

    ''' <summary>
    ''' In insertPOS a new date moves the due date and regenerates both numbers. This also runs when
    ''' lexo_Fillimin sets the date to Today. Numbering here always uses type "663550", whatever
    ''' document type is selected.
    ''' </summary>
    Private Sub cmb_data_ValueChanged(sender As Object, e As EventArgs) Handles cmb_data.ValueChanged

        Select Case Par_llojforme
            Case "insertPOS"
                If cmb_data.Value <> Nothing Then

                    Dim datumFakt As Date = cmb_data.Value

                    Dim d As Date = datumFakt.AddDays(txt_rokplacanje.Value)

                    cmb_DataDo.Value = d
                    txt_brdok.Text = Krijo_BrojDok_OUT("663550", cmb_ProdMesto.Value, cmb_data.Value, Par_MultiOE)
                    txt_BrFakt.Text = _kthe_Br_Fakture()
                End If
        End Select
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the customer card to add a customer, preset with "D". The list is then reloaded and
    ''' the selection cleared so the user picks the customer again.
    ''' </summary>
    Private Sub btn_Kupuvac_Click(sender As Object, e As EventArgs) Handles btn_Kupuvac.Click
        Dim Mat_Kat = New Mat_Kat_Kupuvac_Par
        Mat_Kat.Lloj_Forme = "Insert"
        Mat_Kat.t_zemja.Value = "D"
        Mat_Kat.Par_KupDob = "D"
        Mat_Kat.ShowDialog()
        mbush_cmb_Klient()
        cmb_Kupuvac.Value = Nothing
    End Sub

    ''' <summary>
    ''' In Insert mode a different unit gives a different number sequence, so the document and
    ''' invoice numbers are regenerated on leaving the unit field.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(sender As Object, e As EventArgs) Handles cmb_ProdMesto.Leave
        If Par_llojforme = "Insert" Then
            Dim datumFakt As Date = cmb_data.Value
            Dim d As Date
            d = datumFakt.AddDays(txt_rokplacanje.Value)
            If chk_multi_OE.Checked = True Then
                Par_MultiOE = 1
            End If
            txt_brdok.Value = Krijo_BrojDok_OUT("663550", cmb_ProdMesto.Value, cmb_data.Value, Par_MultiOE)
            txt_BrFakt.Text = _kthe_Br_Fakture()
        End If
    End Sub

    ''' <summary>
    ''' The editor button clears the sub-customer.
    ''' </summary>
    Private Sub cmb_SubKupuvac_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_SubKupuvac.EditorButtonClick
        cmb_SubKupuvac.Value = ""
    End Sub

    ''' <summary>
    ''' Handles leaving either the customer or the sub-customer combo, but only the customer value
    ''' is checked. Without a numeric customer code nothing happens.
    ''' </summary>
    Private Sub cmb_Kupuvac_Leave(sender As Object, e As EventArgs) Handles cmb_SubKupuvac.Leave, cmb_Kupuvac.Leave
        If IsNumeric(cmb_Kupuvac.Value) = False Then
            Exit Sub
        End If

        ' Payment days are filled from the customer card only in the two insert modes. Stored
        ' invoices keep their saved term.
        If Par_llojforme = "Insert" Or Par_llojforme = "insertPOS" Then
            txt_rokplacanje.Value = kthe_rokDena(cmb_Kupuvac.Value)
        End If

    End Sub

    ''' <summary>
    ''' Looks up a customer's payment term using the same code type that the customer combo offers,
    ''' sub-account when the setting is 1. It returns 30 when the customer is not found and 15 when
    ''' the query fails.
    ''' </summary>
    Public Function kthe_rokDena(ByVal kupuvaci As String) As Integer

        Dim ky_query As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            ky_query = "SELECT Klient_AfatPagese from klient where Klient_Konto_Sub = @kupuvaci"
        Else
            ky_query = "SELECT Klient_AfatPagese from klient where Klient_Konto = @kupuvaci"
        End If

        Dim Tabela As New DataTable

        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As MySqlCommand
            comm = New MySqlCommand
            Tabela.Clear()
            Dim adapterPageses As New MySqlDataAdapter(ky_query, conn)
            adapterPageses.SelectCommand.Parameters.AddWithValue("@kupuvaci", kupuvaci)
            adapterPageses.Fill(Tabela)
            End Using
            If Tabela.Rows.Count = 0 Then  ' pasi munden kur ti shtojme nje klient te ri ti shtoj mua   e para sa klient e paguese ne tabelen klent
                Return 30
            End If
            ' A stored term of 0 is treated as unset and becomes 15 days. Any other stored value
            ' is returned as it is.
            If Tabela.Rows(0).Item(0) = 0 Then
                Return 15
            Else
                Return Tabela.Rows(0).Item(0)
            End If
        Catch ex As Exception
            Return 15
        End Try

    End Function

End Class
