Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Stocktaking of a sales point: the 663300 lines of mat_stavki_in (article, unit, counted quantity,
''' purchase and sale price) for the dates chosen, and their prints through MatEX_Prodazba_Print: the count
''' list of the sales point's kind (310 at purchase price, 660 without VAT, 663 with VAT) and the blank
''' list to count on (Rpt_Popis_Prepare).
''' </summary>
Partial Public Class MatEX_Popis_Stavki_Par
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_Popis_Stavki_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = New Date(Now.Year, 1, 1)
        cmb_Do.Value = Now.Date
        mbush_cmb_ProdMesto()
    End Sub

    ''' <summary>
    ''' Sales points: the accounts starting with 310, 660 or 663.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim qrestr As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE konplan_anal.Anal_konto like '310%' OR konplan_anal.Anal_konto LIKE '660%' OR konplan_anal.Anal_konto LIKE '663%' "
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
    ''' An empty sales point or a range that ends before it starts is marked and refused.
    ''' </summary>
    Function kontrollo() As Boolean
        If cmb_ProdMesto.Value = Nothing Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_ProdMesto.Appearance.BackColor = Color.White
        If CDate(cmb_OD.Value) > CDate(cmb_Do.Value) Then
            cmb_Do.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_Do.Appearance.BackColor = Color.White
        Return True
    End Function

    ''' <summary>
    ''' The stocktaking lines of the sales point in the range.
    ''' </summary>
    Public Sub mbush_DG()
        DG.Rows.Clear()
        Dim SqlStr As String = " SELECT mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, (SELECT CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra), " &
            " mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_Datum " &
            " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663300' AND mat_stavki_in.Mat_ST_IN_Pr1 = @oe AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @od AND @do " &
            " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr "
        Try
            Dim Cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand(SqlStr, Cn)
            CMD.Parameters.AddWithValue("@oe", cmb_ProdMesto.Value.ToString)
            CMD.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
            CMD.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(CMD)
            Cn.Open()
            da.Fill(ds, "TABELA")
            Cn.Close()
            For Each red As DataRow In ds.Tables(0).Rows
                DG.Rows.Add(red.ItemArray)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_Prikazi_Click(sender As Object, e As EventArgs) Handles btn_Prikazi.Click
        If kontrollo() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        mbush_DG()
    End Sub

    ''' <summary>
    ''' The count list of the sales point's kind for the year of the end date: 310 at purchase price,
    ''' 660 at prices without VAT, any other at prices with VAT.
    ''' </summary>
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        If kontrollo() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Dim PrintFormular As New MatEX_Prodazba_Print
        PrintFormular.Par_OE = cmb_ProdMesto.Value.ToString
        PrintFormular.Par_Datum = CDate(cmb_Do.Value)
        Select Case PrintFormular.Par_OE.Substring(0, 3)
            Case "310"
                PrintFormular.Print_Popis310()
            Case "660"
                PrintFormular.Print_Popis660()
            Case Else
                PrintFormular.Print_Popis663()
        End Select
        PrintFormular.ShowDialog()
    End Sub

    Private Sub btn_prazna_Click(sender As Object, e As EventArgs) Handles btn_prazna.Click
        Dim PrintFormular As New MatEX_Prodazba_Print
        PrintFormular.Print_PopisPrep()
        PrintFormular.ShowDialog()
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
