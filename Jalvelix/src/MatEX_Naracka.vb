' Shows the orders of document kind 000222 and opens MatEX_Poracka_Stavki as a modal dialog to add
' or change one. Load fills the organisational-unit and partner combos, then the grid. btn_Nov
' checks both combos, takes the next number from Sleden_BrDok and passes insert mode with the
' chosen unit, partner and date. btn_Izmeni, which a double-click also reaches, passes update mode
' with the FID and number of the current grid row. Both reload the grid with Mbush after the
' dialog closes, so the list shows whatever the dialog saved.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the orders from customers (document kind 000222) that MatEX_Poracka_Stavki saves in mat_stavki_isprat_out, one row per
''' document, and opens MatEX_Poracka_Stavki for a new one (the organisational unit, partner and date chosen above,
''' the next number) or for the chosen one.
''' </summary>
Partial Public Class MatEX_Naracka
    Inherits System.Windows.Forms.Form



    Private Sub MatEX_Naracka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only clients whose Klient_KD is 'K' are offered as partners. The value members are the
        ' unit account and Klient_ID, and btn_Nov passes them on as text.
        Mbush_Combo(cmb_OrgEd, "SELECT NjesiaPune_Konto AS ID, CONCAT(NjesiaPune_Konto, ' - ', NjesiaPune_Emri) AS EMRI FROM njesia_pune ORDER BY NjesiaPune_Konto")
        Mbush_Combo(cmb_Partner, "SELECT Klient_ID AS ID, Klient_Emri AS EMRI FROM klient WHERE Klient_KD = 'K' ORDER BY Klient_Emri")
        dtp_Datum.Value = Now.Date
        Mbush()
    End Sub

    ''' <summary>
    ''' If the query fails, the error is shown and the combo is bound to an empty table.
    ''' </summary>
    Private Sub Mbush_Combo(ByVal cmb As ComboBox, ByVal sql As String)
        Dim DT As New DataTable
        Try
            Dim DA As New MySqlDataAdapter(sql, My.Settings.DBConnStr)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        cmb.DataSource = DT
        cmb.ValueMember = "ID"
        cmb.DisplayMember = "EMRI"
        ' Clearing the selection leaves SelectedValue as Nothing, so btn_Nov refuses until the
        ' user picks a unit and a partner.
        cmb.SelectedIndex = -1
    End Sub

    ''' <summary>Lists the saved documents, one row per document (FID and number).</summary>
    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            ' Groups by FID and number: Ставки counts a document's item rows and Износ sums their
            ' amounts with VAT. btn_Izmeni_Click reads the FID and Број aliases by name. The
            ' newest date comes first.
            Dim Cmd As New MySqlCommand("SELECT Mat_Isprat_Out_ProdMesto AS ОЕ, Mat_Isprat_Out_Datum AS Датум, Mat_Isprat_Out_BrDok AS Број, Mat_Isprat_Out_Kupuvac_ID AS Партнер, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_ID = Mat_Isprat_Out_Kupuvac_ID) AS Назив, COUNT(*) AS Ставки, SUM(Mat_Isprat_Out_ProdIznosSoDDV) AS Износ, Mat_Isprat_Out_FID AS FID FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = @TipDok GROUP BY Mat_Isprat_Out_FID, Mat_Isprat_Out_BrDok ORDER BY Mat_Isprat_Out_Datum DESC, Mat_Isprat_Out_BrDok DESC", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@TipDok", "000222")
            Dim DA As New MySqlDataAdapter(Cmd)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    ''' <summary>The next document number: one past the highest of this document kind.</summary>
    Friend Function Sleden_BrDok() As Integer
        ' Takes the maximum over all units and dates of this kind, so numbering is shared across
        ' units. With a highest number of 41 it returns 42.
        Try
            Dim Cmd As New MySqlCommand("SELECT MAX(Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = @TipDok", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@TipDok", "000222")
            ' ExecuteScalar needs an open connection, unlike the adapter fills, which open their
            ' own.
            Cmd.Connection.Open()
            Dim Br As Object = Cmd.ExecuteScalar()
            Cmd.Connection.Close()
            ' MAX gives NULL when no document of this kind exists yet, so numbering starts at 1. A
            ' failed query also returns 1, after the message.
            If IsDBNull(Br) OrElse Br Is Nothing Then Return 1
            Return CInt(Br) + 1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return 1
        End Try
    End Function

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        If cmb_OrgEd.SelectedValue Is Nothing OrElse cmb_Partner.SelectedValue Is Nothing Then
            MsgBox("Ве молиме одберете организациона единица и партнер.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim OrgEd As String = cmb_OrgEd.SelectedValue.ToString
        Dim Partner As String = cmb_Partner.SelectedValue.ToString
        Dim Datum As Date = dtp_Datum.Value.Date
        Dim frm As New MatEX_Poracka_Stavki
        frm.Par_llojForme = "insert"
        frm.Par_TipDok = "000222"
        frm.Par_ProdaznoMesto = OrgEd
        frm.Par_Kupuvac = Partner
        frm.Par_DatumOD = Datum
        frm.Par_DatumOD_Porosia = Datum
        frm.Par_BrDok = Sleden_BrDok()
        frm.Par_komercialist = ""
        frm.Par_Opis = ""
        frm.Par_PorackaBR = ""
        frm.ShowDialog()
        Mbush()
    End Sub

    ''' <summary>
    ''' Nothing here depends on the combos; the dialog gets only the FID and number of the row.
    ''' </summary>
    Private Sub btn_Izmeni_Click(sender As Object, e As EventArgs) Handles btn_Izmeni.Click
        If DG.CurrentRow Is Nothing Then
            MsgBox("Ве молиме одберете документ.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim R As DataGridViewRow = DG.CurrentRow
        Dim frm As New MatEX_Poracka_Stavki
        frm.Par_llojForme = "update"
        frm.Par_TipDok = "000222"
        frm.Par_OldFID = R.Cells("FID").Value.ToString
        frm.Par_BrDok = CInt(R.Cells("Број").Value)
        frm.ShowDialog()
        Mbush()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' RowIndex is -1 for the header row, which is ignored. PerformClick goes through the same
        ' row check as the button.
        If e.RowIndex >= 0 Then btn_Izmeni.PerformClick()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
