' Computes the profit-tax lines of this form: the tax after reductions comes from d50 and d51.
' shuma_DobPob reads the closing order (type and number 998) postings on class-8 accounts to find
' the year's profit or loss. It also sets the shared DOB_ZAGUBA flag that the "D"/"Z" branches of
' other tax lines test. The buttons close the form or open the closing-sheet parameters.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    ''' <summary>VIII: the tax after the reductions (VI - VII).</summary>
    Function SumDB56() As Double
        Return d50.Value - d51.Value
    End Function

    Function shuma_DobPob() As Double
        Dim stavakeenda As String
        Dim Fin_bilansDa As MySqlDataAdapter
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim sqlDtSe As DataSet
        Dim DOBIEN As Double
        Dim ZAGUBA As Double
        Dim DOBIENZAGUBA As Double

        stavakeenda = " SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva FROM fin_stav WHERE fin_stav.Fin_Stav_tip_nal_ID = 998 AND fin_stav.Fin_Stav_Br_nalog = 998 AND fin_stav.Fin_Stav_KonPlan_Anal_ID LIKE '8%'"
        conn = New MySqlConnection(My.Settings.DBConnStr)
        sqlDtSe = New DataSet()
        conn.Open()
        cmd = New MySqlCommand

        sqlDtSe.Clear()
        Fin_bilansDa = New MySqlDataAdapter(stavakeenda, conn)
        Fin_bilansDa.Fill(sqlDtSe, "fin_bilans")
        conn.Close()


        If sqlDtSe.Tables(0).Rows.Count > 0 Then

            For i = 0 To sqlDtSe.Tables(0).Rows.Count - 1
                ' If several rows carry the same account, the last nonzero amount found is the one
                ' kept.
                If sqlDtSe.Tables(0).Rows(i).Item(0) = "800000" Then
                    If sqlDtSe.Tables(0).Rows(i).Item(2) <> 0 Then
                        DOBIEN = sqlDtSe.Tables(0).Rows(i).Item(2)
                    End If
                End If

            Next
            For i = 0 To sqlDtSe.Tables(0).Rows.Count - 1
                If sqlDtSe.Tables(0).Rows(i).Item(0) = "890000" Then
                    If sqlDtSe.Tables(0).Rows(i).Item(1) <> 0 Then
                        ZAGUBA = sqlDtSe.Tables(0).Rows(i).Item(1)
                    End If
                End If

            Next


        End If
        ' Profit wins if both are positive; when neither is, DOB_ZAGUBA keeps its previous value
        ' and 0 is returned. Example: credit 1500 on 800000 gives "D" and 1500.
        If DOBIEN > 0 Then
            DOB_ZAGUBA = "D"
            Return DOBIEN

        ElseIf ZAGUBA > 0 Then
            DOB_ZAGUBA = "Z"
            Return ZAGUBA

        Else
            Return DOBIENZAGUBA
        End If


    End Function

    'ИЗЛЕЗ
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        Me.Close()
    End Sub

    'Закл. Лист
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        ' Opens modally; this form's fields are not refilled afterwards.
        Dim Zaklucen As New Fin_Zaklucen_List_par
        Zaklucen.ShowDialog()
    End Sub

End Class
