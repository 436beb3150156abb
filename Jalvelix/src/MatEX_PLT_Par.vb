Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Header of an incoming goods calculation: document type, sales point, supplier, invoice, date, payment term,
''' the supplier's VAT status and payment. Continue hands them to the items form: MatEX_PLT_Stavki for a
''' calculation (PLT), a receipt from an org unit (PriemOE), a storno calculation or a return to the
''' supplier (StornoPLT) or a weighbridge note.
''' </summary>
Partial Public Class MatEX_PLT_Par
    Inherits System.Windows.Forms.Form

    Public Property Par_llojforme As String
    Public Property Par_OldFID As String
    Public Property Par_BrDok As Integer
    Public Property Par_TipDok As String

    Private Sub MatEX_PLT_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_data.Value = Now.Date
        cmb_datumPLateno.Value = Now.Date
        txt_rokplacanje.Value = 0
        chk_DobDDV.Checked = True
        mbush_cmb_ProdMesto()
        mbush_cmb_Dobavuvac()

        Select Case Par_llojforme
            Case "Update"
                cmb_lloj_Dokumenti.Value = Par_TipDok
                load_Update(Par_OldFID, Par_BrDok, Par_TipDok)
                ' The type of a saved document stays as it was saved.
                cmb_lloj_Dokumenti.ReadOnly = True
            Case "Insert"
                If cmb_lloj_Dokumenti.Value = Nothing Then cmb_lloj_Dokumenti.Value = "663001"
        End Select
    End Sub

    ''' <summary>
    ''' Sales points: the accounts starting with 660, 663 or 633, as the other parameter forms list them.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim qrestr As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' OR konplan_anal.Anal_konto LIKE '633%'  "
        Dim ds As New DataSet
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()
            Dim DataAdapter As New MySqlDataAdapter(qrestr, Konekcija)
            DataAdapter.Fill(ds, "TABELA")
            Konekcija.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_ProdMesto
            .DataSource = ds
            .DataMember = ""
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' Suppliers: with sub-analytics off the accounts starting with 660 or 220, otherwise the klient
    ''' table, as MatEX__Vlezni_Priemnici_Par lists them.
    ''' </summary>
    Sub mbush_cmb_Dobavuvac()
        Dim vrsta_F As String
        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            vrsta_F = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto like '220%' "
        Else
            vrsta_F = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient"
        End If
        Dim ds As New DataSet
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()
            Dim DataAdapter As New MySqlDataAdapter(vrsta_F, Konekcija)
            DataAdapter.Fill(ds, "TABELA")
            Konekcija.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_Dobavuvac
            .DataSource = ds
            .DataMember = ""
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_Dobavuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Reads the header of a saved document from its first line in mat_stavki_in.
    ''' </summary>
    Sub load_Update(ByVal Fidja As String, ByVal BrDok As Integer, ByVal TipDok As String)
        Dim SQLstr As String = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_RokPlac, " &
            " mat_stavki_in.Mat_ST_IN_DobDDV, mat_stavki_in.Mat_ST_IN_Plateno, mat_stavki_in.Mat_ST_IN_DatumPLateno " &
            " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = @Fidja AND mat_stavki_in.Mat_ST_IN_BrDok = @BrDok AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok " &
            " GROUP BY mat_stavki_in.Mat_ST_IN_FID "
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Dim Comand_Sql As New MySqlCommand(SQLstr, Konekcija)
            Comand_Sql.Parameters.AddWithValue("@Fidja", If(Fidja, ""))
            Comand_Sql.Parameters.AddWithValue("@BrDok", BrDok)
            Comand_Sql.Parameters.AddWithValue("@TipDok", If(TipDok, ""))
            Dim Dt_Load As New DataSet
            Dim Data_Adapter As New MySqlDataAdapter(Comand_Sql)
            Konekcija.Open()
            Data_Adapter.Fill(Dt_Load, "Nalogu")
            Konekcija.Close()

            If Dt_Load.Tables(0).Rows.Count > 0 Then
                Dim red As DataRow = Dt_Load.Tables(0).Rows(0)
                cmb_ProdMesto.Value = red(0)
                cmb_Dobavuvac.Value = red(1)
                txt_fakturabr.Text = NotNull(red(2), "")
                cmb_data.Value = red(3)
                txt_rokplacanje.Value = NotNull(red(4), 0)
                chk_DobDDV.Checked = (NotNull(red(5), 0) = 1)
                chk_Plateno.Checked = (NotNull(red(6), 0) = 1)
                If Not IsDBNull(red(7)) Then cmb_datumPLateno.Value = red(7)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first empty field, in the order document type, sales point, supplier, invoice
    ''' number, and marks it; the fields checked before it turn white again.
    ''' </summary>
    Function kontrollo_Stavki() As Boolean
        If (cmb_lloj_Dokumenti.Value = Nothing) Then
            cmb_lloj_Dokumenti.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_lloj_Dokumenti.Appearance.BackColor = Color.White
        End If

        If (cmb_ProdMesto.Value = Nothing) Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_ProdMesto.Appearance.BackColor = Color.White
        End If

        If (cmb_Dobavuvac.Value = Nothing) Then
            cmb_Dobavuvac.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_Dobavuvac.Appearance.BackColor = Color.White
        End If

        If (txt_fakturabr.Text = Nothing) Then
            txt_fakturabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_fakturabr.Appearance.BackColor = Color.White
        End If

        Return True
    End Function

    Private Sub btn_stavki_Click(sender As Object, e As EventArgs) Handles btn_stavki.Click
        If kontrollo_Stavki() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            cmb_ProdMesto.Focus()
            Exit Sub
        End If

        Dim TipDok As String = cmb_lloj_Dokumenti.Value.ToString
        Dim DatumPlateno As Date = If(chk_Plateno.Checked, CDate(cmb_datumPLateno.Value), CDate(cmb_data.Value))

        Dim FormaTransfer As New MatEX_PLT_Stavki
        Select Case TipDok
            Case "663010"
                FormaTransfer.Par_llojFormulari = "PriemOE"
            Case "663020", "663201"
                ' A storno and a return to the supplier (663201, "ПЛТ Сторно") are stored with their signs turned
                ' in mat_stavki_in, which the calculations list reads; StornoPLT turns them back when reopened.
                FormaTransfer.Par_llojFormulari = "StornoPLT"
            Case Else
                FormaTransfer.Par_llojFormulari = "PLT"
        End Select
        FormaTransfer.Par_llojforme = Par_llojforme
        FormaTransfer.Par_TipDok = TipDok
        FormaTransfer.Par_Pr1 = cmb_ProdMesto.Value
        FormaTransfer.Par_dobavuvac = cmb_Dobavuvac.Value
        FormaTransfer.Par_FakturaBr = txt_fakturabr.Text
        FormaTransfer.Par_Datanal = cmb_data.Value
        FormaTransfer.Par_BrDok = Par_BrDok
        FormaTransfer.Par_RokDena = CInt(txt_rokplacanje.Value)
        FormaTransfer.Par_DobDDV = If(chk_DobDDV.Checked, 1, 0)
        FormaTransfer.Par_Plateno = If(chk_Plateno.Checked, 1, 0)
        FormaTransfer.Par_DatumPLateno = DatumPlateno
        FormaTransfer.Par_OldFid = Par_OldFID
        ' ShowDialog blocks until the items form closes; this header form then closes as well.
        FormaTransfer.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

End Class
