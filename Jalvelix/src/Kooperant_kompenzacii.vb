' Loads the filtered rows into a table bound to the grid and writes edits back through the same
' adapter that filled it. Mbush rebuilds the adapter and the table on every call, and Snimi relies
' on both, so Snimi works only after a load. The Par_ values must be set before the form is shown,
' because Mbush reads them both for the query filter and for the defaults of new rows.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists one cooperant's deductions (kat_kompenzim) for the year, month and article that Kooperant_main chose, for
''' adding, changing and removing rows; a new row takes the cooperant, year, month and article. Snimi writes the
''' changes back (MySqlCommandBuilder, parameterised); Kooperant_main reloads its totals when the window closes.
''' </summary>
Partial Public Class Kooperant_kompenzacii
    Inherits System.Windows.Forms.Form

    Public Property Par_Godina As Integer
    Public Property Par_Mesec As Integer
    Public Property Par_Artikal As String
    Public Property Par_KlientID As Integer

    ''' <summary>
    ''' Shared by Mbush and Snimi; each call to Mbush replaces both.
    ''' </summary>
    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Kooperant_kompenzacii_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Kompenzim_ID, Kompenzim_Data, Kompenzim_Shkaku, Kompenzim_Vlera, Kompenzim_KlientID, Kompenzim_Viti, Kompenzim_Muaji, Kompenzim_Art FROM kat_kompenzim " &
                                      "WHERE Kompenzim_KlientID = @KlientID AND Kompenzim_Viti = @Viti AND Kompenzim_Muaji = @Muaji AND Kompenzim_Art = @Art ORDER BY Kompenzim_Data, Kompenzim_ID", My.Settings.DBConnStr)
            DA.SelectCommand.Parameters.AddWithValue("@KlientID", Par_KlientID)
            DA.SelectCommand.Parameters.AddWithValue("@Viti", Par_Godina)
            DA.SelectCommand.Parameters.AddWithValue("@Muaji", Par_Mesec)
            DA.SelectCommand.Parameters.AddWithValue("@Art", Par_Artikal)
            ' The builder attaches to DA, so DA.Update can generate insert, update and delete
            ' commands from this select, which includes the Kompenzim_ID key.
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        ' A failed fill leaves the table with no columns, so the defaults and the grid setup are
        ' skipped and the grid shows nothing.
        If DT.Columns.Count > 0 Then
            DT.Columns("Kompenzim_KlientID").DefaultValue = Par_KlientID
            DT.Columns("Kompenzim_Viti").DefaultValue = Par_Godina
            DT.Columns("Kompenzim_Muaji").DefaultValue = Par_Mesec
            DT.Columns("Kompenzim_Art").DefaultValue = Par_Artikal
            DT.Columns("Kompenzim_Data").DefaultValue = Now.Date
        End If
        DG.DataSource = DT
        If DG.Columns.Count > 0 Then
            For Each Kol As String In {"Kompenzim_ID", "Kompenzim_KlientID", "Kompenzim_Viti", "Kompenzim_Muaji", "Kompenzim_Art"}
                DG.Columns(Kol).Visible = False
            Next
            DG.Columns("Kompenzim_Data").HeaderText = "Датум"
            DG.Columns("Kompenzim_Shkaku").HeaderText = "Образложение"
            DG.Columns("Kompenzim_Vlera").HeaderText = "Износ"
        End If
    End Sub

    ''' <summary>Writes the grid's changes. A row without a reason or with no amount is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        ' Commits a cell that is still being edited into DT, so both the checks and the write see
        ' it.
        DG.EndEdit()
        For Each R As DataRow In DT.Rows
            ' Deleted rows are skipped because their values can no longer be read. A zero amount
            ' passes; only an empty amount is refused.
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Kompenzim_Shkaku")) OrElse Trim(R("Kompenzim_Shkaku").ToString) = "" OrElse IsDBNull(R("Kompenzim_Vlera"))) Then
                MsgBox("Ве молиме напишете образложение и износ.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Return False
            End If
        Next
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Return False
        End Try
        ' Reloading brings in the ids the database gave to new rows.
        Mbush()
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        Snimi()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        ' Closes without calling Snimi, so unsaved grid edits are not written.
        Me.Close()
    End Sub

End Class
