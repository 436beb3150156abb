Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_ORG_DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The SUM columns have no GROUP BY, so MySQL returns one row even when no account matches,
    ''' with NULL sums. That is why the IsDBNull check, not the row count, normally produces the 0.
    ''' </summary>
    Function shuma_G(ByVal grupa As String) As Double
        Dim stavakeenda As String
        Dim Fin_bilansDa As MySqlDataAdapter
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim sqlDtSe As DataSet
        stavakeenda = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @grupa"
        conn = New MySqlConnection(My.Settings.DBConnStr)
        sqlDtSe = New DataSet()
        Try
        conn.Open()
        cmd = New MySqlCommand

        sqlDtSe.Clear()
        Fin_bilansDa = New MySqlDataAdapter(stavakeenda, conn)
        ' The appended % turns the group into a prefix match: "78" matches every account starting
        ' with 78, such as 780 or 7899.
        Fin_bilansDa.SelectCommand.Parameters.AddWithValue("@grupa", grupa & "%")
        Fin_bilansDa.Fill(sqlDtSe, "fin_bilans")
        Finally
        conn.Close()
        End Try


        If sqlDtSe.Tables(0).Rows.Count > 0 Then

            If IsDBNull(sqlDtSe.Tables(0).Rows(0).Item(3)) Then
                Return 0
            Else
                ' Column 3 is the summed Zakl_List_Tek_Pob, so this returns the credit total of
                ' the group.
                Return sqlDtSe.Tables(0).Rows(0).Item(3)


            End If

        Else
            Return 0

        End If

    End Function
    ''' <summary>
    ''' Same query as shuma_G, but it returns column 2, the summed Zakl_List_Tek_Dolzi (debit)
    ''' total. A prefix with no matches gives NULL and so 0.
    ''' </summary>
    Function shuma_Sint(ByVal Sint As String) As Double
        Dim stavakeenda As String
        Dim Fin_bilansDa As MySqlDataAdapter
        Dim conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim sqlDtSe As DataSet
        stavakeenda = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @Sint"
        conn = New MySqlConnection(My.Settings.DBConnStr)
        sqlDtSe = New DataSet()
        Try
        conn.Open()
        cmd = New MySqlCommand

        sqlDtSe.Clear()
        Fin_bilansDa = New MySqlDataAdapter(stavakeenda, conn)
        Fin_bilansDa.SelectCommand.Parameters.AddWithValue("@Sint", Sint & "%")
        Fin_bilansDa.Fill(sqlDtSe, "fin_bilans")
        Finally
        conn.Close()
        End Try


        If sqlDtSe.Tables(0).Rows.Count > 0 Then

            If IsDBNull(sqlDtSe.Tables(0).Rows(0).Item(2)) Then
                Return 0
            Else
                Return sqlDtSe.Tables(0).Rows(0).Item(2)


            End If

        Else
            Return 0

        End If

    End Function
    ''' <summary>
    ''' Runs on load and before each save, so rows from an earlier save do not pile up in
    ''' dan_bilans.
    ''' </summary>
    Sub fshi_DB()
        Dim Upit_SQL As String
        Dim con_n_ As MySqlConnection
        Dim cmd_ As MySqlCommand
        Upit_SQL = "TRUNCATE TABLE dan_bilans;"

        con_n_ = New MySqlConnection(My.Settings.DBConnStr)
        cmd_ = New MySqlCommand

        Try
        con_n_.Open()

        With cmd_
            .CommandText = Upit_SQL
            .Connection = con_n_
            .ExecuteNonQuery()
        End With


        Finally
        con_n_.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reset at the start of each save and set by Incizo_DB on any failed insert. It decides
    ''' whether the form closes.
    ''' </summary>
    Private Incizo_Greska As Boolean
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        ' The table is emptied first so a save leaves one row per AOP 1 to 51. A failed insert
        ' shows a message; the remaining lines are still inserted and the form stays open.
        Incizo_Greska = False
        fshi_DB()

        Call Incizo_DB(1, d01.Value)
        Call Incizo_DB(2, d02.Value)
        Call Incizo_DB(3, d03.Value)
        Call Incizo_DB(4, d04.Value)
        Call Incizo_DB(5, d05.Value)
        Call Incizo_DB(6, d06.Value)
        Call Incizo_DB(7, d07.Value)
        Call Incizo_DB(8, d08.Value)
        Call Incizo_DB(9, d09.Value)
        Call Incizo_DB(10, d10.Value)
        Call Incizo_DB(11, d11.Value)
        Call Incizo_DB(12, d12.Value)
        Call Incizo_DB(13, d13.Value)
        Call Incizo_DB(14, d14.Value)
        Call Incizo_DB(15, d15.Value)
        Call Incizo_DB(16, d16.Value)
        Call Incizo_DB(17, d17.Value)
        Call Incizo_DB(18, d18.Value)
        Call Incizo_DB(19, d19.Value)
        Call Incizo_DB(20, d20.Value)
        Call Incizo_DB(21, d21.Value)
        Call Incizo_DB(22, d22.Value)
        Call Incizo_DB(23, d23.Value)
        Call Incizo_DB(24, d24.Value)
        Call Incizo_DB(25, d25.Value)
        Call Incizo_DB(26, d26.Value)
        Call Incizo_DB(27, d27.Value)
        Call Incizo_DB(28, d28.Value)
        Call Incizo_DB(29, d29.Value)
        Call Incizo_DB(30, d30.Value)
        Call Incizo_DB(31, d31.Value)
        Call Incizo_DB(32, d32.Value)
        Call Incizo_DB(33, d33.Value)
        Call Incizo_DB(34, d34.Value)
        Call Incizo_DB(35, d35.Value)
        Call Incizo_DB(36, d36.Value)
        Call Incizo_DB(37, d37.Value)
        Call Incizo_DB(38, d38.Value)
        Call Incizo_DB(39, d39.Value)
        Call Incizo_DB(40, d40.Value)
        Call Incizo_DB(41, d41.Value)
        Call Incizo_DB(42, d42.Value)
        Call Incizo_DB(43, d43.Value)
        Call Incizo_DB(44, d44.Value)
        Call Incizo_DB(45, d45.Value)
        Call Incizo_DB(46, d46.Value)
        Call Incizo_DB(47, d47.Value)
        Call Incizo_DB(48, d48.Value)
        Call Incizo_DB(49, d49.Value)
        Call Incizo_DB(50, d50.Value)
        Call Incizo_DB(51, d51.Value)

        ' The form stays open after an error so the entered values are not lost.
        If Incizo_Greska Then Exit Sub
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens its own connection for each line. Errors are shown to the user and not rethrown; a
    ''' failure sets Incizo_Greska for the caller.
    ''' </summary>
    Sub Incizo_DB(ByVal aop As Integer, ByVal vlera As Double)
        Dim Upit_SQL As String
        Dim con_n_ As MySqlConnection
        Dim cmd_ As MySqlCommand

        con_n_ = New MySqlConnection(My.Settings.DBConnStr)
        Try

            ' One parameterised row per AOP number, with the value as a Double.
            Upit_SQL = "INSERT INTO dan_bilans (DB_AOP, DB_Vlera ) VALUES ( @DB_AOP, @DB_Vlera ) "
            cmd_ = New MySqlCommand
            con_n_.Open()

            With cmd_
                .CommandText = Upit_SQL
                .Connection = con_n_
                .Parameters.AddWithValue("@DB_AOP", aop)
                .Parameters.AddWithValue("@DB_Vlera", vlera)
                .ExecuteNonQuery()
            End With

        Catch ex As Exception
            Incizo_Greska = True
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", MsgBoxStyle.Critical, "Внимание !!!!")
        Finally
        End Try


        ' Reached after a caught error too, because the exception is not rethrown.
        con_n_.Close()

    End Sub
    ''' <summary>
    ''' Order matters: d01 feeds d28 and d43, d28 feeds d30, d30 feeds d31, d31 feeds d34, and d34
    ''' feeds d37. The computed fields d01, d28, d30, d31, d34, d35, d37, d43, d44 and d45 are not
    ''' in the Handles list.
    ''' </summary>
    Private Sub d02_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles d16.ValueChanged, d15.ValueChanged, d14.ValueChanged, d13.ValueChanged, d12.ValueChanged, d11.ValueChanged, d10.ValueChanged, d09.ValueChanged, d08.ValueChanged, d07.ValueChanged, d06.ValueChanged, d05.ValueChanged, d04.ValueChanged, d03.ValueChanged, d02.ValueChanged, d36.ValueChanged, d33.ValueChanged, d32.ValueChanged, d29.ValueChanged, d27.ValueChanged, d42.ValueChanged, d41.ValueChanged, d40.ValueChanged, d39.ValueChanged, d38.ValueChanged, d26.ValueChanged, d25.ValueChanged, d24.ValueChanged, d23.ValueChanged, d22.ValueChanged, d21.ValueChanged, d20.ValueChanged, d19.ValueChanged, d18.ValueChanged, d17.ValueChanged, d51.ValueChanged, d49.ValueChanged, d48.ValueChanged, d47.ValueChanged, d46.ValueChanged
        d01.Value = SumDB01()
        d28.Value = SumDB28()
        d30.Value = SumDB30()
        d31.Value = SumDB31()
        d34.Value = SumDB34()
        d37.Value = SumDB37()
        d35.Value = shuma_Sint("810")

        ' Each change runs ten database queries through SumDB40.
        d40.Value = SumDB40()
        d43.Value = SumDB43()
        d44.Value = SumDB44()
        d45.Value = SumDB45()


    End Sub
    Function SumDB01() As Double

        ' Adds the 25 input fields d02 to d26.
        Return d02.Value + d03.Value + d04.Value + d05.Value + d06.Value + d07.Value + d08.Value + d09.Value + d10.Value + d11.Value + d12.Value + d13.Value + d14.Value + d15.Value + d16.Value + d17.Value + d18.Value + d19.Value + d20.Value + d21.Value + d22.Value + d23.Value + d24.Value + d25.Value + d26.Value

    End Function
    ''' <summary>
    ''' Holds "D" or "Z" and is set only by shuma_DobPob. It stays Nothing until that runs, and a
    ''' later call that finds neither amount keeps the old value.
    ''' </summary>
    Dim DOB_ZAGUBA As String
    Function SumDB44() As Double
        ' Calling shuma_DobPob again here can also refresh DOB_ZAGUBA.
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
        ' With d01=100 and d27=150, this returns -50 and SumDB28 returns 0. With d01=150 and
        ' d27=100, this returns 0 and d28 gets 50.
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

        ' This can be negative when d29 is larger than d28.
        Return d28.Value - d29.Value

    End Function
    Function SumDB31() As Double

        ' Bilans_Danok_na_Dobivka is used as a percentage: d30=1000 with a rate of 10 passes 100
        ' to rumb.
        Return rumb(d30.Value * Bilans_Danok_na_Dobivka / 100)

    End Function
    Function SumDB34() As Double

        Return d31.Value - d32.Value - d33.Value

    End Function
    Function SumDB37() As Double

        ' d35 is refreshed after this in the handler, so d37 uses the d35 value that was there
        ' before.
        Return d34.Value - d35.Value - d36.Value

    End Function
    Function SumDB40() As Double

        ' Ten prefix groups, each with its own connection. "78" is two digits long and covers
        ' every 78x account.
        Return shuma_G("710") + shuma_G("715") + shuma_G("720") + shuma_G("721") + shuma_G("730") + shuma_G("731") + shuma_G("740") + shuma_G("750") + shuma_G("760") + shuma_G("78")

    End Function

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click

        Dim msg As DialogResult
        ' Only Yes acts; No leaves the form open and changes nothing.
        msg = MessageBox.Show("Дали да се бриши Налогот 998 кои ги има ставките за Затварање на Класа 4 и 7 и заклучните книжења? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

        Select Case (msg)

            Case DialogResult.Yes

                ' The deletion runs before the form closes.
                Fin_Bilans_form.Delete_NalogKnizh()
                Me.Close()

            Case DialogResult.No


        End Select

    End Sub
    ''' <summary>
    ''' Reads order 998 (type 998, number 998) over accounts starting with 8. It returns the credit
    ''' of 800000 as profit or the debit of 890000 as loss, and records which one in DOB_ZAGUBA.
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

            ' If several 800000 rows exist, the last one with a nonzero credit wins.
            For i = 0 To sqlDtSe.Tables(0).Rows.Count - 1
                If sqlDtSe.Tables(0).Rows(i).Item(0) = "800000" Then
                    If sqlDtSe.Tables(0).Rows(i).Item(2) <> 0 Then
                        DOBIEN = sqlDtSe.Tables(0).Rows(i).Item(2)
                    End If
                End If

            Next
            For i = 0 To sqlDtSe.Tables(0).Rows.Count - 1
                ' Same pass for 890000, taking the debit column (Item 1).
                If sqlDtSe.Tables(0).Rows(i).Item(0) = "890000" Then
                    If sqlDtSe.Tables(0).Rows(i).Item(1) <> 0 Then
                        ZAGUBA = sqlDtSe.Tables(0).Rows(i).Item(1)
                    End If
                End If

            Next


        End If
        ' Profit is checked first, so it wins when both amounts are positive. When both are zero
        ' or negative, the function returns 0 (DOBIENZAGUBA is never assigned) and leaves
        ' DOB_ZAGUBA as it was.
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

    Private Sub Fin_Bilans_ORG_DB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clears dan_bilans as soon as the form opens, before anything is saved.
        fshi_DB()
        ' The return value is discarded; the call only sets DOB_ZAGUBA so that SumDB44 and SumDB45
        ' can choose a branch later.
        shuma_DobPob()
        UltraTabControl1.Tabs(0).Visible = True
        ' This is the same sum that SumDB40 computes.
        d40.Value = shuma_G("710") + shuma_G("715") + shuma_G("720") + shuma_G("721") + shuma_G("730") + shuma_G("731") + shuma_G("740") + shuma_G("750") + shuma_G("760") + shuma_G("78")

    End Sub

End Class
