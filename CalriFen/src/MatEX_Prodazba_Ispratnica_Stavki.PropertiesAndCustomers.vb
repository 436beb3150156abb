' Exposes a set of plain form properties and fills two Infragistics combo boxes with customer and
' sub-customer lists read from MySQL. Each property getter returns its backing field and each
' setter stores the value unchanged, with no checks or side effects. Both fill methods take the
' same path: build a SQL query, open a connection from My.Settings.DBConnStr, fill a DataSet table
' named TABELA, then bind that DataSet to the combo, hide the first two columns and show the
' combined EMRI text. They share only the settings and the controls they bind, so either can run
' first.
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Management
Imports MySql.Data.MySqlClient
Imports GemBox.Email
Imports DunaComputers.Fiscal.Razvigorec
Imports IniFileCs.IniFile
Imports Ionic.Zip



Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like every property in this class, this one does no validation, conversion or change
    ''' notification.
    ''' </summary>
    Public Property Par_Clen32() As Byte
        Get
            Return _Par_Clen32
        End Get
        Set(ByVal value As Byte)
            _Par_Clen32 = value
        End Set
    End Property
    Public Property Par_Kurs() As Double
        Get
            Return _Par_Kurs
        End Get
        Set(ByVal value As Double)
            _Par_Kurs = value
        End Set
    End Property
    Public Property Par_Valuta() As String
        Get
            Return _Par_Valuta
        End Get
        Set(ByVal value As String)
            _Par_Valuta = value
        End Set
    End Property
    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(ByVal value As String)
            _Par_Opis = value
        End Set
    End Property
    Public Property Par_komercialist() As String
        Get
            Return _Par_komercialist
        End Get
        Set(ByVal value As String)
            _Par_komercialist = value
        End Set
    End Property
    Public Property Par_llojForme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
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
    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property
    Public Property Par_FakturaBr() As String
        Get
            Return _Par_FakturaBr
        End Get
        Set(ByVal value As String)
            _Par_FakturaBr = value
        End Set
    End Property
    Public Property Par_ProdaznoMesto() As String
        Get
            Return _Par_ProdaznoMesto
        End Get
        Set(ByVal value As String)
            _Par_ProdaznoMesto = value
        End Set
    End Property
    Public Property Par_Kupuvac() As String
        Get
            Return _Par_Kupuvac
        End Get
        Set(ByVal value As String)
            _Par_Kupuvac = value
        End Set
    End Property
    Public Property Par_DatumOD() As Date
        Get
            Return _Par_DatumOD
        End Get
        Set(ByVal value As Date)
            _Par_DatumOD = value
        End Set
    End Property
    Public Property Par_BrDok() As Integer
        Get
            Return _Par_BrDok
        End Get
        Set(ByVal value As Integer)
            _Par_BrDok = value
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
    Public Property Par_SubKupuvac() As String
        Get
            Return _Par_SubKupuvac
        End Get
        Set(ByVal value As String)
            _Par_SubKupuvac = value
        End Set
    End Property

#Region "Mbushje ComboBoxesh me Analitikat e Kupuvacit dhe furnizuesit "

    ''' <summary>
    ''' Loads customers (rows where Klient_KD is 'K') into cmb_Kupuvac, with an account column as
    ''' the value and "name - place" as the shown text.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()
        Dim PershkrimiArtikullit As String
        ' The setting chooses which account column becomes Anal_konto: 0 uses Klient_Konto, and
        ' any other value uses Klient_Konto_Sub. Both queries keep the same column order, so the
        ' position-based layout below fits either query.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' In MySQL, CONCAT returns NULL if any part is NULL, so a missing Klient_Vendi is
            ' read as empty text. Example: "Name" and "Place" give "Name - Place".
            PershkrimiArtikullit = "SELECT klient.Klient_Konto as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT( klient.Klient_Emri , ' - ', IFNULL(klient.Klient_Vendi, '')" & " ) AS EMRI FROM  klient  WHERE klient.Klient_KD = 'K' ;"
        Else
            PershkrimiArtikullit = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Emri , ' - ' , IFNULL(klient.Klient_Vendi, '')) AS EMRI" & " FROM klient WHERE klient.Klient_KD = 'K' ;"

        End If
        ' On any error during the query, the message is shown and the combo is left
        ' without binding.
        Dim ds11 As New DataSet

        Try
            Dim MyConnection2 As MySqlConnection
            Dim MySqlCommand2 As MySqlCommand
            Dim da11 As MySqlDataAdapter
            MyConnection2 = New MySqlConnection(My.Settings.DBConnStr)
            ' Using disposes the connection even when Fill throws, so the early exit in the catch
            ' does not leave it open.
            Using MyConnection2
            MyConnection2.Open()
            MySqlCommand2 = New MySqlCommand()
            ds11.Clear()

            da11 = New MySqlDataAdapter(PershkrimiArtikullit, MyConnection2)
            ' Fill places the result rows in a table named TABELA inside the DataSet, which is
            ' then bound as a whole.
            da11.Fill(ds11, "TABELA")
            MyConnection2.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        cmb_Kupuvac.DataSource = ds11
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The selected value is the account in column 0, while the visible text is EMRI. Columns
        ' are addressed by position below, so reordering the SELECT would hide or resize the wrong
        ' ones.
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns 0 and 1 (account and bare name) are hidden, so only the combined EMRI text in
        ' column 2 appears in the drop-down.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Kupuvac.MaxDropDownItems = 20
        ' The filter is built last, after binding and layout, and is given the same EMRI column
        ' the user sees.
        Dim filter As New IComboFilter(cmb_Kupuvac, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads every row of klient_sub into cmb_SubKupuvac with no WHERE filter; the selected value
    ''' is KlientSub_ID.
    ''' </summary>
    Public Sub mbush_cmb_Sub_Kupuvac()
        Dim PershkrimiArtikullit As String

        ' EMRI puts the ID first. For example, ID 7 and name "Branch" give "7 - Branch".
        PershkrimiArtikullit = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri)" & " AS EMRI FROM  klient_sub ;"


        Dim ds11 As New DataSet

        Try
            Dim MyConnection2 As MySqlConnection
            Dim MySqlCommand2 As MySqlCommand
            Dim da11 As MySqlDataAdapter
            MyConnection2 = New MySqlConnection(My.Settings.DBConnStr)
            Using MyConnection2
            MyConnection2.Open()
            MySqlCommand2 = New MySqlCommand()
            ds11.Clear()

            da11 = New MySqlDataAdapter(PershkrimiArtikullit, MyConnection2)
            da11.Fill(ds11, "TABELA")
            MyConnection2.Close()
            End Using
        Catch ex As Exception
            ' As with the customer list, a failed query shows the message and returns before any
            ' binding, so the combo keeps whatever DataSource it already had.
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        cmb_SubKupuvac.DataSource = ds11
        cmb_SubKupuvac.DataMember = ""
        cmb_SubKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_SubKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_SubKupuvac.ValueMember = "KlientSub_ID"
        cmb_SubKupuvac.DisplayMember = "EMRI"
        cmb_SubKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        ' The caption is set to blank spaces here, unlike the named header on the customer combo.
        cmb_SubKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_SubKupuvac.MaxDropDownItems = 20
        Dim filter As New IComboFilter(cmb_SubKupuvac, "EMRI")


    End Sub


#End Region

End Class
