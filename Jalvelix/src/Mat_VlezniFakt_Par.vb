' Runs a dialog for entering or editing an incoming invoice header. On load it fills its account
' and partner pickers from MySQL, then either starts a new document or loads the one named by
' Dok_ID and recalculates its totals, depending on llojforme. Each picker loader opens its own
' connection, fills a DataSet and binds it, so the account code is the value and the "code - name"
' text is what is shown. In update mode the edit-mode helpers are called with Par_OldFID and 1,
' and closing calls them with 0, so the two calls bracket the editing session. Option Compare Text
' makes the string tests on llojforme case-insensitive, so "Insert" and "insert" take the same
' branch.
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors


Partial Public Class Mat_VlezniFakt_Par
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Plateno_Kesh As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pren_DDV_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nab_10_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nab_0_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_10_4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_10_3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_10_2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_10_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_marza As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_arhivBR As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_vrsta_Dok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents M_V_4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_V_3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_V_2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_V_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_kontrola As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents chk_Dobavuvac_NeeDDV As Infragistics.Win.UltraWinEditors.UltraCheckEditor


    Public Property stavki() As Byte
        Get
            Return _stavki
        End Get
        Set(ByVal value As Byte)
            _stavki = value
        End Set
    End Property
    Private _stavki As Byte

    ''' <summary>
    ''' Selects the load path, either "insert" or "update" in any letter case; any other value
    ''' matches neither Select branch, so the pickers are never filled.
    ''' </summary>
    Public Property llojforme() As String
        Get
            Return _llojForme
        End Get
        Set(ByVal value As String)
            _llojForme = value
        End Set
    End Property
    Private _llojForme As String

    ''' <summary>
    ''' Key handed to both edit-mode helpers, with 1 when an update loads and with 0 when the form
    ''' closes.
    ''' </summary>
    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property
    Private _Par_OldFID As String

    Public Property BrDok() As Integer
        Get
            Return _BrDok
        End Get
        Set(ByVal value As Integer)
            _BrDok = value
        End Set
    End Property
    Private _BrDok As Integer

    ''' <summary>
    ''' Identifier of the document that mbush_update loads when llojforme is "update".
    ''' </summary>
    Public Property Dok_ID() As Integer
        Get
            Return _Dok_ID
        End Get
        Set(ByVal value As Integer)
            _Dok_ID = value
        End Set
    End Property
    Private _Dok_ID As Integer


    ''' <summary>
    ''' Runs on every close, including insert mode and cancelling, so the 0 calls are made even when
    ''' the load never made the matching 1 calls.
    ''' </summary>
    Private Sub Mat_VlezniFakt_Par_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        _MatFinDok_IN_Edit_mode(Par_OldFID, 0)
        _MatStavki_IN_Edit_mode(Par_OldFID, 0)

    End Sub

    Private Sub Mat_VlezniFakt_Par_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Zgolemi Font
        Me.Font = New Font(Me.Font.FontFamily, (My.Settings.Prg_MadhsiaFont))
        ' Both date pickers default to today with no time part.
        cmb_data.Value = Now.Date
        cmb_datado.Value = Now.Date
        _Krijo_NODDV()

        Select Case llojforme
            Case Is = "insert"
                Call Fillimi_Formes()


            Case Is = "update"
                ' Fillimi_Formes runs before mbush_update so the pickers are already bound when
                ' the document's values are loaded, and the two calculations run after it so they
                ' work on the loaded figures.
                Call Fillimi_Formes()
                mbush_update(Dok_ID)

                _Kalkulo_Nab_Vrednost_BezDDV()
                _Shumat_Gjithsejt()
                ' The point-of-sale account can be chosen only for a new document; once an
                ' existing one is loaded it is locked.
                cmb_ProdMesto1.Enabled = False
                _MatFinDok_IN_Edit_mode(Par_OldFID, 1)
                _MatStavki_IN_Edit_mode(Par_OldFID, 1)

        End Select

        Dim filter As New IComboFilter(Me.cmb_Dobavuvac, "EMRI")

    End Sub
    Sub mbush_cmb_Analitika()
        Dim KOMANDA_Cmb_1 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim CMD As MySql.Data.MySqlClient.MySqlCommand
        Dim CMD_CommandBuilder As MySql.Data.MySqlClient.MySqlCommandBuilder
        Dim CONN As MySql.Data.MySqlClient.MySqlConnection

        ' Only analytic accounts whose code starts with 220 are listed; EMRI joins code and name,
        ' so code 2201 with name Alfa gives "2201 - Alfa".
        Dim SQL_A As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' "
        Dim dt_cmb As New DataSet


        Try
            CONN = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()

            CMD = New MySql.Data.MySqlClient.MySqlCommand

            dt_cmb.Clear()
            KOMANDA_Cmb_1 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_A, CONN)
            KOMANDA_Cmb_1.Fill(dt_cmb, "TABELA")

            CONN.Close()
        Catch ex As Exception
            ' On a load error the message is shown and the picker is left unbound.
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            ' Runs on both the success and the error path; closing an already closed connection
            ' does nothing, and the Nothing test covers a constructor that threw before CONN was
            ' assigned.
            If CONN IsNot Nothing Then CONN.Close()
        End Try


        cmb_Analitika.DataSource = dt_cmb
        cmb_Analitika.DataMember = ""
        cmb_Analitika.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_Analitika.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout


        cmb_Analitika.ValueMember = "Anal_konto"
        cmb_Analitika.DisplayMember = "EMRI"

        cmb_Analitika.DisplayStyle = EmbeddableElementDisplayStyle.Standard

        ' The result columns come in the order Anal_konto, Anal_Emri, EMRI, so hiding indexes 0
        ' and 1 leaves only the combined text visible while the code stays the selected value.
        cmb_Analitika.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Analitika.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_Analitika.MaxDropDownItems = 20
        Dim filter As New IComboFilter(Me.cmb_Analitika, "EMRI")
    End Sub
    ''' <summary>
    ''' When either dialog button has focus, Enter goes to the base handler so it presses that
    ''' button; anywhere else it is replaced by Tab, and returning True stops the form from also
    ''' handling the original Enter.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If btn_prodolzi.Focused Or btn_otkazi.Focused Then

        Else
            If keyData = Keys.Enter Then
                ' Allow enter to change focus.
                SendKeys.Send("{Tab}")
                Return True
            End If
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function


    Sub Fillimi_Formes()

        ' The three pickers are loaded on every open; only the analytic one depends on the
        ' subanalytic setting.
        Call mbush_cmb_ProdaznoMesto()
        Call mbush_cmb_Dobavuvac()
        Call mbush_cmb_MarzaKonto()
        ' Only setting value 1 shows and loads the 220 account picker with its label; any other
        ' value hides both and leaves the picker empty.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            cmb_Analitika.Visible = True
            UltraLabel14.Visible = True
            Call mbush_cmb_Analitika()
        Else
            cmb_Analitika.Visible = False
            UltraLabel14.Visible = False
        End If
        btn_stavki.Visible = True
        If llojforme = "insert" Then

            ' A new document starts with this document type preselected; in update mode the type
            ' is left as set elsewhere.
            cmb_vrsta_Dok.Value = "000001"

        Else

        End If


    End Sub
    Public Sub mbush_cmb_ProdaznoMesto()

        Dim KOMANDA_Cmb_1 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim CMD As MySql.Data.MySqlClient.MySqlCommand
        Dim CMD_CommandBuilder As MySql.Data.MySqlClient.MySqlCommandBuilder
        Dim CONN As MySql.Data.MySqlClient.MySqlConnection

        ' Lists accounts whose codes start with 660 or 663; binding, hidden columns and width
        ' match the other account pickers.
        Dim SQL_A As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' "
        Dim dt_cmb As New DataSet


        Try
            CONN = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()

            CMD = New MySql.Data.MySqlClient.MySqlCommand

            dt_cmb.Clear()
            KOMANDA_Cmb_1 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_A, CONN)
            KOMANDA_Cmb_1.Fill(dt_cmb, "TABELA")

            CONN.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If CONN IsNot Nothing Then CONN.Close()
        End Try


        cmb_ProdMesto1.DataSource = dt_cmb
        cmb_ProdMesto1.DataMember = ""
        cmb_ProdMesto1.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_ProdMesto1.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout


        cmb_ProdMesto1.ValueMember = "Anal_konto"
        cmb_ProdMesto1.DisplayMember = "EMRI"

        cmb_ProdMesto1.DisplayStyle = EmbeddableElementDisplayStyle.Standard

        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_ProdMesto1.MaxDropDownItems = 20

        Dim filter As New IComboFilter(Me.cmb_ProdMesto1, "EMRI")
    End Sub
    Sub mbush_cmb_MarzaKonto()

        Dim KOMANDA_Cmb_1 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim CMD As MySql.Data.MySqlClient.MySqlCommand
        Dim CMD_CommandBuilder As MySql.Data.MySqlClient.MySqlCommandBuilder
        Dim CONN As MySql.Data.MySqlClient.MySqlConnection

        Dim SQL_A As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '669%'; "
        Dim dt_cmb As New DataSet


        Try
            CONN = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()

            CMD = New MySql.Data.MySqlClient.MySqlCommand

            dt_cmb.Clear()
            KOMANDA_Cmb_1 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_A, CONN)
            KOMANDA_Cmb_1.Fill(dt_cmb, "TABELA")

            CONN.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If CONN IsNot Nothing Then CONN.Close()
        End Try


        cmb_marza.DataSource = dt_cmb
        cmb_marza.DataMember = ""
        cmb_marza.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_marza.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout


        cmb_marza.ValueMember = "Anal_konto"
        cmb_marza.DisplayMember = "EMRI"

        cmb_marza.DisplayStyle = EmbeddableElementDisplayStyle.Standard

        cmb_marza.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_marza.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_marza.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_marza.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_marza.MaxDropDownItems = 20
        ' Only a new document gets a default here: with exactly one 669 account, its code (column
        ' 0, Anal_konto) is preselected; with none or several, the value is cleared so the user
        ' has to choose. In update mode the value is not touched.
        If llojforme = "insert" Then
            If (dt_cmb.Tables(0).Rows.Count = 1) Then
                cmb_marza.Value = dt_cmb.Tables(0).Rows(0).Item(0)
            Else
                cmb_marza.Value = ""
            End If
        End If

    End Sub

    Sub mbush_cmb_Dobavuvac()

        Dim KOMANDA_Cmb_1 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim CMD As MySql.Data.MySqlClient.MySqlCommand
        Dim CMD_CommandBuilder As MySql.Data.MySqlClient.MySqlCommandBuilder
        Dim CONN As MySql.Data.MySqlClient.MySqlConnection

        Dim SQL_A As String
        ' Setting 0 lists chart accounts with prefixes 220, 1009 and 102. Any other value lists
        ' clients, with their subaccount and name aliased to Anal_konto and Anal_Emri so the
        ' binding below works unchanged for either query. With a setting such as 2, suppliers come
        ' from clients while the analytic picker stays hidden, because that picker checks for 1.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQL_A = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"
        Else
            SQL_A = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient"
        End If


        Dim dt_cmb As New DataSet


        Try
            CONN = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()

            CMD = New MySql.Data.MySqlClient.MySqlCommand

            dt_cmb.Clear()
            KOMANDA_Cmb_1 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_A, CONN)
            KOMANDA_Cmb_1.Fill(dt_cmb, "TABELA")

            CONN.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If CONN IsNot Nothing Then CONN.Close()
        End Try


        ' Rebinding replaces the previous list, which lets btn_Dobavuvac_Click call this again to
        ' refresh it.
        cmb_Dobavuvac.DataSource = dt_cmb
        cmb_Dobavuvac.DataMember = ""
        cmb_Dobavuvac.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_Dobavuvac.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout


        cmb_Dobavuvac.ValueMember = "Anal_konto"
        cmb_Dobavuvac.DisplayMember = "EMRI"

        cmb_Dobavuvac.DisplayStyle = EmbeddableElementDisplayStyle.Standard

        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        cmb_Dobavuvac.MaxDropDownItems = 20
        Dim filter As New IComboFilter(Me.cmb_Dobavuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Opens the partner form modally in insert mode, with its country field and partner kind both
    ''' preset to "DZ". ShowDialog blocks until that form closes; it is then disposed and the
    ''' supplier list is reloaded so that it reflects any partner saved there.
    ''' </summary>
    Private Sub btn_Dobavuvac_Click(sender As System.Object, e As System.EventArgs) Handles btn_Dobavuvac.Click


        Dim frm1 As Mat_Kat_Kupuvac_Par
        frm1 = New Mat_Kat_Kupuvac_Par
        frm1.Lloj_Forme = "Insert"

        frm1.t_zemja.Value = "DZ"
        frm1.Par_KupDob = "DZ"

        frm1.ShowDialog()
        frm1.Dispose()


        mbush_cmb_Dobavuvac()
    End Sub
End Class
