' Sets up an entry form for an outgoing document: the caller fills the Par_ properties, then calls
' load_Fillimi, which fills the lookup combos, adapts the layout to the company settings and
' prepares the fields for the chosen mode. Document and invoice numbers come from Krijo_BrojDok;
' _Br_Na_Faktura can also add a month-based part and the working year. Text comparison is
' case-insensitive here, so the Select Case on Par_llojforme matches "Update" or "INSERT" as well.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing fields for the Par_ properties; they must be set before load_Fillimi runs, because
    ''' it reads them directly.
    ''' </summary>
    Private _Par_OldFID As String
    Private _Par_BrDok As Integer
    Private _Par_Dok_ID As Integer
    Private _Par_llojForme As String
    ''' <summary>
    ''' Only whether this is zero or not matters: a nonzero value also hides btn_prodolzi when
    ''' editing.
    ''' </summary>
    Private _Par_Stavki As Byte

    Friend WithEvents txt_Opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_multiOE As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_arhiv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_7_18 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_DDV_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_ProdVredBezDDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_7_0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_DDV_0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_ProdVredBezDDV0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_UslugaDDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_uslugaIznos10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_uslugaIznos0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_Usluga10 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_Usluga0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel

    Public Property Par_OldFID As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property


    Public Property Par_BrDok As Integer
        Get
            Return _Par_BrDok
        End Get
        Set(ByVal value As Integer)
            _Par_BrDok = value
        End Set
    End Property

    Public Property Par_Dok_ID As Integer
        Get
            Return _Par_Dok_ID
        End Get
        Set(ByVal value As Integer)
            _Par_Dok_ID = value
        End Set
    End Property

    Public Property Par_llojforme As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property

    Public Property Par_Stavki As Byte
        Get
            Return _Par_Stavki
        End Get
        Set(ByVal value As Byte)
            _Par_Stavki = value
        End Set
    End Property

    ''' <summary>
    ''' The date is set first because _Br_Na_Faktura reads its month, and CDate would fail on an
    ''' empty value.
    ''' </summary>
    Public Sub load_Fillimi()

        cmb_data.Value = Today


        ' A zero company number is treated as a company without DDV, so the DDV inputs are hidden
        ' before any data is loaded.
        If My.Settings.Firma_EdbMK = 0 Then

            DDVMK = False
            Regullo_Formen_NeeDDV()

        Else
            DDVMK = True
        End If


        ' The sales-point combo is filled here, before the numbering below reads
        ' cmb_ProdMesto.Value.
        mbush_cmb_Kupuvac()
        mbush_cmb_ProdMesto()

        mbush_cmb_Usluga5()
        mbush_cmb_Usluga18()
        mbush_cmb_Usluga0()
        mbush_cmb_Usluga10()
        mbush_cmb_7_5()
        mbush_cmb_7_0()
        mbush_cmb_7_10()
        mbush_cmb_7_18()


        ' Without subanalytics, the analytics combo and its label are hidden and disabled rather
        ' than left empty.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            mbush_cmb_Analitika()

        Else

            cmb_analitika.Enabled = False
            cmb_analitika.Visible = False
            UltraLabel22.Visible = False


        End If

        ' A mode string matching no case leaves the number fields empty and the buttons as
        ' designed.
        Select Case Par_llojforme

            Case "update"

                ' Both branches load the same record and show btn_stavki; a nonzero Par_Stavki
                ' only adds the hiding of btn_prodolzi.
                If Par_Stavki = 0 Then

                    load_Update(Par_Dok_ID)
                    btn_stavki.Visible = True

                Else

                    load_Update(Par_Dok_ID)
                    btn_stavki.Visible = True
                    btn_prodolzi.Visible = False
                End If

                ' Edit mode is entered by the old document ID, not by Par_Dok_ID, and only after
                ' the record has been loaded.
                _MatStavki_OUT_Edit_mode(Par_OldFID, 1)
                _MatFinDok_OUT_Edit_mode(Par_OldFID, 1)



            Case "insert"

                txt_brdok.Text = Krijo_BrojDok(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()

            Case "faktura"

                txt_brdok.Text = Krijo_BrojDok(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False

            Case "profaktura"

                txt_brdok.Text = Krijo_BrojDok(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False

            ' This mode loads by Par_OldFID and generates no new numbers.
            Case "updateISPRATNICA"  ' update od postoecka ispratnica kon faktura

                load_Update_Ispratnica_Faktura(Par_OldFID)

        End Select

    End Sub

    ''' <summary>
    ''' With Prg_Opt_Fakr_Br_Int = 0 the number is the document number, then GenerateID of the month
    ''' of cmb_data, a slash and the working year; any other value returns the plain document
    ''' number. For example, a date in March passes 3 to GenerateID.
    ''' </summary>
    Public Function _Br_Na_Faktura() As String

        Dim _Denesen_Mesec As Integer = CDate(cmb_data.Value).Month

        If My.Settings.Prg_Opt_Fakr_Br_Int = 0 Then


            ' When subanalytics is on and the service box is ticked, an empty sales point is
            ' passed, so the number does not depend on cmb_ProdMesto.
            If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                Return Krijo_BrojDok(cmb_vrsta_Dok.Value, "") & GenerateID(_Denesen_Mesec) & "/" & My.Settings.Prg_Rabotna_Godina
            Else
                Return Krijo_BrojDok(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value) & GenerateID(_Denesen_Mesec) & "/" & My.Settings.Prg_Rabotna_Godina
            End If

        Else


            If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                Return Krijo_BrojDok(cmb_vrsta_Dok.Value, "")
            Else
                Return Krijo_BrojDok(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
            End If


        End If

    End Function

    ''' <summary>
    ''' The due date is the document date plus txt_rokplacanje days; a document dated the 10th with
    ''' 15 days gives the 25th. In "update" mode, and in any mode not listed, an existing due date
    ''' is left as loaded.
    ''' </summary>
    Public Sub add_Data_Dite()


        Select Case Par_llojforme
            Case "update"

            Case "insert"

                Dim _DataOd As Date = CDate(cmb_data.Value)
                Dim _DataDo As Date = _DataOd.AddDays(txt_rokplacanje.Value)

                ' Taking .Date drops any time of day carried over from cmb_data.
                cmb_DataDo.Value = _DataDo.Date

            Case "faktura"

                Dim _DataOd As Date = CDate(cmb_data.Value)
                Dim _DataDo As Date = _DataOd.AddDays(txt_rokplacanje.Value)

                cmb_DataDo.Value = _DataDo.Date

            Case "profaktura"

                Dim _DataOd As Date = CDate(cmb_data.Value)
                Dim _DataDo As Date = _DataOd.AddDays(txt_rokplacanje.Value)

                cmb_DataDo.Value = _DataDo.Date

        End Select

    End Sub

    ''' <summary>
    ''' Makes the DDV and value-without-DDV inputs read-only and hides the rate rows. Of the service
    ''' rows, only the 5 row's combo and amount stay visible.
    ''' </summary>
    Public Sub Regullo_Formen_NeeDDV()

        txt_DDV_5.ReadOnly = True
        txt_DDV_5.TabStop = False

        txt_DDV18.ReadOnly = True
        txt_DDV18.TabStop = False

        ' This field becomes read-only and leaves the tab order but stays visible, unlike the 10
        ' and 18 versions below.
        txt_ProdVredBezDDV5.ReadOnly = True
        txt_ProdVredBezDDV5.TabStop = False

        txt_ProdVredBezDDV10.ReadOnly = True
        txt_ProdVredBezDDV10.TabStop = False

        txt_ProdVredBezDDV18.ReadOnly = True
        txt_ProdVredBezDDV18.TabStop = False


        chkbox_clen32.Visible = False

        txt_DDV_5.Visible = False
        txt_DDV_10.Visible = False

        txt_DDV18.Visible = False
        txt_ProdVredBezDDV18.Visible = False

        txt_ProdVredBezDDV10.Visible = False
        cmb_7_10.Visible = False
        cmb_7_18.Visible = False

        UltraLabel18.Visible = False
        UltraLabel9.Visible = False
        UltraLabel10.Visible = False
        UltraLabel15.Visible = False
        UltraLabel16.Visible = False
        UltraLabel11.Visible = False
        UltraLabel33.Visible = False

        UltraLabel36.Visible = False
        UltraLabel27.Visible = False

        UltraLabel39.Visible = False
        UltraLabel34.Visible = False
        UltraLabel35.Visible = False
        txt_DDV_0.Visible = False
        cmb_7_0.Visible = False
        txt_ProdVredBezDDV0.Visible = False

        UltraLabel1.Text = "Услуга :"

        UltraLabel23.Visible = False
        ' The hidden service DDV field is zeroed so it holds no amount while it cannot be seen or
        ' edited.
        txt_UslugaDDV5.Value = 0
        txt_UslugaDDV5.Visible = False

        UltraLabel27.Visible = False
        cmb_Usluga0.Visible = False
        txt_uslugaIznos0.Visible = False

        cmb_Usluga18.Visible = False
        txt_UslugaDDV18.Visible = False
        txt_uslugaIznos18.Visible = False


        cmb_Usluga10.Visible = False
        txt_UslugaDDV10.Visible = False
        txt_uslugaIznos10.Visible = False

    End Sub

    ''' <summary>
    ''' Fills the buyer combo. Without subanalytics it lists analytic accounts whose codes begin
    ''' with 120, 121 or 102; otherwise every client with its sub-account. Both queries return
    ''' account, name and "account - name", in that order.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()

        Dim sSQL As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sSQL = " SELECT konplan_anal.Anal_konto as konto, konplan_anal.Anal_Emri as Kemri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal " _
               & "WHERE  konplan_anal.Anal_konto like '120%' OR konplan_anal.Anal_konto like '121%'  OR konplan_anal.Anal_konto like '102%' ;"
        Else
            sSQL = "  SELECT klient.Klient_Konto_Sub as Konto,  klient.Klient_Emri as Kemri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient ; "
        End If

        Dim com As MySql.Data.MySqlClient.MySqlCommand
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ds As New DataSet
        Dim conn As MySql.Data.MySqlClient.MySqlConnection

        ' If loading fails, the error is shown and the method leaves before binding, so the combo
        ' keeps what it had before.
        Try

            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            com = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sSQL, conn)
            da.Fill(ds, "TABELA")
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            ' Finally also runs after the Exit Sub in Catch, so the connection is closed on
            ' failure; conn stays Nothing if the constructor itself threw.
            If conn IsNot Nothing Then conn.Close()
        End Try

        cmb_Kupuvac.DataSource = ds
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' The selected value is the account code, while the combined "account - name" text is what
        ' the user sees and searches.
        cmb_Kupuvac.ValueMember = "konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns are hidden by position, so this relies on the SELECT order: code and name
        ' hidden, only the combined text shown.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kupuvac.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Kupuvac.MaxDropDownItems = 20

        ' The filter object is given the combo and the EMRI column at construction; nothing else
        ' here keeps a reference to it.
        Dim Filter1 As IComboFilter = New IComboFilter(cmb_Kupuvac, "EMRI")


    End Sub


End Class
