' Maintains a per-unit price list for one article in table art_oe, shown in oe_DG and keyed by the
' article code held in oe_shifra. Several handlers copy the main article fields (code, name,
' retail price) into the editors on this part of the form. Clicking a grid row loads its id, unit
' and price into the editors. The plus action then inserts or updates that row, and the minus
' button deletes it by id. Each change reloads the grid through OE_refreshgrid. Every handler
' relies on the grid's column layout: 0 id, 1 code, 2 unit, 3 price.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    Friend WithEvents oe_DG As System.Windows.Forms.DataGridView
    Friend WithEvents oe_id As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents oe_cena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents oe_standardCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents oe_naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents oe_shifra As Infragistics.Win.UltraWinEditors.UltraTextEditor

#Region "Org Edinici"

    ''' <summary>
    ''' Runs only when the Prg_Cena_Org_ED setting is 1. An empty oe_id means a new entry, so column
    ''' 2 of the grid is scanned for the selected unit and a match blocks the insert. A filled oe_id
    ''' updates that row directly, without the scan. The grid is reloaded on both paths.
    ''' </summary>
    Public Sub oe_Plusklick()
        If My.Settings.Prg_Cena_Org_ED = 1 Then
            ' With no code, a zero price or no unit selected, the routine returns without any
            ' message.
            If (oe_shifra.Text = "") Or (oe_cena.Value = 0) OrElse (cmb_ProdMesto.Value = "" Or cmb_ProdMesto.Value = Nothing) Then
                Exit Sub
            End If
            If oe_id.Value = "" Or oe_id.Value = Nothing Then
                Dim pom_a As String = cmb_ProdMesto.Value
                Dim pom_b As Boolean = False
                ' Option Compare Text makes this comparison case-insensitive. A selected "oe1"
                ' therefore matches a row holding "OE1" and counts as a duplicate.
                For i = 0 To oe_DG.Rows.Count - 1
                    If pom_a = oe_DG.Item(2, i).Value Then
                        pom_b = True
                        Exit For
                    End If
                Next
                If pom_b = True Then
                    ' The message text depends on the value _gjuha() returns; "tr" and any other
                    ' value show the same text as "mk".
                    If _gjuha() = "mk" Then
                        MsgBox("За избраната Орг. Единица веќе има цена.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Për njësinë organizative egziston çmim.", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("За избраната Орг. Единица веќе има цена.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    Else
                        MsgBox("За избраната Орг. Единица веќе има цена.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                Else
                    MultiOE_Art_Insert(cmb_ProdMesto.Value, oe_shifra.Text, oe_cena.Value)
                End If
            Else
                MultiOE_Art_update_ByID(oe_id.Value, cmb_ProdMesto.Value, oe_shifra.Text, oe_cena.Value)
            End If
            OE_refreshgrid(oe_shifra.Text)
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Both events run this handler, but it always copies txt_Cena_malo_SoDDV. A change to
    ''' txt_cena_Gar therefore only re-copies the current retail price into oe_standardCena.
    ''' </summary>
    Private Sub txt_Cena_malo_SoDDV_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Cena_malo_SoDDV.ValueChanged, txt_cena_Gar.ValueChanged
        oe_standardCena.Value = txt_Cena_malo_SoDDV.Value
    End Sub

    Private Sub txt_Sifra_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Sifra.ValueChanged
        ' Keeps oe_shifra equal to the article code, so inserts and grid reloads use the current
        ' code.
        oe_shifra.Text = txt_Sifra.Text
    End Sub

    Private Sub txt_naziv_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_naziv.ValueChanged
        ' Only txt_naziv triggers this handler, so a later change to txt_Model alone does not
        ' reach oe_naziv.
        oe_naziv.Text = txt_naziv.Text & " " & txt_Model.Text
        txt_Naziv_Pc.Text = txt_naziv.Text
    End Sub

    Private Sub oe_DG_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles oe_DG.CellMouseClick
        ' A DBNull id clears the editors, so the next plus click takes the insert path. The row is
        ' read from CurrentRow, not from the event's row index.
        If IsDBNull(oe_DG.Item(0, oe_DG.CurrentRow.Index).Value) Then
            oe_id.Value = Nothing
            cmb_ProdMesto.Value = ""
            oe_cena.Value = 0
        Else
            oe_id.Value = oe_DG.Item(0, oe_DG.CurrentRow.Index).Value
            cmb_ProdMesto.Value = oe_DG.Item(2, oe_DG.CurrentRow.Index).Value
            oe_cena.Value = oe_DG.Item(3, oe_DG.CurrentRow.Index).Value
        End If
    End Sub

#Region "OE"
    ''' <summary>
    ''' Reads every art_oe row for the given code and rebuilds oe_DG from them.
    ''' </summary>
    Public Sub OE_refreshgrid(ByVal _shifra As String)
        ' Because the grid is cleared first, a failed query leaves it empty; the error is
        ' shown.
        oe_DG.Rows.Clear()
        Dim sqlQuery As String = "SELECT artoe_ID, artoe_OE, artoe_SHIFRA, artoe_CENA FROM art_oe WHERE artoe_SHIFRA = @shifra;"
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            conn.Open()
            dt.Clear()
            Dim cmd As New MySqlCommand
            da = New MySqlDataAdapter(sqlQuery, conn)
            ' A Nothing code is passed as an empty string, so the parameter is never null.
            da.SelectCommand.Parameters.AddWithValue("@shifra", If(_shifra, ""))
            da.Fill(dt)
            conn.Close()
            Dim pom As Integer = 0
            If dt.Rows.Count > 0 Then
                For x As Integer = 0 To dt.Rows.Count - 1
                    ' Rows are appended at index pom, which counts up from 0, so the grid keeps
                    ' the query's order. Fields 1 and 2 are swapped so that grid column 2 holds
                    ' the unit, where the click handler and the duplicate scan read it.
                    oe_DG.Rows.Insert(pom)
                    oe_DG.Item(0, pom).Value = dt.Rows(x).Item(0)   '0 - ID
                    oe_DG.Item(1, pom).Value = dt.Rows(x).Item(2)   '1 - artoe_SHIFRA 
                    oe_DG.Item(2, pom).Value = dt.Rows(x).Item(1)   '2 - artoe_OE
                    oe_DG.Item(3, pom).Value = dt.Rows(x).Item(3)   '3 - artoe_CENA
                    pom = pom + 1
                Next
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region "OE Deleting"

    ''' <summary>
    ''' Removes one art_oe row by its id. Errors are shown in a message box, and the Finally block
    ''' disposes the connection.
    ''' </summary>
    Sub oe_delete(ByVal evd_id As Integer)
        Dim sqlQuery As String
        sqlQuery = "DELETE FROM  art_oe WHERE artoe_ID = " & evd_id & "; "

        Dim cmd As New MySqlCommand()
        Dim sqlConnection1 As MySqlConnection
        Try
            sqlConnection1 = New MySqlConnection(My.Settings.DBConnStr)
            sqlConnection1.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = sqlConnection1
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            If sqlConnection1 IsNot Nothing Then sqlConnection1.Dispose()
        End Try
    End Sub
