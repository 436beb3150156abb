' Builds a per-group summary in grid DG2 from the detail rows in grid DG, and prints it by copying
' that summary into a freshly recreated MySQL table before opening a print dialog. Mbush_Grupen
' reads the group codes from konplan_grupa and sums each of DG's amount columns per group through
' _kthe_Grupa_Sum_Poc. It skips groups whose eight sums are all zero, derives the balance pair,
' and appends a bold total row labelled in the current language. The print handler calls
' krijo_DB_ZaklucenPrint before incizo_Zakl_Print, because the first drops and recreates
' zaklucen_list_print and the second fills it from DG2, skipping total rows by their label. Option
' Compare Text makes string comparisons in this file case-insensitive, including the label checks
' and the code matches in the sum functions.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form

#Region "Variables"

    ''' <summary>
    ''' Copies every DG2 row except total rows into zaklucen_list_print, one INSERT per row. It
    ''' expects the table to exist already, which is why the print handler runs
    ''' krijo_DB_ZaklucenPrint first.
    ''' </summary>
    Public Sub incizo_Zakl_Print()

        ' A single connection is reused for the whole loop: it is opened for each row and closed
        ' again at the end of that iteration.
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Dim rowcount As Integer

        rowcount = DG2.Rows.Count

        Dim CounterGrid As Integer
        Dim Poc_Dol1 As Double = 0
        Dim Poc_Pob1 As Double = 0
        Dim Tek_Dol1 As Double = 0
        Dim Tek_Pob1 As Double = 0
        Dim Vkup_Dol1 As Double = 0
        Dim Vkup_Pob1 As Double = 0
        Dim Sal_Dol1 As Double = 0
        Dim Sal_Pob1 As Double = 0


        For CounterGrid = 0 To rowcount - 1

            ' Total rows are recognised only by the label Mbush_Grupen writes into column 5, in
            ' any of its three languages. A row whose name cell happens to equal one of these
            ' labels is skipped too.
            If (DG2.Item(5, CounterGrid).Value.ToString = "Вкупно : " Or DG2.Item(5, CounterGrid).Value.ToString = "Gjithsejt : " Or DG2.Item(5, CounterGrid).Value.ToString = "Toplam : ") Then
                Continue For
            End If

            Try
                Dim insertCommand As New MySqlCommand

                Dim querystring As String = "INSERT INTO zaklucen_list_print " & _
                "(Zakl_Print_List_Klasa, Zakl_Print_List_Grupa, Zakl_Print_List_Sint, Zakl_Print_List_konto, Zakl_Print_List_Konto_emri, Zakl_Print_List_Poc_Dolzi, Zakl_Print_List_Poc_Pob, Zakl_Print_List_Tek_Dolzi, Zakl_Print_List_Tek_Pob, Zakl_Print_List_Vkup_Dolzi, Zakl_Print_List_Vkup_Pob, Zakl_Print_List_Saldo_Dolzi, Zakl_Print_List_Saldo_Pob, Zakl_Print_List_SubAnal ) " & _
                " VALUES (@Zakl_Print_List_Klasa, @Zakl_Print_List_Grupa, @Zakl_Print_List_Sint, @Zakl_Print_List_konto, @Zakl_Print_List_Konto_emri, @Zakl_Print_List_Poc_Dolzi, @Zakl_Print_List_Poc_Pob, @Zakl_Print_List_Tek_Dolzi, @Zakl_Print_List_Tek_Pob, @Zakl_Print_List_Vkup_Dolzi, @Zakl_Print_List_Vkup_Pob, @Zakl_Print_List_Saldo_Dolzi, @Zakl_Print_List_Saldo_Pob, @Zakl_Print_List_SubAnal)"

                ' Amount cells that are empty or not numeric are stored as 0, for example an empty
                ' string or a null cell. This keeps the table's NOT NULL double columns filled.
                If IsNumeric(DG2(6, CounterGrid).Value) Then
                    Poc_Dol1 = DG2(6, CounterGrid).Value
                Else
                    Poc_Dol1 = 0
                End If

                If IsNumeric(DG2(7, CounterGrid).Value) Then
                    Poc_Pob1 = DG2(7, CounterGrid).Value
                Else
                    Poc_Pob1 = 0
                End If

                If IsNumeric(DG2(8, CounterGrid).Value) Then
                    Tek_Dol1 = DG2(8, CounterGrid).Value
                Else
                    Tek_Dol1 = 0
                End If

                If IsNumeric(DG2(9, CounterGrid).Value) Then
                    Tek_Pob1 = DG2(9, CounterGrid).Value
                Else
                    Tek_Pob1 = 0
                End If

                If IsNumeric(DG2(10, CounterGrid).Value) Then
                    Vkup_Dol1 = DG2(10, CounterGrid).Value
                Else
                    Vkup_Dol1 = 0
                End If

                If IsNumeric(DG2(11, CounterGrid).Value) Then
                    Vkup_Pob1 = DG2(11, CounterGrid).Value
                Else
                    Vkup_Pob1 = 0
                End If

                If IsNumeric(DG2(12, CounterGrid).Value) Then
                    Sal_Dol1 = DG2(12, CounterGrid).Value
                Else
                    Sal_Dol1 = 0
                End If

                If IsNumeric(DG2(13, CounterGrid).Value) Then
                    Sal_Pob1 = DG2(13, CounterGrid).Value
                Else
                    Sal_Pob1 = 0
                End If


                ' If Open, a parameter or the INSERT fails, the exception message is shown and the
                ' loop moves on to the next row. Rows already inserted stay in the table.
                conn.Open()
                With insertCommand
                    .CommandText = querystring
                    .Connection = conn

                    ' Use parameters.
                    .Parameters.AddWithValue("@Zakl_Print_List_Klasa", DG2(0, CounterGrid).Value)
                    ' The grid columns do not map to the table in grid order: column 5 goes to
                    ' Konto_emri and column 4 goes to SubAnal.
                    .Parameters.AddWithValue("@Zakl_Print_List_Grupa", DG2(1, CounterGrid).Value)
                    .Parameters.AddWithValue("@Zakl_Print_List_Sint", DG2(2, CounterGrid).Value)
                    .Parameters.AddWithValue("@Zakl_Print_List_konto", DG2(3, CounterGrid).Value)
                    .Parameters.AddWithValue("@Zakl_Print_List_Konto_emri", DG2(5, CounterGrid).Value)
                    .Parameters.AddWithValue("@Zakl_Print_List_Poc_Dolzi", Poc_Dol1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Poc_Pob", Poc_Pob1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Tek_Dolzi", Tek_Dol1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Tek_Pob", Tek_Pob1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Vkup_Dolzi", Vkup_Dol1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Vkup_Pob", Vkup_Pob1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Saldo_Dolzi", Sal_Dol1)
                    .Parameters.AddWithValue("@Zakl_Print_List_Saldo_Pob", Sal_Pob1)
                    .Parameters.AddWithValue("@Zakl_Print_List_SubAnal", DG2(4, CounterGrid).Value)

                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
            End Try
            ' The close sits outside the Try, so it also runs after a caught failure, and the next
            ' iteration's Open starts from a closed connection.
            conn.Close()
        Next

    End Sub

    ''' <summary>
    ''' Drops and recreates zaklucen_list_print so each print starts from an empty table. Both
    ''' statements are sent in one command text, and any error is shown with the full exception
    ''' text.
    ''' </summary>
    Public Sub krijo_DB_ZaklucenPrint()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim insertCommand As New MySqlCommand

            ' The grid values inserted later must fit these widths: one character for Klasa, three
            ' for Grupa and Sint, ten for konto, 150 for the name and six for SubAnal.
            Dim querystring As String = "DROP TABLE IF EXISTS `zaklucen_list_print`; CREATE TABLE `zaklucen_list_print` ( " & _
            "  `Zakl_Print_list_ID` int(11) NOT NULL AUTO_INCREMENT,  " & _
            "  `Zakl_Print_List_Klasa` varchar(1) DEFAULT NULL, " & _
            "  `Zakl_Print_List_Grupa` varchar(3) DEFAULT NULL,  " & _
            "  `Zakl_Print_List_Sint` varchar(3) DEFAULT ''," & _
            "  `Zakl_Print_List_konto` varchar(10) DEFAULT '0', " & _
            "  `Zakl_Print_List_Konto_emri` varchar(150) DEFAULT NULL, " & _
            "  `Zakl_Print_List_Poc_Dolzi` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Poc_Pob` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Tek_Dolzi` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Tek_Pob` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Vkup_Dolzi` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Vkup_Pob` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Saldo_Dolzi` double NOT NULL DEFAULT '0', " & _
            "  `Zakl_Print_List_Saldo_Pob` double NOT NULL DEFAULT '0'," & _
            "  `Zakl_Print_List_SubAnal` varchar(6) DEFAULT ''," & _
            "  PRIMARY KEY (`Zakl_Print_list_ID`) " & _
            ") ENGINE=InnoDB AUTO_INCREMENT=177 DEFAULT CHARSET=utf8; "


            conn.Open()
            With insertCommand
                .CommandText = querystring
                .Connection = conn
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Order matters here: the table is rebuilt, then filled from the current DG2, and only then is
    ''' the dialog opened with a report name chosen by the current summary mode.
    ''' </summary>
    Private Sub RadMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem3.Click

        krijo_DB_ZaklucenPrint()
        incizo_Zakl_Print()

        Dim Str_prompt As String = ""

        ' Each summary mode maps to a report name. A mode not listed here leaves Str_prompt as an
        ' empty string.
        Select Case Par_llojzaklucni

            Case 0  'Analitika

                Str_prompt = "ZaklAnalitika"

            Case 1  'Klasa

                Str_prompt = "ZaklKlasa"

            Case 2  'Grupa

                Str_prompt = "ZaklGrupa"

            Case 3  'Sintetika

                Str_prompt = "ZaklSintetik"

            Case 10  'AnalSint

                Str_prompt = "ZaklAnalSint"

            Case 11  'AnalGrupa

                Str_prompt = "ZaklAnalGrupa"

            Case 12  'SintGrupa

                Str_prompt = "ZaklSintGrupa"

            Case 13  'KlasaSint

                Str_prompt = "ZaklKlasaSint"

        End Select

        ' The print dialog receives the report name together with the period bounds Par_DataPrej
        ' and Par_DataDeri.
        Dim odberiperiod As New MatEX_Prodazba_Print
        odberiperiod.Par_llojPrint = Str_prompt
        odberiperiod.par_DatumOD = Par_DataPrej
        odberiperiod.par_DatumDO = Par_DataDeri
        odberiperiod.ShowDialog()

    End Sub

    ''' <summary>
    ''' Switches to group mode, value 2, which the print handler maps to ZaklGrupa. Mbush_Grupen
    ''' then hides columns 0, 2, 3 and 4 again, so after this handler only column 1 of those five
    ''' stays visible.
    ''' </summary>
    Private Sub RadMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem8.Click
        Par_llojzaklucni = 2

        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True


        DG2.Rows.Clear()

        Mbush_Grupen()
    End Sub

#End Region

#Region "Funskion "


    ''' <summary>
    ''' Rebuilds DG2 as one row per group with nonzero sums, followed by a total row. DG must
    ''' already hold the detail rows, since every amount is summed from DG.
    ''' </summary>
    Public Sub Mbush_Grupen()

        DG2.Columns(0).Visible = False
        DG2.Columns(2).Visible = False
        DG2.Columns(3).Visible = False
        DG2.Columns(4).Visible = False

        ' New Integer yields 0. When DG has no rows, this index stays 0 and the total row becomes
        ' the only row in DG2.
        Dim Tek_Row_Index As New Integer
        Dim Grupe As Integer = 0
        Dim Conto_K_List As String = ""

        DG2.Rows.Clear()

        Dim var_klasaEmri As String = ""

        Dim stri As String
        ' The groups are read in ascending code order. Each kept group is appended at index Grupe,
        ' so DG2 lists the groups in that same order.
        stri = "SELECT konplan_grupa.Grupa_konto FROM konplan_grupa ORDER BY konplan_grupa.Grupa_konto ASC"
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim dt As New DataTable
        conn.Open()
        Try
            Dim cmd As New MySqlCommand
            dt.Clear()
            Dim da As New MySqlDataAdapter(stri, conn)
            da.Fill(dt)
        Finally
            ' The connection is closed even if the fill throws, but the exception still leaves the
            ' method.
            conn.Close()
        End Try

        Dim Pozitiv As Double = 0
        Dim Negativ As Double = 0

        ' With an empty DG no group rows are built, yet the total row is still added below.
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                Pozitiv = 0
                Negativ = 0

                ' The group is skipped only when all eight sums are zero. Each call scans all of
                ' DG, so a kept group costs sixteen full scans: eight for this test and eight more
                ' to fill the cells.
                If (_kthe_Grupa_Sum_Poc("POC", dt.Rows(i).Item(0), "D") = 0 And _
                     _kthe_Grupa_Sum_Poc("POC", dt.Rows(i).Item(0), "P") = 0 And _
                     _kthe_Grupa_Sum_Poc("TEK", dt.Rows(i).Item(0), "D") = 0 And _
                     _kthe_Grupa_Sum_Poc("TEK", dt.Rows(i).Item(0), "P") = 0 And _
                     _kthe_Grupa_Sum_Poc("VKUP", dt.Rows(i).Item(0), "D") = 0 And _
                     _kthe_Grupa_Sum_Poc("VKUP", dt.Rows(i).Item(0), "P") = 0 And _
                     _kthe_Grupa_Sum_Poc("SALDO", dt.Rows(i).Item(0), "D") = 0 And _
                     _kthe_Grupa_Sum_Poc("SALDO", dt.Rows(i).Item(0), "P") = 0) Then

                    Continue For

                Else
                    ' DG2 was cleared above, so inserting at Grupe appends directly after the
                    ' group rows added so far.
                    DG2.Rows.Insert(Grupe)

                    DG2.Item(1, Grupe).Value = dt.Rows(i).Item(0)
                    DG2.Item(5, Grupe).Value = kthe_Emrin_Grupa(dt.Rows(i).Item(0))

                    'Pocetno

                    DG2.Item(6, Grupe).Value = _kthe_Grupa_Sum_Poc("POC", dt.Rows(i).Item(0), "D")
                    DG2.Item(7, Grupe).Value = _kthe_Grupa_Sum_Poc("POC", dt.Rows(i).Item(0), "P")

                    'Tekovno
                    DG2.Item(8, Grupe).Value = _kthe_Grupa_Sum_Poc("TEK", dt.Rows(i).Item(0), "D")
                    DG2.Item(9, Grupe).Value = _kthe_Grupa_Sum_Poc("TEK", dt.Rows(i).Item(0), "P")

                    'Vkupno
                    DG2.Item(10, Grupe).Value = _kthe_Grupa_Sum_Poc("VKUP", dt.Rows(i).Item(0), "D")
                    DG2.Item(11, Grupe).Value = _kthe_Grupa_Sum_Poc("VKUP", dt.Rows(i).Item(0), "P")

                    'SALDO

                    If DG2.Item(10, Grupe).Value - DG2.Item(11, Grupe).Value > 0 Then
                        Pozitiv = DG2.Item(10, Grupe).Value - DG2.Item(11, Grupe).Value
                        Negativ = 0
                    ElseIf (DG2.Item(11, Grupe).Value - DG2.Item(10, Grupe).Value > 0) Then
                        Negativ = DG2.Item(11, Grupe).Value - DG2.Item(10, Grupe).Value
                        Pozitiv = 0
                    End If

                    DG2.Item(12, Grupe).Value = Pozitiv
                    DG2.Item(13, Grupe).Value = Negativ

                    ' Grupe counts the kept groups, so after the loop it is the index just past
                    ' the last group row.
                    Grupe += 1
                End If
            Next
            'zbir total
            Tek_Row_Index = Grupe
        End If
        ' The total row is filled from class-level fields, Poc_Dol through Sal_Pob, not from the
        ' group rows built above. This call runs right before those fields are read.
        mat_Shumat_Gjithsej_Analitika()
        ''Dodadi vkupno na krajot breacket
        DG2.Rows.Insert(Tek_Row_Index)

        ' These labels must stay identical to the ones incizo_Zakl_Print checks, or total rows
        ' would be inserted into the print table. Any other language falls back to the first
        ' label.
        If _gjuha() = "mk" Then
            DG2.Item(5, Tek_Row_Index).Value = "Вкупно : "
        ElseIf _gjuha() = "sq" Then
            DG2.Item(5, Tek_Row_Index).Value = "Gjithsejt : "
        ElseIf _gjuha() = "tr" Then
            DG2.Item(5, Tek_Row_Index).Value = "Toplam : "
        Else
            DG2.Item(5, Tek_Row_Index).Value = "Вкупно : "
        End If

        DG2.Item(6, Tek_Row_Index).Value = Poc_Dol
        DG2.Item(7, Tek_Row_Index).Value = Poc_Pob
        DG2.Item(8, Tek_Row_Index).Value = Tek_Dol
        DG2.Item(9, Tek_Row_Index).Value = Tek_Pob
        DG2.Item(10, Tek_Row_Index).Value = Vkup_Dol
        DG2.Item(11, Tek_Row_Index).Value = Vkup_Pob
        DG2.Item(12, Tek_Row_Index).Value = Sal_Dol
        DG2.Item(13, Tek_Row_Index).Value = Sal_Pob

        ' The total row is set apart with a light blue background and a bold 11-point font.
        DG2.Rows(Tek_Row_Index).DefaultCellStyle.BackColor = System.Drawing.Color.LightBlue
        Dim newFontStyle As New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
        DG2.Rows(Tek_Row_Index).DefaultCellStyle.Font = newFontStyle

    End Sub

    ''' <summary>
    ''' Sums one amount column of DG over rows whose column 1 equals klasa. The tip value picks the
    ''' column pair: POC is 6/7, TEK is 8/9, VKUP is 10/11 and SALDO is 12/13. DP "D" takes the
    ''' first column of the pair and any other value takes the second. An unknown tip returns 0.
    ''' Null cells count as 0. For example, with tip "TEK" and DP "P", rows of group 101 holding 40
    ''' and 60 in column 9 give 100.
    ''' </summary>
    Public Function _kthe_Grupa_Sum_Poc(ByVal tip As String, ByVal klasa As String, ByVal DP As String) As Double
        Dim rezultat As Double = 0

        For i As Integer = 0 To DG.Rows.Count - 1
            ' Only rows whose column 14 is blank or zero count toward a sum; every other row is
            ' left out. OrElse short-circuits, so the second test runs only when the first fails.
            If NotNull(DG.Item(14, i).Value, "") = "" OrElse DG.Item(14, i).Value = 0 Then

                If tip = "POC" Then
                    ' The match goes through a late-bound object comparison under Option Compare
                    ' Text, so a difference in letter case alone does not prevent a match.
                    If DG.Item(1, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(6, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(7, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "TEK" Then
                    If DG.Item(1, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(8, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(9, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "VKUP" Then
                    If DG.Item(1, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(10, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(11, i).Value, 0)
                        End If
                    End If

                ElseIf tip = "SALDO" Then

                    If DG.Item(1, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(12, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(13, i).Value, 0)
                        End If
                    End If
                End If

            End If
        Next

        ' Returns 0 when no row matches or DG is empty.
        Return rezultat


    End Function
    ''' <summary>
    ''' Same summing rules as _kthe_Grupa_Sum_Poc, including the column 14 filter and the column
    ''' pairs, but it matches klasa against column 2 instead of column 1.
    ''' </summary>
    Public Function _kthe_Sintetik_Sum_Poc(ByVal tip As String, ByVal klasa As String, ByVal DP As String) As Double
        Dim rezultat As Double = 0


        For i As Integer = 0 To DG.Rows.Count - 1

            ' This is the same column 14 filter used in _kthe_Grupa_Sum_Poc, so both functions
            ' leave out the same rows.
            If NotNull(DG.Item(14, i).Value, "") = "" OrElse DG.Item(14, i).Value = 0 Then
                If tip = "POC" Then
                    If DG.Item(2, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(6, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(7, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "TEK" Then
                    If DG.Item(2, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(8, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(9, i).Value, 0)
                        End If
                    End If

                ElseIf tip = "VKUP" Then
                    If DG.Item(2, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(10, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(11, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "SALDO" Then
                    If DG.Item(2, i).Value = klasa Then
                        If DP = "D" Then
                            rezultat = rezultat + NotNull(DG.Item(12, i).Value, 0)
                        Else
                            rezultat = rezultat + NotNull(DG.Item(13, i).Value, 0)
                        End If
                    End If

                End If
            End If
        Next

        ' Returns 0 when no row in column 2 matches or DG has no rows.
        Return rezultat


    End Function

#End Region

End Class
