Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Picks the organisational unit (sale point) of an invoice or delivery-note line when the typed
''' code matches several. The choice goes back in MatEX_Org_Ed (konto) and MatEX_Org_Ed_Emri
''' (name); closing without a choice leaves both as the caller cleared them.
''' </summary>
Public Class MatEX_Select_Prod_Mesto
    Dim Tabela As New DataTable

    Sub mbush_cmb_ProdaznoMesto()
        Dim kveri As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune ORDER BY NjesiaPune_Konto"
        Tabela = New DataTable
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()
            Dim Adapter As New MySqlDataAdapter(kveri, Konekcija)
            Adapter.Fill(Tabela)
            Konekcija.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_OE.DataSource = Tabela
        cmb_OE.ValueMember = "NjesiaPune_Konto"
        cmb_OE.DisplayMember = "EMRI"
        cmb_OE.DisplayLayout.Bands(0).Columns("NjesiaPune_Konto").Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns("NjesiaPune_Emri").Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns("EMRI").Width = 450
        cmb_OE.DisplayLayout.Bands(0).Columns("EMRI").Header.Caption = "Име / Emri"
    End Sub

    Private Sub MatEX_Select_Prod_Mesto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mbush_cmb_ProdaznoMesto()
        cmb_OE.Value = ""
    End Sub

    Private Sub btn_prodolzi_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click
        Dim Konto As String = If(cmb_OE.Value Is Nothing, "", cmb_OE.Value.ToString)
        For Each red As DataRow In Tabela.Rows
            If NotNull(red.Item(0), "") = Konto AndAlso Konto <> "" Then
                MatEX_Org_Ed = Konto
                MatEX_Org_Ed_Emri = NotNull(red.Item(1), "")
                Me.Close()
                Exit Sub
            End If
        Next
        ' Nothing or a text that is no unit's konto: the field is marked and the picker stays open.
        cmb_OE.Appearance.BackColor = Color.LightSalmon
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub
End Class