#End Region

    Private Sub oe_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oe_minus.Click
        ' A zero or empty id means no row is loaded, so nothing is deleted.
        If oe_id.Value = 0 Or oe_id.Text = Nothing Then
            Exit Sub
        End If
        oe_delete(oe_id.Value)
        OE_refreshgrid(oe_shifra.Text)
    End Sub

    Private Sub UltraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraTabControl1.Click
        ' Reloads the unit price grid when the tab at index 2 is active.
        If UltraTabControl1.ActiveTab.Index = 2 Then
            OE_refreshgrid(oe_shifra.Text)   'refresh na go gridot za oE
        End If
    End Sub


    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        ' Opens Mat_Kat_Proizvoditel_Par modally in "Insert" mode. mbush_txt_Proizvoditel runs
        ' only after the dialog closes.
        Dim par_for As New Mat_Kat_Proizvoditel_Par
        par_for.Par_LlojForme = "Insert"
        par_for.ShowDialog()
        mbush_txt_Proizvoditel()
    End Sub

    Private Sub txt_dev_Gar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dev_Gar.Leave
        Try
            ' Runs only when the rate is positive: the amount times the rate is passed with 6 to
            ' NUmDec2, e.g. 10 × 61.5 = 615. If an exception occurs, it is swallowed and
            ' txt_cena_Gar stays as it was. A successful change fires the handler that copies the
            ' retail price into oe_standardCena.
            If My.Settings.Prg_Dev_Kurs > 0 Then
                txt_cena_Gar.Value = NUmDec2(txt_dev_Gar.Value * My.Settings.Prg_Dev_Kurs, 6)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
