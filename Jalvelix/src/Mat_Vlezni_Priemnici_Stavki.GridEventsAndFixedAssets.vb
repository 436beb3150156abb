' Reacts to edits, keys and row changes on the DG item grid of a receiving form, and opens the
' article and fixed-asset dialogs for the selected row. When a cell finishes editing, its column
' index decides which lookup and which Matematika_DDVMK_* recalculation runs, and the totals are
' always refreshed afterwards. Columns are addressed by fixed index throughout, with column 1
' holding the internal number, column 2 the name and column 0 the row number. The shared AABrowse
' field carries a lookup result between the Nuk_Egziston helpers and ArtID_Kerko.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports BarcodeLib.Barcode.ISO

Imports System.Data
Imports Telerik.Reporting
Imports Telerik.ReportViewer
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports System.Management
Imports System.Globalization.JapaneseCalendar
Imports System.Globalization.CultureInfo
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.DataRow
Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

#Region " DG specifikacii "

    Private Sub DG_CellEndEdit1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim SelectedRowIndex As Integer = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex
            Case Is = 0
                'Redni br 
            Case Is = 1
                'Kolona, Interen Broj 
                AABrowse = ""
                Dim lookup_InternID As String = DG.Item(1, DG.CurrentRow.Index).Value
                ' A numeric entry is treated as an internal number and passed through GenerateID
                ' before the lookup, while any other text is searched as an article name.
                If IsNumeric(lookup_InternID) = True Then
                    lookup_InternID = GenerateID(lookup_InternID)
                    Art_ID_Nuk_Egziston(lookup_InternID)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()


                Else
                    Art_Emri_Nuk_Egziston(lookup_InternID)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()

                End If

            Case Is = 2
                'Kolona, Emri na artilul 
                AABrowse = ""
                Dim lookup_Name As String = DG.Item(2, DG.CurrentRow.Index).Value
                ' A purely numeric value typed into the name column does nothing, so only text
                ' starts a name search.
                If IsNumeric(lookup_Name) = True Then

                Else
                    Art_Emri_Nuk_Egziston(lookup_Name)

                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4()
                End If


            Case Is = 3
                'Kolona, Kolicina 
            Case Is = 4

                'Kolona, koef
                Matematika_DDVMK_4()
            Case Is = 5

                'Kolona, Nabavna cena
                Matematika_DDVMK_5()
                ' When Prg_Odluka_NabCeni is 3, plan prices are recomputed after every
                ' price-related column is edited, and the same check follows each of the price
                ' cases below.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()


            Case Is = 6

                'Kolona, Rabat %
                Matematika_DDVMK_6()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()

            Case Is = 7

                'Kolona, Vkupno nabavna cena
                Matematika_DDVMK_7()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()


            Case Is = 8
                'Kolona, VPD

            Case Is = 9
                'Kolona, Trosoci od nabavka

            Case Is = 10
                'Kolona, Akciz

            Case Is = 11
                'Kolona, Carina

            Case Is = 12

                'Kolona, Vkupna nabavna cena 
                Matematika_DDVMK_12()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()


            Case Is = 13
                'Kolona, Slobodno

                'Marza
            Case Is = 17

                Matematika_DDVMK_17()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()


            Case Is = 19
                'Prodazna cena
                Matematika_DDVMK_19()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()

            Case Is = 33
                'Angro cena 3
                Matematika_DDVMK_33()
                If My.Settings.Prg_Odluka_NabCeni = 3 Then Matematika_PlanCeni()


        End Select
        ' This runs for every column, including those with no case branch, so the document totals
        ' always follow the last edit.
        mat_Shumat_Gjithsej()
    End Sub
    ''' <summary>
    ''' Regroups the current row only when its internal number is numeric and exactly six characters
    ''' long: "100234" triggers Grup_Art_Change, while "12345" does not.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) = True Then
                Dim lookup_vrednost As String = DG.Item(1, DG.CurrentRow.Index).Value
                If lookup_vrednost.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode

                    ' Delete removes the current row, then recalculates and refreshes the totals.
                    ' The Rows.Count check above keeps this from running on an empty grid.
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        Matematika_DDVMK_4()
                        mat_Shumat_Gjithsej()
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Renumbers column 0 from 1 on every row entry, so after deleting the second of four rows the
    ''' remaining rows read 1, 2, 3.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Opens the article editor for the current row's article, then reloads that row from the
    ''' database while keeping the user's entries in columns 4 and 6.
    ''' </summary>
    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click


        If DG.RowCount > 0 Then

            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) = True Then

                Dim con_dt As String = My.Settings.DBConnStr

                Dim cn_dt As New MySqlConnection(con_dt)
                Dim dt_dt As New DataTable
                Dim da_dt As MySql.Data.MySqlClient.MySqlDataAdapter
                Try
                cn_dt.Open()
                dt_dt.Clear()
                ' The internal number is passed as a parameter to find the matching Art_ID.
                Dim sQuery_dt As String = "SELECT Art_ID FROM art WHERE Art_NrIntern = @Art_NrIntern;"

                Dim Cmd_dt As New MySqlCommand
                da_dt = New MySqlDataAdapter(sQuery_dt, cn_dt)
                da_dt.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", CStr(DG.Item(1, DG.CurrentRow.Index).Value))
                da_dt.Fill(dt_dt)

                Finally
                cn_dt.Close()
                End Try
                ' Columns 4 and 6 are saved here because ArtID_Kerko refills the row, and they are
                ' written back afterwards.
                Dim kol As Double = 1
                Dim vkp As Double = 0
                Dim id As String
                id = DG.Item(1, DG.CurrentRow.Index).Value

                kol = DG.Item(4, DG.CurrentRow.Index).Value
                vkp = DG.Item(6, DG.CurrentRow.Index).Value

                ' The editor opens only on exactly one match. With zero or several matches the
                ' dialog is skipped, but the row is still reloaded and recalculated.
                If dt_dt.Rows.Count = 1 Then
                    Dim New_Vnes_Dokuments = New Mat_Kat_Art_NewPar
                    New_Vnes_Dokuments.Lloj_Forme = "Update"
                    New_Vnes_Dokuments.Art_ID = dt_dt.Rows(0).Item(0)
                    New_Vnes_Dokuments.ShowDialog()
                End If

                ArtID_Kerko(id)
                DG.Item(4, DG.CurrentRow.Index).Value = kol
                DG.Item(6, DG.CurrentRow.Index).Value = vkp

                Matematika_DDVMK_4()
                mat_Shumat_Gjithsej()
            End If
        End If
    End Sub
    Private Sub btn_Osnsred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Osnsred.Click
        dodadi_Osn()
    End Sub
    ''' <summary>
    ''' Opens a new fixed-asset entry prefilled from the current row and the document header. It
    ''' only runs when the row's internal number is numeric.
    ''' </summary>
    Public Sub dodadi_Osn()
        If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) = True Then
            Dim new_osn_sredstvo = New Jalvelix.Fin_Kat_OsnSred_Par
            new_osn_sredstvo.Par_Lloj_Forme = "Insert"
            new_osn_sredstvo.cmb_konto.Value = txt_PR1_konto.Text
            new_osn_sredstvo.cmb_Dobavuvac.Value = txt_Dob_Emri.Text
            ' The depreciation group is preset to a fixed value rather than taken from the row.
            new_osn_sredstvo.cmb_amort_grupa.Value = "430000"
            new_osn_sredstvo.t_int_Br.Text = DG.Item(1, DG.CurrentRow.Index).Value
            new_osn_sredstvo.t_emri.Text = DG.Item(2, DG.CurrentRow.Index).Value
            new_osn_sredstvo.t_brdok.Text = txt_Faktura_BR.Text
            ' The document date is used as both the acquisition date and the date of first use.
            new_osn_sredstvo.t_datanab.Value = cmb_Data.Value
            new_osn_sredstvo.t_dataupot.Value = cmb_Data.Value
            ' Column 12, the total purchase price, becomes the asset's acquisition value.
            new_osn_sredstvo.t_nabvred.Value = DG.Item(12, DG.CurrentRow.Index).Value
            ' The year is set to one before the configured working year.
            new_osn_sredstvo.t_Godina.Value = My.Settings.Prg_Rabotna_Godina - 1
            new_osn_sredstvo.chk_active.Checked = True
            new_osn_sredstvo.ShowDialog()

        End If
    End Sub
#End Region

End Class
