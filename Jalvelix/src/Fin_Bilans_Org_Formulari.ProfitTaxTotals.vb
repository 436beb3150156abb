Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The profit-tax block (dNN) and the account pickers (c6NN) of the organisations' statements
''' read these, as Fin_Bilans_ORG_DB computes the same form.
''' </summary>
Partial Public Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The activity pickers and the account pickers c612 ... c639, each with the accounts that the
    ''' label on its line names (407д, 414д, ... 750д); choosing one fills the line from the books.
    ''' </summary>
    Private Sub Fin_Bilans_Org_Formulari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SPD_Mbushformat()
        For Each kv In New Dictionary(Of String, String) From {
                {"612", "407"}, {"613", "407"}, {"614", "408"}, {"615", "414"}, {"616", "414"}, {"617", "414"}, {"618", "414"},
                {"619", "414"}, {"620", "417"}, {"621", "417"}, {"622", "450"}, {"623", "451"}, {"624", "455"}, {"625", "460"},
                {"626", "460"}, {"627", "460"}, {"628", "461"}, {"629", "461"}, {"630", "461"}, {"633", "730"}, {"634", "730"},
                {"635", "730"}, {"636", "730"}, {"638", "750"}, {"639", "750"}}
            mbush_cmb(kv.Value, kv.Key)
        Next
    End Sub

    ''' <summary>
    ''' The year's total of the accounts that start with konto (closing sheet): the debits of an expense account
    ''' (class 4), the credits of a revenue account (class 7), as the closing order 998 leaves their balances at 0.
    ''' </summary>
    Function Shuma(ByVal konto As String) As Double
        Return rumb(ShumaPTS(konto, If(konto.StartsWith("7"), "VP", "VD")))
    End Function

    ''' <summary>Asset (debit) balance of the accounts that start with konto.</summary>
    Function ShumaA(ByVal konto As String) As Double
        Return rumb(ShumaPTS(konto, "SD"))
    End Function

    Function SumDB01() As Double

        ' d01 is the total of d02 through d26.
        Return d02.Value + d03.Value + d04.Value + d05.Value + d06.Value + d07.Value + d08.Value + d09.Value + d10.Value + d11.Value + d12.Value + d13.Value + d14.Value + d15.Value + d16.Value + d17.Value + d18.Value + d19.Value + d20.Value + d21.Value + d22.Value + d23.Value + d24.Value + d25.Value + d26.Value

    End Function
    Function SumDB44() As Double
        If DOB_ZAGUBA = "D" Then
            Return shuma_DobPob()
        Else
            Return 0

        End If


    End Function
    Function SumDB45() As Double
        If DOB_ZAGUBA = "Z" Then
            Return shuma_DobPob()
        Else
            Return 0

        End If


    End Function
    Function SumDB43() As Double
        ' Only a negative difference is kept. Example: d01 = 100 and d27 = 150 gives -50; d01 =
        ' 150 and d27 = 100 gives 0.
        If (d01.Value - d27.Value) < 0 Then
            Return d01.Value - d27.Value
        Else
            Return 0
        End If

    End Function
    Function SumDB28() As Double

        ' Only a positive difference is kept. SumDB43 takes the negative case separately.
        If (d01.Value - d27.Value) > 0 Then
            Return d01.Value - d27.Value
        Else
            Return 0
        End If

    End Function
    Function SumDB30() As Double

        Return d28.Value - d29.Value

    End Function
    Function SumDB31() As Double

        ' Example: d30 = 12345 with Bilans_Danok_na_Dobivka = 10 gives 1234.5 before rumb.
        Return rumb(d30.Value * Bilans_Danok_na_Dobivka / 100)

    End Function
    Function SumDB34() As Double

        Return d31.Value - d32.Value - d33.Value

    End Function
    Function SumDB37() As Double

        Return d34.Value - d35.Value - d36.Value

    End Function

    ''' <summary>
    ''' Reads the account-8 lines of journal type 998, number 998. It sets DOB_ZAGUBA as a side
    ''' effect, and SumDB44/SumDB45 test that flag before calling here, so this must run first.
    ''' </summary>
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
        Try
        conn.Open()
        cmd = New MySqlCommand

        sqlDtSe.Clear()
        Fin_bilansDa = New MySqlDataAdapter(stavakeenda, conn)
        Fin_bilansDa.Fill(sqlDtSe, "fin_bilans")
        Finally
        conn.Close()
        End Try


        If sqlDtSe.Tables(0).Rows.Count > 0 Then

            ' If several rows carry the same account, the last nonzero value wins. DOBIEN comes
            ' from the Pobaruva column of 800000, ZAGUBA from the Dolzi column of 890000.
            For i = 0 To sqlDtSe.Tables(0).Rows.Count - 1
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
        ' Profit wins when both values are positive. If neither is positive the result is 0 and
        ' DOB_ZAGUBA keeps whatever value it had before.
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

    'Закл. Лист
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        Dim Zaklucen As New Fin_Zaklucen_List_par
        Zaklucen.ShowDialog()
    End Sub

End Class
