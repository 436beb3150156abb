' A form that keeps caller-supplied document parameters in Par_ properties and fills two
' Infragistics customer drop-downs from MySQL. mbush_cmb_Kupuvac and mbush_cmb_Sub_Kupuvac each
' follow the same steps: build a SELECT, fill a new DataSet through a short-lived connection, then
' bind it and lay out the combo by column position. Both combos depend on the query returning
' three columns in a fixed order: two hidden columns, then the displayed EMRI text. When the form
' closes, _Ispratnica_Edit_mode is called with Par_OldFID and 0.
Imports Telerik.WinControls.UI
Imports  Telerik.WinControls

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers in other parts of this partial class attach to these editors
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Valuta As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_kurs As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_clen32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_SubKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' These grid column fields are declared here only; the grid that owns them and their order are
    ''' set up elsewhere in the partial class.
    ''' </summary>
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zaliha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "ChildForm Parameters"

    ''' <summary>
    ''' Each Par_ property reads and writes its backing field directly, with no validation or change
    ''' notification. Until assigned, strings are Nothing, numbers are 0 and Par_DatumOD is
    ''' DateTime.MinValue.
    ''' </summary>
    Public Property Par_Clen32() As Byte
        Get
            Return _Par_Clen32
        End Get
        Set(ByVal value As Byte)
            _Par_Clen32 = value
        End Set
    End Property
    ''' <summary>
    ''' As a Byte, this flag can hold only 0 to 255; assigning a larger value overflows.
    ''' </summary>
    Dim _Par_Clen32 As Byte

    Public Property Par_Kurs() As Double
        Get
            Return _Par_Kurs
        End Get
        Set(ByVal value As Double)
            _Par_Kurs = value
        End Set
    End Property
    Dim _Par_Kurs As Double

    Public Property Par_Valuta() As String
        Get
            Return _Par_Valuta
        End Get
        Set(ByVal value As String)
            _Par_Valuta = value
        End Set
    End Property
    Dim _Par_Valuta As String


    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(ByVal value As String)
            _Par_Opis = value
        End Set
    End Property
    Dim _Par_Opis As String

    Public Property Par_komercialist() As String
        Get
            Return _Par_komercialist
        End Get
        Set(ByVal value As String)
            _Par_komercialist = value
        End Set
    End Property
    Dim _Par_komercialist As String

    Public Property Par_llojForme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property
    Dim _Par_llojForme As String

    Public Property Par_TipDok() As String
        Get
            Return _Par_TipDok
        End Get
        Set(ByVal value As String)
            _Par_TipDok = value
        End Set
    End Property
    Dim _Par_TipDok As String

    ''' <summary>
    ''' This value is the only input used by the closing handler, so it should be assigned before
    ''' the form closes.
    ''' </summary>
    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property
    Dim _Par_OldFID As String

    Public Property Par_FakturaBr() As String
        Get
            Return _Par_FakturaBr
        End Get
        Set(ByVal value As String)
            _Par_FakturaBr = value
        End Set
    End Property
    Dim _Par_FakturaBr As String

    Public Property Par_ProdaznoMesto() As String
        Get
            Return _Par_ProdaznoMesto
        End Get
        Set(ByVal value As String)
            _Par_ProdaznoMesto = value
        End Set
    End Property
    Dim _Par_ProdaznoMesto As String

    Public Property Par_Kupuvac() As String
        Get
            Return _Par_Kupuvac
        End Get
        Set(ByVal value As String)
            _Par_Kupuvac = value
        End Set
    End Property
    Dim _Par_Kupuvac As String

    Public Property Par_DatumOD() As DateTime
        Get
            Return _Par_DatumOD
        End Get
        Set(ByVal value As DateTime)
            _Par_DatumOD = value
        End Set
    End Property
    Dim _Par_DatumOD As DateTime

    Public Property Par_BrDok() As Integer
        Get
            Return _Par_BrDok
        End Get
        Set(ByVal value As Integer)
            _Par_BrDok = value
        End Set
    End Property
    Dim _Par_BrDok As Integer

    Public Property Par_MultiOE() As Integer
        Get
            Return _Par_MultiOE
        End Get
        Set(ByVal value As Integer)
            _Par_MultiOE = value
        End Set
    End Property
    Dim _Par_MultiOE As Integer

    Public Property Par_SubKupuvac() As String
        Get
            Return _Par_SubKupuvac
        End Get
        Set(ByVal value As String)
            _Par_SubKupuvac = value
        End Set
    End Property
    Dim _Par_SubKupuvac As String

