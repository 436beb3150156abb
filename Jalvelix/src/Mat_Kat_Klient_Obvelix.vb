Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The ObveLix edition's clients (klient, customers): account, name, street, place, tax number,
''' giro account, telephone and e-mail, edited in the grid; new rows are customers (Klient_KD "K").
''' </summary>
Partial Public Class Mat_Kat_Klient_Obvelix
    Inherits System.Windows.Forms.Form

    Dim DT As New DataTable
    Dim dataAdapter As MySqlDataAdapter

    Private Sub Mat_Kat_Klient_Obvelix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
                dataAdapter = New MySqlDataAdapter("SELECT Klient_ID, Klient_Konto_Sub, Klient_Emri, Klient_Rruga, Klient_RrugaNr, Klient_Vendi, Klient_NrTatimor, Klient_ZiroLlog1, Klient_Tel, Klient_Email, Klient_KD FROM klient WHERE Klient_KD = 'K' ORDER BY Klient_Emri", My.Settings.DBConnStr)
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
        DG.Columns("Klient_ID").HeaderText = "ID"
        DG.Columns("Klient_Konto_Sub").HeaderText = "Конто"
        DG.Columns("Klient_Emri").HeaderText = "Име"
        DG.Columns("Klient_Rruga").HeaderText = "Улица"
        DG.Columns("Klient_RrugaNr").HeaderText = "Бр."
        DG.Columns("Klient_Vendi").HeaderText = "Место"
        DG.Columns("Klient_NrTatimor").HeaderText = "ЕДБ"
        DG.Columns("Klient_ZiroLlog1").HeaderText = "Жиро сметка"
        DG.Columns("Klient_Tel").HeaderText = "Телефон"
        DG.Columns("Klient_Email").HeaderText = "E-mail"
        DG.Columns("Klient_KD").HeaderText = "К/Д"
        DG.Columns(0).ReadOnly = True
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        ' A row added with Нов and left empty is not an entry: it is neither checked nor saved.
        Dim promeni As DataRow() = DT.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted).
            Where(Function(r) Not (r.RowState = DataRowState.Added AndAlso r.ItemArray.Skip(1).All(Function(v) IsDBNull(v) OrElse CStr(v).Trim = ""))).ToArray()
        For Each r As DataRow In promeni
            If r.RowState = DataRowState.Added AndAlso IsDBNull(r("Klient_KD")) Then r("Klient_KD") = "K"
        Next
        For Each r As DataRow In promeni
            If r.RowState <> DataRowState.Deleted AndAlso (IsDBNull(r("Klient_Emri")) OrElse CStr(r("Klient_Emri")).Trim = "") Then
                MsgBox("Внесете го името на клиентот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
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
