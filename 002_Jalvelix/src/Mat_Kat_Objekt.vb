Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The ObveLix buildings (kat_objekt): the code that monthly invoices and the debtor lists carry
''' (mat_clean_fakt_Zgrada, dolz_Zgrada), with description, address and place, edited in the grid.
''' </summary>
Partial Public Class Mat_Kat_Objekt
    Inherits System.Windows.Forms.Form

    Dim DT As New DataTable
    Dim dataAdapter As MySqlDataAdapter

    Private Sub Mat_Kat_Objekt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mbush_DG()
    End Sub

    ''' <summary>
    ''' Reads the catalogue into the grid; rows added, changed or deleted there are written back by
    ''' Save through the adapter's own INSERT, UPDATE and DELETE.
    ''' </summary>
    Sub mbush_DG()
        DT = New DataTable
        Try
            dataAdapter = New MySqlDataAdapter("SELECT Objekt_ID, Objekt_Konto, Objekt_Opis, Objekt_Adresa, Objekt_Mesto FROM kat_objekt ORDER BY Objekt_Konto", My.Settings.DBConnStr)
            Dim builder As New MySqlCommandBuilder(dataAdapter)
            dataAdapter.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.DataSource = DT
        DG.Columns("Objekt_ID").HeaderText = "ID"
        DG.Columns("Objekt_Konto").HeaderText = "Шифра"
        DG.Columns("Objekt_Opis").HeaderText = "Објект"
        DG.Columns("Objekt_Adresa").HeaderText = "Адреса"
        DG.Columns("Objekt_Mesto").HeaderText = "Место"
        DG.Columns(0).ReadOnly = True
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each r As DataRow In DT.Rows
            If r.RowState <> DataRowState.Deleted AndAlso (IsDBNull(r("Objekt_Konto")) OrElse CStr(r("Objekt_Konto")).Trim = "") Then
                MsgBox("Внесете ја шифрата на објектот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Exit Sub
            End If
        Next
        Try
            dataAdapter.Update(DT)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_DG()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
