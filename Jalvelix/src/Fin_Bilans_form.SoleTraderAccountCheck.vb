' Makes sure an analytic account row exists in the konplan_anal table, inserting a fixed
' Macedonian account name for a known set of account numbers when it is missing; two button
' handlers open the Fin_Bilans_Marza_Sub dialog. The account check reads first and writes second
' on one connection, which is opened and closed around each step. Option Compare Text makes string
' comparisons case-insensitive, including the Select Case on the account number.
Option Compare Text
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Telerik.Reporting
Imports Infragistics.Win.Draw
Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    'КОНТРОЛА на Аналитики во КОНТО ПЛАНОТ 
    Public Sub kontrolokonto_S(ByVal konto As String)

        ' The account number goes in as a parameter, so the lookup matches exactly the text given,
        ' for example "491000".
        Dim SQLSLEKTO As String = " SELECT konplan_anal.Anal_konto FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto "

        Dim cmd As MySqlCommand
        ' The same connection serves the lookup and the insert, and Using disposes it even if
        ' either step throws.
        Using con As New MySqlConnection(My.Settings.DBConnStr)
        Dim adp As MySqlDataAdapter
        Dim ds As DataSet = New DataSet

        con.Open()
        cmd = New MySqlCommand
        ds.Clear()
        adp = New MySqlDataAdapter(SQLSLEKTO, con)
        adp.SelectCommand.Parameters.AddWithValue("@konto", konto)
        ' Fill puts the rows into the first table of the DataSet, which the count check below
        ' reads as Tables(0).
        adp.Fill(ds, "konplan_anal")
        con.Close()

        ' An empty result means the account is absent. When a row already exists nothing is
        ' written, so repeated calls add at most one row per account.
        If ds.Tables(0).Rows.Count = 0 Then
            ' Only these twelve account numbers have an insert text, and each writes its number
            ' and name as literals.
            Select Case konto

                Case "491000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('491000','Распоред на општи трошоци за пресметка на вредноста на добра (производи) и услуги')"
                Case "700000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('700000','Расходи врз основа на продадени добра (производи) и услуги')"
                Case "669001"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('669001','Разлика во цени на стоките')"
                Case "701001"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('701001','Набавна вредност на продадени добра (стоки)')"
                Case "790000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('790000','Разлика на приходи и расходи од вкупното работење')"
                Case "800000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('800000','Добивка пред оданочување')"
                Case "801000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('801000','Загуба пред оданочување')"
                Case "600000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('600000','Производство (изградба) во тек')"
                Case "630001"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630001','Производи на залиха')"
                Case "639000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('639000','Отстапување од стандардните (плански) цени на производите')"
                Case "951000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('951000','Добивка за финансиска Година')"
                Case "961000"
                    SQLSLEKTO = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('961000','Загуба за тековната година')"

            End Select

            Dim cmd1 As New MySqlCommand
            con.Open()
            With cmd1
                .CommandText = SQLSLEKTO
                .Connection = con
                ' The @konto parameter is added here, but the insert texts above carry the account
                ' number as a literal.
                .Parameters.AddWithValue("@konto", konto)
                .ExecuteNonQuery()
            End With
            con.Close()
        End If
        End Using

    End Sub

    

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' The dialog is shown modally, and End Using disposes it once it closes.
        Using Fin_Bilans_Marza_Sub_form As New Fin_Bilans_Marza_Sub
        Fin_Bilans_Marza_Sub_form.ShowDialog()
        End Using
    End Sub

    
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        ' Behaves the same as Button1_Click: the dialog is shown modally and then disposed.
        Using Fin_Bilans_Marza_Sub_form As New Fin_Bilans_Marza_Sub
        Fin_Bilans_Marza_Sub_form.ShowDialog()
        End Using
    End Sub
End Class