#End Region
    ''' <summary>
    ''' The setting picks the account column. 0 reads Klient_Konto; any other value reads
    ''' Klient_Konto_Sub. Both are aliased to Anal_konto, so the ValueMember binding below works
    ''' either way. Only rows with Klient_KD = 'K' are loaded.
    ''' </summary>
    Sub mbush_cmb_Kupuvac()
        Dim SelectKomanda As String
        Dim rsKupuvac As DataSet
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' MySQL CONCAT returns NULL if any argument is NULL. IFNULL turns a missing
            ' Klient_Vendi into an empty string, so a client without a place still shows, as "Name
            ' - ".
            SelectKomanda = "SELECT klient.Klient_Konto as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT( klient.Klient_Emri , ' - ', IFNULL(klient.Klient_Vendi, '') ) AS EMRI FROM  klient  WHERE klient.Klient_KD = 'K' ;"
        Else
            ' Here the second column keeps the name Klient_Emri instead of Anal_Emri. That does
            ' not matter below, because columns 0 and 1 are hidden by position, not by name.
            SelectKomanda = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Emri , ' - ' , IFNULL(klient.Klient_Vendi, '')) AS EMRI FROM klient WHERE klient.Klient_KD = 'K' ;"
        End If

        rsKupuvac = New DataSet
        ' Any error while connecting or filling is shown to the user, and the combo is then
        ' left unbound.
        Try

            Using Conn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            rsKupuvac.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(SelectKomanda, Conn)
            ' Fill creates a table named TABELA inside the new DataSet, and the layout code below
            ' reads it as band 0.
            da.Fill(rsKupuvac, "TABELA")
            Conn.Close()
            End Using

        Catch ex As Exception
            ' The message shows the full exception text, including the stack trace. Exit Sub skips
            ' every binding step below.
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        cmb_Kupuvac.DataSource = rsKupuvac
        ' With the DataSet as source and no DataMember, SingleBand view keeps the combo to a
        ' single band, so Bands(0) below is the TABELA rows.
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        Me.cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Hiding columns 0 and 1 by index ties the layout to the SELECT column order. If the query
        ' adds or reorders columns, the wrong ones are hidden and EMRI may not be the one widened
        ' to 450.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Kupuvac.MaxDropDownItems = 20
        ' The filter helper gets the same EMRI column used as DisplayMember. If that alias is
        ' renamed, the query, DisplayMember and this argument must all change together.
        Dim fsd As New IComboFilter((Me.cmb_Kupuvac), "EMRI")
    End Sub

    ''' <summary>
    ''' The call runs on every close, with 0 as its second argument. It does not check CloseReason
    ''' or set e.Cancel, so closing always goes ahead.
    ''' </summary>
    Private Sub MatEX_Prodazba_Ispratnica_Stavki_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        _Ispratnica_Edit_mode(Par_OldFID, 0)
    End Sub

    ''' <summary>
    ''' Loads every row of klient_sub without a filter. The value is KlientSub_ID and the text is
    ''' "ID - name"; for example, ID 7 with name Beta shows as "7 - Beta".
    ''' </summary>
    Sub mbush_cmb_Sub_Kupuvac()
        Dim SelectKomanda As String
        Dim rsKupuvac As DataSet

        ' No IFNULL is applied here, so by MySQL CONCAT rules a row whose KlientSub_Emri is NULL
        ' gets a NULL EMRI.
        SelectKomanda = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri) AS EMRI FROM  klient_sub ;"


        rsKupuvac = New DataSet
        Try

            Using Conn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            rsKupuvac.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(SelectKomanda, Conn)
            ' As in mbush_cmb_Kupuvac, the rows go into a TABELA table inside a fresh DataSet, and
            ' the Using block closes the connection even if Fill throws.
            da.Fill(rsKupuvac, "TABELA")
            Conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After an error this method returns before binding, so cmb_SubKupuvac keeps whatever
            ' DataSource it had before.
            Exit Sub
        End Try


        cmb_SubKupuvac.DataSource = rsKupuvac
        cmb_SubKupuvac.DataMember = ""
        cmb_SubKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_SubKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' KlientSub_ID is column 0 and is hidden below, but as ValueMember it is still the value
        ' returned for the selected row.
        cmb_SubKupuvac.ValueMember = "KlientSub_ID"
        cmb_SubKupuvac.DisplayMember = "EMRI"
        Me.cmb_SubKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        ' The displayed column gets a header of blank spaces, unlike the caption set on the
        ' customer combo.
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_SubKupuvac.MaxDropDownItems = 20
        Dim fsd As New IComboFilter((Me.cmb_SubKupuvac), "EMRI")
    End Sub

End Class
