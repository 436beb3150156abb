Option Compare Text

''' <summary>
''' Converts the postings from one set of accounts to another (an old chart of accounts to the new
''' one): each row of the grid moves one old account to its new account, as Par_Promena_Konto
''' does for one. Rows whose new account is not in the chart are refused before anything moves.
''' </summary>
Partial Public Class Par_Konverzija_Konto
    Inherits System.Windows.Forms.Form

    Dim DT As New DataTable

    Private Sub Par_Konverzija_Konto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DT.Columns.Add("Старо конто", GetType(String))
        DT.Columns.Add("Ново конто", GetType(String))
        DG.DataSource = DT
    End Sub

    Private Sub btn_Konvertiraj_Click(sender As Object, e As EventArgs) Handles btn_Konvertiraj.Click
        DG.EndEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState = DataRowState.Deleted Then Continue For
            If Not IsNumeric(NotNull(R(0), "")) OrElse Not IsNumeric(NotNull(R(1), "")) OrElse Not Par_Promena_Konto.Konto_Postoi(R(1).ToString) Then
                MsgBox("Ве молиме напишете валиден Конто број од контен План.  (" & NotNull(R(0), "") & " -> " & NotNull(R(1), "") & ")", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Exit Sub
            End If
        Next
        Dim n As Integer = 0
        Try
            For Each R As DataRow In DT.Rows
                If R.RowState = DataRowState.Deleted Then Continue For
                n += Par_Promena_Konto.Promeni_Konto(R(0).ToString, R(1).ToString, "")
            Next
            MsgBox("Променети ставки : " & n, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
