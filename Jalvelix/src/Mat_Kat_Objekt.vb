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
        Nov_Red_Kopce(DG, btn_exit)
        mbush_DG()
    End Sub

    ''' <summary>
    ''' Reads the catalogue into the grid (again into the same table once it is bound); rows added,
    ''' changed or deleted there are written back by Save through the adapter's own INSERT, UPDATE and
    ''' DELETE.
    ''' </summary>
    Sub mbush_DG()
        Try
            If dataAdapter Is Nothing Then
                dataAdapter = New MySqlDataAdapter("SELECT Objekt_ID, Objekt_Konto, Objekt_Opis, Objekt_Adresa, Objekt_Mesto FROM kat_objekt ORDER BY Objekt_Konto", My.Settings.DBConnStr)
                Dim builder As New MySqlCommandBuilder(dataAdapter)
                dataAdapter.Fill(DT)
                DG.DataSource = DT
            Else
                DG.CurrentCell = Nothing
                DT.Clear()
                dataAdapter.Fill(DT)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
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
        ' A row added with Нов and left empty is not an entry: it is neither checked nor saved.
        Dim promeni As DataRow() = DT.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted).
            Where(Function(r) Not (r.RowState = DataRowState.Added AndAlso r.ItemArray.Skip(1).All(Function(v) IsDBNull(v) OrElse CStr(v).Trim = ""))).ToArray()
        For Each r As DataRow In promeni
            If r.RowState <> DataRowState.Deleted AndAlso (IsDBNull(r("Objekt_Konto")) OrElse CStr(r("Objekt_Konto")).Trim = "") Then
                MsgBox("Внесете ја шифрата на објектот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Exit Sub
            End If
        Next
        Try
            dataAdapter.Update(promeni)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_DG()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
