' Clears the Fin_Stav rows for a chosen month, year and type, then runs further processing and
' closes the form. A failed delete is recorded in a shared flag, and the Continue click handler
' checks that flag before doing anything else. Enter moves focus like Tab except on the two
' buttons.
Partial Public Class Mat_EX_Mesecna_Faktura_Fin_Par
    Inherits System.Windows.Forms.Form

    Dim newfid As String
    Private _delete_Fin_Stavki_failed As Boolean
#Region "delete from -> Fin_Stav"
    ''' <summary>
    ''' Any error is shown in a message box and recorded, so the click handler stops before rebuilding.
    ''' </summary>
    Sub _delete_Fin_Stavki(ByVal meseci As Integer, ByVal godina As Integer, ByVal tipdok As Integer)
        Dim strSQL As String = " DELETE FROM Fin_Stav  WHERE Fin_Stav_Mesec=@Fin_Stav_Mesec AND Fin_Stav_Godina=@Fin_Stav_Godina AND Fin_Stav_tip_nal_ID=@Fin_Stav_tip_nal_ID"
        Dim _MySqlCommand As New MySql.Data.MySqlClient.MySqlCommand
        ' Reset on every call so a failure from an earlier click cannot block a later attempt.
        _delete_Fin_Stavki_failed = False
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With _MySqlCommand
                .CommandText = strSQL
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_Mesec", meseci)
                .Parameters.AddWithValue("@Fin_Stav_Godina", godina)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipdok)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            ' Read by btn_prodolzi_Click right after this call.
            _delete_Fin_Stavki_failed = True
            MsgBox(ex.ToString)
        End Try
    End Sub
#End Region
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' With either button focused, Enter is not turned into Tab.
        If btn_prodolzi.Focused Or btn_otkazi.Focused Then


            'do nothing ...'

        ElseIf keyData = Keys.Enter Then

            ' Returning True marks Enter as handled, so it only moves focus.
            System.Windows.Forms.SendKeys.Send("{Tab}")
            Return True

        End If

    End Function

    Private Sub btn_prodolzi_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click

        ' If the delete fails, the remaining steps and closing the form are skipped.
        _delete_Fin_Stavki(Par_Mesec, Par_Godina, 146)
        If _delete_Fin_Stavki_failed Then Exit Sub
        _MeriTeDhenat()
        Funkcionet_Perbashketa.PrgTemp_KnigStavki(newfid)
        Me.Close()
    End Sub
End Class
