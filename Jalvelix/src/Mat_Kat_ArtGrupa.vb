Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the article groups (artgrup) that Mat_Kat_Art_NewPar and the stock reports offer, for adding, changing and
''' removing rows in the grid; Snimi writes the changes back (MySqlCommandBuilder, parameterised). The group number
''' is given by the database.
''' </summary>
Partial Public Class Mat_Kat_ArtGrupa
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_ArtGrupa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT ArtGrup_ID, ArtGrup_Emri, ArtGrup_MK, ArtGrup_SQ, ArtGrup_EN, ArtGrup_DE, ArtGrup_Posto, ArtGrup_Kampanja, ArtGrup_Od, ArtGrup_Do, ArtGrup_Shkronja FROM artgrup ORDER BY ArtGrup_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("ArtGrup_ID").HeaderText = "Шифра"
        DG.Columns("ArtGrup_Emri").HeaderText = "Назив"
        DG.Columns("ArtGrup_MK").HeaderText = "Назив МК"
        DG.Columns("ArtGrup_SQ").HeaderText = "Назив SQ"
        DG.Columns("ArtGrup_EN").HeaderText = "Назив EN"
        DG.Columns("ArtGrup_DE").HeaderText = "Назив DE"
        DG.Columns("ArtGrup_Posto").HeaderText = "Попуст %"
        DG.Columns("ArtGrup_Kampanja").HeaderText = "Кампања"
        DG.Columns("ArtGrup_Od").HeaderText = "Од"
        DG.Columns("ArtGrup_Do").HeaderText = "До"
        DG.Columns("ArtGrup_Shkronja").HeaderText = "Буква"
    End Sub

    ''' <summary>Writes the grid's changes. A row without ArtGrup_Emri is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("ArtGrup_Emri")) OrElse Trim(R("ArtGrup_Emri").ToString) = "") Then
                MsgBox("Ве молиме напишете назив на групата.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Return False
            End If
        Next
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Return False
        End Try
        Mbush()
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        Snimi()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
