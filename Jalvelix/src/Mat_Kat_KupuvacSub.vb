' Loads every klient_sub row into one DataTable bound to DG and writes the grid's added, changed
' and deleted rows back through the adapter that filled it. Mbush replaces both DA and DT, so
' Snimi updates through the adapter from the latest load. After a successful Update, Snimi calls
' Mbush again.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the customers' sub-accounts (klient_sub) that the sales documents name, for adding, changing and removing
''' rows in the grid; Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Mat_Kat_KupuvacSub
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paired with a MySqlCommandBuilder in Mbush, which derives the INSERT, UPDATE and DELETE from
    ''' the SELECT. The builder needs a key column among the selected ones to build UPDATE and
    ''' DELETE.
    ''' </summary>
    Dim DA As MySqlDataAdapter
    ''' <summary>
    ''' Update reads each row's state here (Added, Modified, Deleted) to pick which command to run.
    ''' </summary>
    Dim DT As DataTable

    Private Sub Mat_Kat_KupuvacSub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        ' A new table on each load, so after a save no old row states are left. If Fill throws,
        ' the empty table is still bound.
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT KlientSub_ID, KlientSub_Emri, KlientSub_Vendi, KlientSub_Rruga, KlientSub_Tel, KlientSub_PersonKontakt, KlientSub_PersonKontaktTel, KlientSub_Email, KlientSub_Pershkrim FROM klient_sub ORDER BY KlientSub_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("KlientSub_ID").HeaderText = "Шифра"
        DG.Columns("KlientSub_Emri").HeaderText = "Назив"
        DG.Columns("KlientSub_Vendi").HeaderText = "Место"
        DG.Columns("KlientSub_Rruga").HeaderText = "Адреса"
        DG.Columns("KlientSub_Tel").HeaderText = "Телефон"
        DG.Columns("KlientSub_PersonKontakt").HeaderText = "Лице за контакт"
        DG.Columns("KlientSub_PersonKontaktTel").HeaderText = "Телефон на лицето"
        DG.Columns("KlientSub_Email").HeaderText = "E-mail"
        DG.Columns("KlientSub_Pershkrim").HeaderText = "Опис"
    End Sub

    ''' <summary>Writes the grid's changes. A row without KlientSub_Emri is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        ' These two lines commit the cell being typed in and the current row's pending edit into
        ' DT. Without them the last edit has no row state yet, and Update misses it.
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        ' Every row is checked before anything is sent. For example, three new rows with the
        ' second one unnamed means none of them is written. Deleted rows are skipped because their
        ' current values cannot be read.
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("KlientSub_Emri")) OrElse Trim(R("KlientSub_Emri").ToString) = "") Then
                MsgBox("Ве молиме напишете назив.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Return False
            End If
        Next
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Return False
        End Try
        ' Reloads so the grid shows what the database now holds, in KlientSub_ID order.
        Mbush()
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' The result is ignored because Snimi has already shown its own message.
        Snimi()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
