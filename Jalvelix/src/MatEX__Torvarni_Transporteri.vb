Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The carriers (kat_trans) that waybills (MatEX__Tovarni_List_Par) name and print: name, address,
''' place, registration plate and telephone, edited in the grid.
''' </summary>
Partial Public Class MatEX__Torvarni_Transporteri
    Inherits System.Windows.Forms.Form

    Dim DT As New DataTable
    Dim dataAdapter As MySqlDataAdapter

    Private Sub MatEX__Torvarni_Transporteri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
                dataAdapter = New MySqlDataAdapter("SELECT Trans_ID, Trans_Ime, Trans_Adresa, Trans_Mesto, Trans_Tablica, Trans_Tel FROM kat_trans ORDER BY Trans_Ime", My.Settings.DBConnStr)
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
        DG.Columns("Trans_ID").HeaderText = "Шифра"
        DG.Columns("Trans_Ime").HeaderText = "Превозник"
        DG.Columns("Trans_Adresa").HeaderText = "Адреса"
        DG.Columns("Trans_Mesto").HeaderText = "Место"
        DG.Columns("Trans_Tablica").HeaderText = "Рег. таблица"
        DG.Columns("Trans_Tel").HeaderText = "Телефон"
        DG.Columns(0).ReadOnly = True
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        ' The grid's empty row for a new entry is not an entry: it is neither checked nor saved.
        Dim promeni As DataRow() = DT.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted).
            Where(Function(r) Not (r.RowState = DataRowState.Added AndAlso r.ItemArray.Skip(1).All(Function(v) IsDBNull(v) OrElse CStr(v).Trim = ""))).ToArray()
        For Each r As DataRow In promeni
            If r.RowState <> DataRowState.Deleted AndAlso (IsDBNull(r("Trans_Ime")) OrElse CStr(r("Trans_Ime")).Trim = "") Then
                MsgBox("Внесете го името на превозникот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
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
