' Collects the header of an outgoing document before its items are entered. Load fills four lookup
' combos from MySQL, sets the date, point of sale, currency and rate, and in the insert modes asks
' Krijo_BrojDok_Isprat_OUT for the next number and builds the printed number from it. The Leave
' handlers of the point-of-sale and type combos, and the multi-unit checkbox, rebuild both numbers
' when their inputs change. Continue validates with kontrollo_Stavki, passes every value through
' Par_ properties to MatEX_Prodazba_Ispratnica_Stavki, stores the rate and currency as settings,
' and closes. Par_llojDok and Par_llojforme must be set before the form is shown, because Load
' reads them. Option Compare Text makes every string comparison here case-insensitive, so a mode
' of "Insert" matches "insert".
Option Compare Text

Public Class MatEX_Prodazba_Ispratnica_Par
    Private _Par_Stavki As Byte
    ''' <summary>
    ''' Mode set by the caller. Only "insert" and "insertPOS" turn on number generation and let
    ''' Continue open the item form.
    ''' </summary>
    Private _Par_llojForme As String
    Private _Par_BrDok As Integer
    Private _Par_Dok_ID As Integer
    ''' <summary>
    ''' Type code given by the caller. Load copies it into cmb_Vrsta_Dok, picks the number suffix
    ''' from it, and for two of the codes unlocks the type combo.
    ''' </summary>
    Private _Par_llojDok As String
    Private _Par_Kurs As Double
    Private _Par_Valuta As String
    Private _Par_Opis As String
    ''' <summary>
    ''' Not read here; it is handed on unchanged to the item form.
    ''' </summary>
    Private _Par_OldFID As String

    Public Property Par_llojDok() As String
        Get
            Return _Par_llojDok
        End Get
        Set(value As String)
            _Par_llojDok = value
        End Set
    End Property
    Public Property Par_Kurs() As Double
        Get
            Return _Par_Kurs
        End Get
        Set(value As Double)
            _Par_Kurs = value
        End Set
    End Property

    Public Property Par_Valuta() As String
        Get
            Return _Par_Valuta
        End Get
        Set(value As String)
            _Par_Valuta = value
        End Set
    End Property

    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(value As String)
            _Par_Opis = value
        End Set
    End Property

    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(value As String)
            _Par_OldFID = value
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

    Public Property Par_llojforme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the combos first, because the values set below, such as the point of sale from
    ''' settings, can only match rows after binding. The month used in the printed number comes from
    ''' the date, which was just set to today.
    ''' </summary>
    Public Sub load_Fillimi()
        Me.cmb_data.Value = Today
        Me.mbush_cmb_komercialist()
        Me.mbush_cmb_Kupuvac()
        Me.mbush_cmb_ProdMesto()
        Me.mbush_cmb_Sub_Kupuvac()

        Dim tipdok As String
        Dim data1 As Date
        Dim MuajkaPOs As Integer

        data1 = Me.cmb_data.Value
        MuajkaPOs = data1.Month

        Me.cmb_Vrsta_Dok.Value = Me.Par_llojDok
        Me.cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune

        tipdok = ""
        ' Codes other than the three listed leave the suffix empty, so the printed number then
        ' ends with the year.
        Select Case Me.Par_llojDok
            Case "663660"
                tipdok = " I"
            Case "000111"
                tipdok = " PF"
            Case "663750"
                tipdok = " DPF"
        End Select


        ' For these two codes the user may switch the type. The first item is reused as a blank
        ' placeholder with value "999999", which Continue refuses to go past. This relies on the
        ' combo already having at least one item.
        If Me.Par_llojDok = "000111" Or Me.Par_llojDok = "663750" Then
            Me.cmb_Vrsta_Dok.Enabled = True
            Me.cmb_Vrsta_Dok.Items(0).DataValue = "999999"
            Me.cmb_Vrsta_Dok.Items(0).DisplayText = "    "
        End If

        Select Case Me.Par_llojforme
            Case "insertPOS", "insert"
                Me.cmb_data.Value = Today

                ' The last argument is the multi-unit flag passed by the checkbox handler. Here it
                ' is always 0.
                Me.txt_brdok.Text = Funkcionet_Perbashketa.Krijo_BrojDok_Isprat_OUT _
                    (Me.Par_llojDok, Me.cmb_ProdMesto.Value, Me.cmb_data.Value, 0)

                ' Example: number "15", month 3, type "663660" gives "1503/" followed by the
                ' current year and " I".
                Me.txt_BrFakt.Text = Me.txt_brdok.Text & GenerateID(MuajkaPOs) & "/" & _
                Now.Year & tipdok

                Dim Kursi() As Object
                ReDim Kursi(2)
                ' Element 0 of the returned array is used as the currency and element 1 as the
                ' rate.
                Kursi = Funkcionet_Perbashketa.Kthe_Kursin
                Me.cmb_Valuta.Value = Kursi(0)
                Me.txt_kurs.Value = Kursi(1)
        End Select
    End Sub

    ''' <summary>
    ''' Pads a month to two digits: 3 gives "03" and 12 gives "12". Every caller passes a Date's
    ''' Month (1 to 12), so the result always has two characters.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim kthimi As String = ""

        If vlera <= 9 Then
            kthimi = "0" & vlera
        ElseIf vlera >= 10 Then
            kthimi = vlera
        End If

        Return kthimi
    End Function

    ''' <summary>
    ''' The setting picks the account column and filter. With 0, the main account is shown and only
    ''' rows with Klient_KD = 'K'. Otherwise the sub-account is shown and every client row. Both
    ''' queries alias the first column Anal_konto so the ValueMember below fits either one.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()
        Dim sqlStr As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlStr = "SELECT klient.Klient_Konto as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT( klient.Klient_Konto, ' - ', klient.Klient_Emri , ' - ', IFNULL(klient.Klient_Vendi, '') ) AS EMRI FROM  klient  WHERE klient.Klient_KD = 'K' ;"
        Else
            sqlStr = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri , ' - ' , IFNULL(klient.Klient_Vendi, '')) AS EMRI FROM klient ;"
        End If

        Dim ds As New DataSet

        ' Errors are caught without a message and binding goes on with whatever the DataSet holds.
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(sqlStr, Conn)
            da.Fill(ds, "TABELA")

            Conn.Close()
            End Using
        Catch ex As Exception
        End Try
        Me.cmb_Kupuvac.DataSource = ds
        Me.cmb_Kupuvac.DataMember = ""
        Me.cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_Kupuvac.ValueMember = "Anal_konto"
        Me.cmb_Kupuvac.DisplayMember = "EMRI"
        Me.cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Only the combined EMRI column is visible. Columns 0 and 1 are hidden, so changing the
        ' query's column order changes what is shown.
        Me.cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Me.cmb_Kupuvac.MaxDropDownItems = 20

        ' Call the IComboFilter class to add filtering capabilities to this combo
        Dim TheVendorITComboFilter As New IComboFilter(cmb_Kupuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Unlike the other fillers, a failed query shows the exception and leaves the combo unbound.
    ''' </summary>
    Public Sub mbush_cmb_Sub_Kupuvac()
        Dim sqlStr As String

        sqlStr = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri) AS EMRI FROM  klient_sub ;"

        Dim ds As New DataSet

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(sqlStr, Conn)
            da.Fill(ds, "TABELA")

            Conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The value is KlientSub_ID, which Continue passes on as Par_SubKupuvac without any check.
        Me.cmb_subKupuvac.DataSource = ds
        Me.cmb_subKupuvac.DataMember = ""
        Me.cmb_subKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_subKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_subKupuvac.ValueMember = "KlientSub_ID"
        Me.cmb_subKupuvac.DisplayMember = "EMRI"
        Me.cmb_subKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_subKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_subKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        Me.cmb_subKupuvac.MaxDropDownItems = 20

        ' Call the IComboFilter class to add filtering capabilities to this combo
        Dim TheVendorITComboFilter As New IComboFilter(cmb_subKupuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Lists only rows not marked deleted, sorted by first name. With two columns, EMRI is column 1
    ''' here, not column 2 as in the other combos.
    ''' </summary>
    Public Sub mbush_cmb_komercialist()
        Dim sqlString As String
        sqlString = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"


        Dim ds As New DataSet

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            ds.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(sqlString, Conn)
            da.Fill(ds, "TABELA")

            Conn.Close()
            End Using
        Catch ex As Exception
            ' After the message, binding still goes ahead below.
            MsgBox(ex.ToString)
        End Try
        Me.cmb_komercialist.DataSource = ds
        Me.cmb_komercialist.DataMember = ""
        Me.cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_komercialist.ValueMember = "Komerc_ID"
        Me.cmb_komercialist.DisplayMember = "EMRI"
        Me.cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = ("Име")
        Me.cmb_komercialist.MaxDropDownItems = 20

        Dim TheVendorITComboFilter As New IComboFilter(Me.cmb_komercialist, "EMRI")

    End Sub

    ''' <summary>
    ''' NjesiaPune_Konto is the value that Load matches against My.Settings.Firma_NjesiPune and that
    ''' Continue passes on as the point of sale.
    ''' </summary>
    Public Sub mbush_cmb_ProdMesto()
        Dim sqlStr As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Dim ds As New DataSet()

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(sqlStr, Conn)
            da.Fill(ds, "TABELA")
            Conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With Me.cmb_ProdMesto
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "NjesiaPune_Konto"
            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

            Dim TheVendorITComboFilter As New IComboFilter(cmb_ProdMesto, "EMRI")
        End With
    End Sub

    ''' <summary>
    ''' Returns the highest stored number for the type and point of sale, plus one. Example: stored
    ''' 7, 5 and 3 are sorted descending, so row 0 is 7 and the result is 8. With no rows the result
    ''' is 1. On error it shows the exception and throws it again; Finally disposes the connection
    ''' in both cases.
    ''' </summary>
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal ProdMesto As String) As Integer
        Dim sqlString As String = " SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out" & _
                                  " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok " & _
                                  " AND mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @ProdMesto" & _
                                  " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"

        Dim ds As New DataSet
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand

        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlString, Conn)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
            da.Fill(ds, "TABELA")

            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Throw
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try

        If ds.Tables(0).Rows.Count > 0 Then
            Return CInt(ds.Tables(0).Rows(0).Item(0)) + 1
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Opens the client form as a modal insert dialog, then reloads the client list so a new entry
    ''' appears. The selection is cleared so the user has to pick a client again.
    ''' </summary>
    Private Sub btn_Kupuvac_Click(sender As System.Object, e As System.EventArgs) Handles btn_Kupuvac.Click
        Dim f As New Mat_Kat_Kupuvac_Par
        f.Lloj_Forme = "Insert"
        f.t_zemja.Value = "D"
        f.Par_KupDob = "D"
        f.ShowDialog()
        Me.mbush_cmb_Kupuvac()
        Me.cmb_Kupuvac.Value = Nothing
    End Sub

    Private Sub MatEX_Prodazba_Ispratnica_Par_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Disabled before load_Fillimi runs, which enables it again only for the two switchable
        ' type codes.
        Me.cmb_Vrsta_Dok.Enabled = False
        Me.load_Fillimi()
    End Sub

    ''' <summary>
    ''' The header is passed on only when validation passes and the mode is an insert mode. On
    ''' failure the focus goes to the point of sale, whichever field failed.
    ''' </summary>
    Private Sub btn_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles btn_prodolzi.Click
        If Me.kontrollo_Stavki() = False Then
            Dim strmsgbox As String
            Dim title As String
            Dim b As MsgBoxStyle
            strmsgbox = "Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin "
            title = "!!!"
            b = MsgBoxStyle.Critical + MsgBoxStyle.OkOnly
            MsgBox(strmsgbox, b, title)
            Me.cmb_ProdMesto.Focus()

        Else
            ' The delivery-note and pro-forma lists start a new document with "insert", the POS with "insertPOS".
            If Me.Par_llojforme = "insertPOS" Or Me.Par_llojforme = "insert" Then
                ' The placeholder from load_Fillimi passes validation because it is not empty.
                ' This check is what stops it.
                If Not Me.cmb_Vrsta_Dok.Value = "999999" Then
                    Dim ff As New MatEX_Prodazba_Ispratnica_Stavki
                    ff.Par_llojForme = Me.Par_llojforme
                    ff.Par_TipDok = Me.cmb_Vrsta_Dok.Value
                    ff.Par_OldFID = Me.Par_OldFID
                    ff.Par_BrDok = Me.txt_brdok.Value
                    ff.Par_FakturaBr = Me.txt_BrFakt.Text
                    ff.Par_ProdaznoMesto = Me.cmb_ProdMesto.Value
                    ff.Par_Kupuvac = Me.cmb_Kupuvac.Value
                    ff.Par_DatumOD = Me.cmb_data.Value
                    ff.Par_Opis = Me.txt_opis.Text
                    ff.Par_Kurs = Me.txt_kurs.Value
                    ff.Par_Valuta = Me.cmb_Valuta.Value
                    ff.Par_komercialist = Me.cmb_komercialist.Value

                    ' The rate and currency are recorded with the current time and kept as
                    ' settings before the item form opens.
                    Funkcionet_Perbashketa._Incizo_Kurs(Me.txt_kurs.Value, Me.cmb_Valuta.Value, Now)
                    My.Settings.Prg_Dev_Kurs = Me.txt_kurs.Value
                    My.Settings.Prg_Dev_Valuta = Me.cmb_Valuta.Value

                    ' The checkbox becomes 1 or 0 for the item form. cmb_Vrsta_Dok_Leave forces it
                    ' on for type "663750".
                    If Me.chk_clen32.Checked = True Then
                        ff.Par_Clen32 = 1
                    Else
                        ff.Par_Clen32 = 0
                    End If

                    ' The raw CheckState is passed on, not a 1/0 value as for Par_Clen32.
                    ff.Par_MultiOE = Me.chk_multi_OE.CheckState

                    ' Persists the rate and currency settings assigned above.
                    My.Settings.Save()

                    ff.Par_SubKupuvac = Me.cmb_subKupuvac.Value
                    ' Modal call: this form closes only after the item form returns.
                    ff.ShowDialog()
                    Me.Close()
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure. The failing combo is shaded
    ''' LightSalmon and each combo that passes is reset to White, so earlier highlights clear on a
    ''' later attempt.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean
        ' With the multi-unit box checked, the point of sale is hidden and cleared, so it is not
        ' required.
        If Me.chk_multi_OE.Checked = False Then
            ' _______________ Prodajno Mesto______________
            If Me.cmb_ProdMesto.Value = Nothing Then
                Me.cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
                kontrollo_Stavki = False : Exit Function
            Else
                Me.cmb_ProdMesto.Appearance.BackColor = Color.White
            End If
        End If

        ' _______________ Type Dok ______________
        If Me.cmb_Vrsta_Dok.Value = Nothing Then
            Me.cmb_Vrsta_Dok.Appearance.BackColor = Color.LightSalmon
            kontrollo_Stavki = False : Exit Function
        Else
            Me.cmb_Vrsta_Dok.Appearance.BackColor = Color.White
        End If

        ' _______________ Konto Kupuvac ______________
        If Me.cmb_Kupuvac.Value = Nothing Then
            Me.cmb_Kupuvac.Appearance.BackColor = Color.LightSalmon
            kontrollo_Stavki = False : Exit Function
        Else
            Me.cmb_Kupuvac.Appearance.BackColor = Color.White
        End If


        ' ________________ Kontrollo kupuvac Tipi__________

        If Not IsNumeric(Me.cmb_Kupuvac.Value) Then
            Me.cmb_Kupuvac.Appearance.BackColor = Color.LightSalmon
            kontrollo_Stavki = False : Exit Function
        Else
            Me.cmb_Kupuvac.Appearance.BackColor = Color.White
        End If

        ' _______________ Komercialisti ______________   
        If IsNumeric(Me.cmb_komercialist.Value) Then
            Me.cmb_komercialist.Appearance.BackColor = Color.White
        ElseIf Me.cmb_komercialist.Value = Nothing Or Me.cmb_komercialist.Value = "" Then
            Me.cmb_komercialist.Appearance.BackColor = Color.White
        Else
            Me.cmb_komercialist.Appearance.BackColor = Color.LightSalmon
            kontrollo_Stavki = False : Exit Function
        End If

        kontrollo_Stavki = True

    End Function


    ''' <summary>
    ''' Enter is turned into Tab so it moves to the next field, except on Continue and Cancel, where
    ''' it is left to press the button. For other keys the function returns False without calling
    ''' the base implementation.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If Me.btn_prodolzi.Focused = True Or Me.btn_otkazi.Focused = True Then

        Else
            If keyData = Keys.Enter Then
                System.Windows.Forms.SendKeys.Send("{Tab}")
                Return True
            End If
        End If
    End Function

    Private Sub btn_otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds both numbers after a point of sale is picked, using the type now in the combo
    ''' rather than Par_llojDok. The month is read before the date is reset to today.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(sender As Object, e As System.EventArgs) Handles cmb_ProdMesto.Leave
        If Me.cmb_ProdMesto.Value = Nothing Then

        Else
            Dim tipdok As String
            Dim data1 As Date
            Dim MuajkaPOs As Integer
            tipdok = ""
            Select Case Me.cmb_Vrsta_Dok.Value
                Case "663660"
                    tipdok = " I"
                Case "000111"
                    tipdok = " PF"
                Case "663750"
                    tipdok = " DPF"
            End Select

            Select Case Me.Par_llojforme
                Case "insertPOS", "insert"
                    data1 = Me.cmb_data.Value
                    MuajkaPOs = data1.Month

                    Me.cmb_data.Value = Today
                    Me.txt_brdok.Text = Funkcionet_Perbashketa.Krijo_BrojDok_Isprat_OUT _
                        (Me.cmb_Vrsta_Dok.Value, Me.cmb_ProdMesto.Value, Me.cmb_data.Value, 0)

                    Me.txt_BrFakt.Text = Me.txt_brdok.Text & GenerateID(MuajkaPOs) & "/" & _
                    Now.Year & tipdok

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Both branches clear the point of sale and renumber. Checked hides the point-of-sale combo
    ''' and its label and numbers with flag 1 and an empty point of sale. Unchecked shows them again
    ''' and numbers with flag 0.
    ''' </summary>
    Private Sub chk_multi_OE_CheckStateChanged(sender As Object, e As System.EventArgs) Handles chk_multi_OE.CheckStateChanged
        If chk_multi_OE.Checked = True Then
            Me.cmb_ProdMesto.Value = ""
            Me.cmb_ProdMesto.Visible = False
            Me.UltraLabel22.Visible = False

            Dim tipdok As String
            Dim data1 As Date
            Dim MuajkaPOs As Integer
            Dim isgolm As Integer

            data1 = Me.cmb_data.Value
            MuajkaPOs = data1.Month

            Me.cmb_data.Value = Today

            tipdok = ""
            Select Case Me.cmb_Vrsta_Dok.Value
                Case "663660"
                    tipdok = " I"
                Case "000111"
                    tipdok = " PF"
                Case "663750"
                    tipdok = " DPF"
            End Select

            isgolm = 0
            ' Always true inside this branch, so the flag here is 1.
            If chk_multi_OE.Checked = True Then
                isgolm = 1
            End If

            Me.txt_brdok.Text = Funkcionet_Perbashketa.Krijo_BrojDok_Isprat_OUT _
                (Me.cmb_Vrsta_Dok.Value, Me.cmb_ProdMesto.Value, Me.cmb_data.Value, isgolm)

            Me.txt_BrFakt.Text = Me.txt_brdok.Text & GenerateID(MuajkaPOs) & "/" & _
            Now.Year & tipdok

        Else
            Me.cmb_ProdMesto.Value = ""
            Me.cmb_ProdMesto.Visible = True
            Me.UltraLabel22.Visible = True

            Dim tipdok As String
            Dim data1 As Date
            Dim MuajkaPOs As Integer
            Dim isgolm As Integer

            data1 = Me.cmb_data.Value
            MuajkaPOs = data1.Month

            Me.cmb_data.Value = Today

            tipdok = ""
            Select Case Me.cmb_Vrsta_Dok.Value
                Case "663660"
                    tipdok = " I"
                Case "000111"
                    tipdok = " PF"
                Case "663750"
                    tipdok = " DPF"
            End Select

            isgolm = 0
            If chk_multi_OE.Checked = True Then
                isgolm = 1
            Else
                isgolm = 0
            End If

            Me.txt_brdok.Text = Funkcionet_Perbashketa.Krijo_BrojDok_Isprat_OUT _
                (Me.cmb_Vrsta_Dok.Value, Me.cmb_ProdMesto.Value, Me.cmb_data.Value, isgolm)

            Me.txt_BrFakt.Text = Me.txt_brdok.Text & GenerateID(MuajkaPOs) & "/" & _
            Now.Year & tipdok


        End If
    End Sub

    ''' <summary>
    ''' Runs only when a point of sale is selected, because the number depends on it. Type "663750"
    ''' forces the checkbox passed as Par_Clen32 on and locks it. Any other type unlocks it and
    ''' clears it, which also drops a manual tick.
    ''' </summary>
    Private Sub cmb_Vrsta_Dok_Leave(sender As Object, e As System.EventArgs) Handles cmb_Vrsta_Dok.Leave
        If Me.cmb_ProdMesto.Value = Nothing Then

        Else
            Dim tipdok As String
            Dim data1 As Date
            Dim MuajkaPOs As Integer
            tipdok = ""
            Select Case Me.cmb_Vrsta_Dok.Value
                Case "663660"
                    tipdok = " I"
                Case "000111"
                    tipdok = " PF"
                Case "663750"
                    tipdok = " DPF"
            End Select

            If Me.cmb_Vrsta_Dok.Value = "663750" Then
                Me.chk_clen32.Checked = True
                Me.chk_clen32.Enabled = False
            Else
                Me.chk_clen32.Enabled = True
                Me.chk_clen32.Checked = False
            End If

            ' Same renumbering as cmb_ProdMesto_Leave, with the suffix from the newly chosen type.
            ' Example: number "4", month 11, type "000111" gives "411/" followed by the year and "
            ' PF".
            Select Case Me.Par_llojforme
                Case "insertPOS", "insert"
                    data1 = Me.cmb_data.Value
                    MuajkaPOs = data1.Month

                    Me.cmb_data.Value = Today
                    Me.txt_brdok.Text = Funkcionet_Perbashketa.Krijo_BrojDok_Isprat_OUT _
                        (Me.cmb_Vrsta_Dok.Value, Me.cmb_ProdMesto.Value, Me.cmb_data.Value, 0)

                    Me.txt_BrFakt.Text = Me.txt_brdok.Text & GenerateID(MuajkaPOs) & "/" & _
                    Now.Year & tipdok
            End Select


        End If
    End Sub
End Class
