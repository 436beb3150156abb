' Lets the user pick an organizational unit whose account code starts with 660, using a dropdown
' filled from the njesia_pune table when the form loads. On confirm it stores the chosen code in
' _OD_Org_Edinica_660 and closes the form. Option Compare Text makes string comparisons
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class MatEX_Fiscal_Odberi_Org_Ed

    Sub mbush_cmb_ProdaznoMesto()
        Dim kveri As String
        ' The EMRI column joins code and name into the one text the user sees.
        kveri = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune  WHERE NjesiaPune_Konto like '660%'"
        Dim Adapter As MySqlDataAdapter
        Dim Tabela As New DataSet
        Try
            Using Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()

            Dim Komanda As New MySqlCommand

            Tabela.Clear()
            Adapter = New MySqlDataAdapter(kveri, Konekcija)
            Adapter.Fill(Tabela, "TABELA")
            Konekcija.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' Binding happens only when the query succeeded, since the Catch exits first.
        cmb_OE.DataSource = Tabela
        cmb_OE.DataMember = ""

        cmb_OE.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_OE.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_OE.ValueMember = "NjesiaPune_Konto"

        cmb_OE.DisplayMember = "EMRI"

        cmb_OE.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Only the combined EMRI column stays visible. The code in column 0 remains the
        ' ValueMember.
        cmb_OE.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_OE.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име / Emri"
        cmb_OE.MaxDropDownItems = 20


    End Sub
    Private Sub btn_vnes_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click
        ' An empty choice tints the combo and keeps the form open.
        If cmb_OE.Value = Nothing Or cmb_OE.Value = "" Then
            cmb_OE.Appearance.BackColor = Color.LightSalmon
            Exit Sub
        Else
            ' Typed text that is not a number is rejected the same way.
            If IsNumeric(cmb_OE.Value) Then
                _OD_Org_Edinica_660 = cmb_OE.Value
                Me.Close()
            Else
                cmb_OE.Appearance.BackColor = Color.LightSalmon
            End If
        End If
    End Sub

    Private Sub MatEX_Fiscal_Odberi_Org_Ed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mbush_cmb_ProdaznoMesto()
        ' The form starts with no selection, so the user must choose before confirming.
        cmb_OE.Value = ""

    End Sub
End Class
