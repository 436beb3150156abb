Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the cooperants (kat_koop) whose purchases Kooperant_main enters, for adding, changing and removing rows in
''' the grid; Snimi writes the changes back (MySqlCommandBuilder, parameterised). The main window's cooperants button
''' (RadButtonElement105) opens this list, and Откуп opens the purchases (Kooperant_main), which nothing else starts;
''' Kooperant_main hides Откуп when it opens this list itself.
''' </summary>
Partial Public Class Mat_Kat_KooperantKat
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_KooperantKat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Klient_ID, Klient_Emri, Klient_Mbiemri, Klient_Emri_MK, Klient_Mbiemri_MK, Klient_Vendi, Klient_Vendi_MK, Klient_Opshtina, Klient_Linija, Klient_NrTatimor, Klient_ZiroLlog1, Klient_delete FROM kat_koop ORDER BY Klient_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
            ' a row added in the grid gets the table's defaults ('' and 0): Kooperant_main lists only rows whose fields
            ' are not NULL (LIKE on place, municipality and line, Klient_delete = 0)
            For Each C As DataColumn In DT.Columns
                If C.ColumnName <> "Klient_ID" Then C.DefaultValue = If(C.DataType Is GetType(String), CObj(""), CObj(0))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Klient_ID").HeaderText = "Шифра"
        DG.Columns("Klient_Emri").HeaderText = "Име"
        DG.Columns("Klient_Mbiemri").HeaderText = "Презиме"
        DG.Columns("Klient_Emri_MK").HeaderText = "Име МК"
        DG.Columns("Klient_Mbiemri_MK").HeaderText = "Презиме МК"
        DG.Columns("Klient_Vendi").HeaderText = "Место"
        DG.Columns("Klient_Vendi_MK").HeaderText = "Место МК"
        DG.Columns("Klient_Opshtina").HeaderText = "Општина"
        DG.Columns("Klient_Linija").HeaderText = "Линија"
        DG.Columns("Klient_NrTatimor").HeaderText = "ЕМБГ"
        DG.Columns("Klient_ZiroLlog1").HeaderText = "Жиро сметка"
        DG.Columns("Klient_delete").HeaderText = "Избришан"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Klient_Emri is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Klient_Emri")) OrElse Trim(R("Klient_Emri").ToString) = "") Then
                MsgBox("Ве молиме напишете име на кооперантот.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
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

    Private Sub btn_Otkup_Click(sender As Object, e As EventArgs) Handles btn_Otkup.Click
        Dim F1 As Kooperant_main = New Kooperant_main
        F1.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
