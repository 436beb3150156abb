' Saves the grid lines of a financial order into the fin_stav table, prints them through a report
' form, and opens account cards and lookup lists from the same form. PRINT drives the save: it
' validates with kontrollo, picks a path by Par_LlojForme, calls fshi_stavki or fshi_stavki_Mat
' for the edit modes, then calls INCIZO and reads the shared incizimiOK flag before building the
' report query. INCIZO writes each row with a numeric column 2 inside one transaction. Grid
' helpers copy empty values down from the row above and mark unbalanced groups. Option Compare
' Text makes string comparisons here, such as the Select Case on Par_LlojForme, ignore letter
' case.
Option Compare Text

Partial Public Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    ' Nga forma edhe tjetra behet thirrje e ksaj Eventi per te selektuar 
    'vlerat per Momentin e pare 
    Public Sub INCIZO()


        ' kontrollo is checked here too, so a direct call to INCIZO also refuses incomplete rows;
        ' when PRINT calls it the check runs twice. This early exit leaves incizimiOK untouched,
        ' and PRINT has already set it to 0, so it reads as a failed save.
        If Not kontrollo() Then
            MsgBox("Снимањето нее извршено, Ве молиме во колоните Датум , Конто, Упис и во Должи/Побарува да имаат вредности", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
            Exit Sub
        End If

        Dim connM As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
        Dim CMD As MySql.Data.MySqlClient.MySqlCommand
        Dim Rowin As Integer                                 'Counter per Grid-in 
        Dim DTID As Boolean
        Dim Dita As Date
        Dim Koha As Date
        Dim KohaPom As Date
        Dim dpD As Char
        Dim MuajL As Integer
        Dim VitiL As Integer
        Dim Pershkrimi As String
        Dim Dolzi As Double
        Dim Pobaruva As Double

        Dim SqlC As String
        Dim Iznosi As Double

        Dim TST_Val_Data As String

        Dim KohaValuta As Date

        ' The count is taken once. With zero rows no connection is opened and nothing is written,
        ' yet incizimiOK still becomes 1.
        Dim rowCount As Integer = DG.Rows.Count

        ' Now is read once before the loop, so every row of one save gets the same
        ' fin_stav_Datetime.
        Koha = Now

        Try
            If rowCount > 0 Then
                ' All rows go in one transaction, so a row that fails leaves none of this save
                ' stored and saving again does not write the earlier rows twice.
                connM.Open()
                Dim Tr As MySql.Data.MySqlClient.MySqlTransaction = connM.BeginTransaction()
                For Rowin = 0 To rowCount - 1 ' me ekz -1 ne date, kane ekzituar dhe thone "Not Contains Data "...


                    Try

                        ' Rows whose account cell in column 2 is not numeric, such as a row left
                        ' empty, are skipped and not stored.
                        If IsNumeric(DG.Item(2, Rowin).Value) Then

                            CMD = New MySql.Data.MySqlClient.MySqlCommand
                            SqlC = "INSERT INTO fin_stav (fin_stav_tip_nal_ID, fin_stav_tip_nal_emri, fin_stav_br_nalog, fin_stav_nr_rend, fin_stav_Datum_nal, fin_stav_Datum_evid, fin_stav_konplan_anal_ID, fin_stav_opis, fin_stav_Dolzi, fin_stav_Pobaruva, fin_stav_iznos, fin_stav_dp, fin_stav_pershkrim, fin_stav_User_ID, fin_stav_Datetime, Fin_Stav_SubAnal, Fin_Stav_KontoKomplet, Fin_Stav_DatumValuta, Fin_Stav_DevValuta, Fin_Stav_DevKurs, Fin_Stav_DevIznosD, Fin_Stav_DevIznosP , Fin_Stav_Mesec, Fin_Stav_Godina )  " &
                                " VALUES (@fin_stav_tip_nal_ID, @fin_stav_tip_nal_emri, @fin_stav_br_nalog, @fin_stav_nr_rend, @fin_stav_Datum_nal, @fin_stav_Datum_evid, @fin_stav_konplan_anal_ID, @fin_stav_opis, @fin_stav_Dolzi, @fin_stav_Pobaruva, @fin_stav_iznos, @fin_stav_dp, @fin_stav_pershkrim, @fin_stav_User_ID, @fin_stav_Datetime, @Fin_Stav_SubAnal, @Fin_Stav_KontoKomplet, @Fin_Stav_DatumValuta, @Fin_Stav_DevValuta, @Fin_Stav_DevKurs, @Fin_Stav_DevIznosD, @Fin_Stav_DevIznosP, @Fin_Stav_Mesec, @Fin_Stav_Godina)"
                            Dolzi = 0
                            Pobaruva = 0
                            ' Setting 0 takes a single side per row. If the debit cell is empty or
                            ' 0, the credit cell is used; otherwise, if the credit cell is empty
                            ' or 0, the debit cell is used. When both hold nonzero values neither
                            ' branch runs and both amounts stay 0. Any other setting keeps both
                            ' amounts as entered.
                            If My.Settings.Prg_Opt_FinStavki_DolziPobaruva = 0 Then
                                If NotNull(DG.Item(4, Rowin).Value, 0) = 0 Then
                                    Dolzi = 0
                                    Pobaruva = DG.Item(5, Rowin).Value
                                ElseIf NotNull(DG.Item(5, Rowin).Value, 0) = 0 Then
                                    Dolzi = DG.Item(4, Rowin).Value
                                    Pobaruva = 0
                                End If
                            Else
                                Dolzi = NotNull(DG.Item(4, Rowin).Value, 0)
                                Pobaruva = NotNull(DG.Item(5, Rowin).Value, 0)

                            End If

                            ' The side code follows from the larger amount. Example with setting
                            ' 0, debit 0 and credit 150: Dolzi 0 and Pobaruva 150 give Iznosi 150
                            ' and dpD P. When both are 0 the Else still gives P with Iznosi 0.
                            If My.Settings.Prg_Opt_FinStavki_DolziPobaruva = 0 Then
                                If Dolzi > Pobaruva Then
                                    Iznosi = Dolzi
                                    dpD = "D"
                                Else
                                    Iznosi = Pobaruva
                                    dpD = "P"
                                End If
                            Else
                                If Dolzi > Pobaruva Then
                                    Iznosi = Dolzi
                                    dpD = "D"
                                ElseIf Pobaruva > Dolzi Then
                                    Iznosi = Pobaruva
                                    dpD = "P"
                                Else
                                    Iznosi = Dolzi
                                    dpD = "I"
                                End If
                            End If


                            Pershkrimi = NotNull(DG.Item(6, Rowin).Value, "")

                            ' The order date comes from the header field and is the same for every
                            ' row. CDate throws if the text is not a date; that error reaches the
                            ' outer Catch and sets incizimiOK to 0.
                            Dita = CDate(txt_Datum.Text)

                            ' A row without a valid date in column 1 is booked on 31 December of
                            ' the working year from settings. The month and year of this date fill
                            ' Fin_Stav_Mesec and Fin_Stav_Godina.
                            If IsDate(DG.Item(1, Rowin).Value) Then
                                KohaPom = CDate(DG.Item(1, Rowin).Value)
                            Else
                                KohaPom = CDate("31.12." & My.Settings.Prg_Rabotna_Godina)
                            End If

                            ' The value date is sent as a yyyy-MM-dd string only when column 11
                            ' parses as a date. A DBNull or unparsable cell sends Nothing instead.
                            If IsDBNull(DG.Item(11, Rowin).Value) Then
                                TST_Val_Data = Nothing
                            Else
                                DTID = Date.TryParse(DG.Item(11, Rowin).Value, KohaValuta)
                                If DTID Then
                                    KohaValuta = CDate(DG.Item(11, Rowin).Value)
                                    TST_Val_Data = Format(KohaValuta, "yyyy-MM-dd")
                                Else
                                    TST_Val_Data = Nothing
                                End If
                            End If


                            MuajL = KohaPom.Month
                            VitiL = KohaPom.Year

                            With CMD
                                .CommandText = SqlC
                                .Connection = connM
                                .Transaction = Tr
                                ' Order type, type name and order number come from the header
                                ' fields, so every row of one save carries the same values.
                                .Parameters.AddWithValue("@fin_stav_tip_nal_ID", txt_tipNalog.Text)
                                .Parameters.AddWithValue("@fin_stav_tip_nal_emri", txt_tipnalogime.Text)
                                .Parameters.AddWithValue("@fin_stav_br_nalog", txt_nalogbr.Text)
                                .Parameters.AddWithValue("@fin_stav_nr_rend", DG.Item(0, Rowin).Value)
                                .Parameters.AddWithValue("@fin_stav_Datum_nal", Format(Dita, "yyyy-MM-dd"))
                                .Parameters.AddWithValue("@fin_stav_Datum_evid", Format(KohaPom, "yyyy-MM-dd"))
                                .Parameters.AddWithValue("@fin_stav_konplan_anal_ID", DG.Item(2, Rowin).Value)
                                .Parameters.AddWithValue("@fin_stav_opis", DG.Item(3, Rowin).Value)
                                .Parameters.AddWithValue("@fin_stav_Dolzi", Dolzi)
                                .Parameters.AddWithValue("@fin_stav_Pobaruva", Pobaruva)
                                .Parameters.AddWithValue("@fin_stav_iznos", Iznosi)
                                .Parameters.AddWithValue("@fin_stav_dp", dpD)
                                .Parameters.AddWithValue("@fin_stav_pershkrim", Pershkrimi)
                                .Parameters.AddWithValue("@fin_stav_User_ID", My.Settings.App_user_id)
                                .Parameters.AddWithValue("@fin_stav_Datetime", Format(Koha, "yyyy-MM-dd HH:mm:ss"))

                                ' NotNull stores a missing subaccount or currency as an empty
                                ' string and missing rate or foreign amounts as 0. KontoKomplet
                                ' from column 10 is passed exactly as the cell holds it.
                                .Parameters.AddWithValue("@Fin_Stav_SubAnal", NotNull(DG.Item(8, Rowin).Value, ""))
                                .Parameters.AddWithValue("@Fin_Stav_KontoKomplet", DG.Item(10, Rowin).Value)
                                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", TST_Val_Data)
                                .Parameters.AddWithValue("@Fin_Stav_DevValuta", NotNull(DG.Item(12, Rowin).Value, ""))

                                .Parameters.AddWithValue("@Fin_Stav_DevKurs", NotNull(DG.Item(13, Rowin).Value, 0))

                                .Parameters.AddWithValue("@Fin_Stav_DevIznosD", NotNull(DG.Item(14, Rowin).Value, 0))
                                .Parameters.AddWithValue("@Fin_Stav_DevIznosP", NotNull(DG.Item(15, Rowin).Value, 0))

                                .Parameters.AddWithValue("@Fin_Stav_Mesec", MuajL)
                                .Parameters.AddWithValue("@Fin_Stav_Godina", VitiL)

                                ' A failure here is caught by the inner Catch below, which shows
                                ' the message and passes the error on to the outer Catch, so
                                ' incizimiOK becomes 0 and the rows of this save are rolled back.
                                .ExecuteNonQuery()
                            End With
                        End If
                    Catch es As Exception
                        ' es.ToString includes the stack trace as well as the message, so this
                        ' dialog can be long.
                        MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & es.ToString & ")", MsgBoxStyle.Critical, "Внимание !!!!")
                        Throw
                    Finally
                    End Try
                Next
                ' Commit is reached only after the last row is inserted without error.
                Tr.Commit()
                connM.Close()
            End If

            ' incizimiOK is the only result INCIZO gives back; PRINT reads it right after each
            ' call.
            incizimiOK = 1
        Catch ex As Exception
            ' The failing row's message was already shown by the inner Catch, so this path only
            ' closes the connection and resets the flag.
            connM.Close()
            incizimiOK = 0
        End Try
    End Sub
    ''' <summary>
    ''' The button stays disabled while PRINT runs, so a second click cannot start another save of
    ''' the same lines.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles btn_print.Click

        btn_print.Enabled = False
        PRINT()
        btn_print.Enabled = True
    End Sub

    ''' <summary>
    ''' Prints only after a successful save. A failed check, an fshiOK of False or an incizimiOK of
    ''' 0 leaves through Exit Sub before the report is built.
    ''' </summary>
    Public Sub PRINT()

        If Not kontrollo() Then
            MsgBox("Снимањето НЕЕ извршено, Ве молиме во проверете ги полињата  Датум , Конто, Упис и во Должи/Побарува дали имаат вредности", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
            Exit Sub
        End If

        ' A Par_LlojForme value that matches no Case saves nothing and goes straight to the
        ' report.
        Select Case Par_LlojForme
            Case "insert" ' ne rastin e shtimit te stavkave
                ' incizimiOK is cleared before each INCIZO call, so an early exit inside INCIZO
                ' counts as failure rather than reusing an older 1.
                incizimiOK = 0
                INCIZO()
                If incizimiOK = 0 Then
                    MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Exit Sub
                End If
            Case "Update" ' ne rastin e editimit te stavkave
                ' The edit modes call the fshi routine with Old_Datum first and stop without
                ' saving when fshiOK comes back False.
                fshi_stavki(txt_tipNalog.Value, txt_nalogbr.Value, Old_Datum)
                If Not fshiOK Then Exit Sub
                incizimiOK = 0
                INCIZO()
                If incizimiOK = 0 Then
                    MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Exit Sub
                End If
            Case "Mat" ' ne rastin e editimit te stavkave

                ' Mat passes Par_OldFID to fshi_stavki_Mat, and the Mat report query below filters
                ' Fin_Stav_pershkrim on the same Par_OldFID.
                fshi_stavki_Mat(txt_tipNalog.Value, txt_nalogbr.Value, Old_Datum, Par_OldFID)
                If Not fshiOK Then Exit Sub

                incizimiOK = 0
                INCIZO()
                If incizimiOK = 0 Then
                    MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Exit Sub
                End If
            Case "Datatable" ' ne rastin e editimit te stavkave

                ' Datatable passes _DT_Old_FID here, but its report query below filters on
                ' _DT_New_FID. It also sets _Global_Nalog_STOP to 0 before saving.
                fshi_stavki_Mat(txt_tipNalog.Value, txt_nalogbr.Value, Old_Datum, _DT_Old_FID)
                If Not fshiOK Then Exit Sub
                incizimiOK = 0
                _Global_Nalog_STOP = 0
                INCIZO()
                If incizimiOK = 0 Then
                    MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Exit Sub
                End If
                ' For Datatable the form is closed here, before the report. Execution still
                ' continues into the report code below, and Me.Close runs again after the dialog.
                Me.Close()
        End Select


        Dim RPT_Frm As FRM_Report_Print
        Dim Sql_String As String

        Try
            ' Mat and Datatable add a filter where Fin_Stav_pershkrim equals a given FID, escaped
            ' with MySqlHelper.EscapeString and with Nothing turned into an empty string. The Else
            ' query lists every line of the order.
            If Par_LlojForme = "Mat" Then
                ' The computed name is the account name when the line has no subaccount. Otherwise
                ' it is the account name, a dash and the name of the client whose Klient_Konto_Sub
                ' matches, for example "Cash - Client A". Val keeps only the leading number of the
                ' header texts, so text with no leading digits becomes 0.
                Sql_String = " SELECT fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_tip_nal_emri, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_Nr_rend, fin_stav.Fin_Stav_Datum_nal, fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Opis, " & _
                            "  fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, konplan_anal.Anal_Emri, Fin_Stav_SubAnal, " & _
                            "IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal" & _
                             " where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID), CONCAT(( SELECT 	konplan_anal.Anal_Emri FROM  konplan_anal  " & _
             "WHERE 	konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID ),' - ',( SELECT 	klient.Klient_Emri 	FROM 	klient 	WHERE " & _
             "	klient.Klient_Konto_Sub = Fin_Stav_SubAnal 	)) 	) AS Emri  FROM fin_stav , konplan_anal" & _
                              " WHERE fin_stav.Fin_Stav_tip_nal_ID = " & Val(txt_tipNalog.Text) & _
                              " AND fin_stav.Fin_Stav_Br_nalog = " & Val(txt_nalogbr.Text) & _
                              " AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto " & _
                              " AND fin_stav.Fin_Stav_pershkrim = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(Par_OldFID, "")) & "'"
            ElseIf Par_LlojForme = "Datatable" Then
                Sql_String = " SELECT fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_tip_nal_emri, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_Nr_rend, fin_stav.Fin_Stav_Datum_nal, fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Opis, " & _
                            "  fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, konplan_anal.Anal_Emri, Fin_Stav_SubAnal, " & _
                             "IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal" & _
                             " where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID), CONCAT(( SELECT 	konplan_anal.Anal_Emri FROM  konplan_anal  " & _
                             "WHERE 	konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID ),' - ',( SELECT 	klient.Klient_Emri 	FROM 	klient 	WHERE " & _
                             "	klient.Klient_Konto_Sub = Fin_Stav_SubAnal 	)) 	) AS Emrit  FROM fin_stav , konplan_anal" & _
                                        " WHERE fin_stav.Fin_Stav_tip_nal_ID = " & Val(txt_tipNalog.Text) & _
                              " AND fin_stav.Fin_Stav_Br_nalog = " & Val(txt_nalogbr.Text) & _
                              " AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto " & _
                              " AND fin_stav.Fin_Stav_pershkrim = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(_DT_New_FID, "")) & "'"
            Else
                Sql_String = " SELECT fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_tip_nal_emri, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_Nr_rend, fin_stav.Fin_Stav_Datum_nal, fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Opis, " & _
                             "  fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, konplan_anal.Anal_Emri, Fin_Stav_SubAnal, " & _
                              "IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal" & _
                              " where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID), CONCAT(( SELECT 	konplan_anal.Anal_Emri FROM  konplan_anal  " & _
                             "WHERE 	konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID ),' - ',( SELECT 	klient.Klient_Emri 	FROM 	klient 	WHERE " & _
                             "	klient.Klient_Konto_Sub = Fin_Stav_SubAnal 	)) 	) AS Emri  FROM fin_stav , konplan_anal" & _
                              " WHERE fin_stav.Fin_Stav_tip_nal_ID = " & Val(txt_tipNalog.Text) & _
                              " AND fin_stav.Fin_Stav_Br_nalog = " & Val(txt_nalogbr.Text) & _
                              " AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto "
            End If

            ' The query, connection string and report name are placed in shared values before
            ' FRM_Report_Print opens modally. RPT_REPORT is cleared once the dialog closes.
            RPT_SQL = Sql_String

            RPT_CONNSTR = My.Settings.DBConnStr

            RPT_REPORT = "NalogStavki"


            RPT_Frm = New FRM_Report_Print
            RPT_Frm.ShowDialog()

            RPT_REPORT = Nothing
            Me.Close()

        Catch ex As Exception
            ' Only errors from building or showing the report land here; save failures left the
            ' method earlier.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
        End Try

    End Sub
    ''' <summary>
    ''' Opens the account card for the current row only when its column 2 is numeric. With the
    ''' subanalytics setting at 1, the subaccount from column 8 is passed too, or an empty string if
    ''' it is null.
    ''' </summary>
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            If IsNumeric(DG.Item(2, DG.CurrentRow.Index).Value) Then
                KARTICA_SUB(DG.Item(2, DG.CurrentRow.Index).Value, NotNull(DG.Item(8, DG.CurrentRow.Index).Value, ""))
            End If
        Else
            If IsNumeric(DG.Item(2, DG.CurrentRow.Index).Value) Then
                KARTICA(DG.Item(2, DG.CurrentRow.Index).Value)
            End If

        End If

    End Sub


    'Thirret Forma e Kartica
    Public Sub KARTICA(ByVal Kontoja As String)
        ' The card always opens in currency DEN with rate 1, and ShowDialog blocks until it is
        ' closed.
        Dim Frm_kartica As New Fin_NewLook_stavki_Kartica
        Frm_kartica.Par_Kurs = 1
        Frm_kartica.Par_Valuta = "DEN"
        Frm_kartica.Par_Konto = Kontoja
        Frm_kartica.ShowDialog()
    End Sub

    Public Sub KARTICA_SUB(ByVal Kontoja As String, ByVal SubKonto As String)
        ' Same setup as KARTICA, with the subaccount added as Par_Sub_Konto.
        Dim Frm_kartica As New Fin_NewLook_stavki_Kartica
        Frm_kartica.Par_Kurs = 1
        Frm_kartica.Par_Valuta = "DEN"
        Frm_kartica.Par_Konto = Kontoja
        Frm_kartica.Par_Sub_Konto = SubKonto
        Frm_kartica.ShowDialog()
    End Sub
    'Thirret Forma e Sintetika
    Public Sub SINTETIKA()
        Dim Frm_sintetika As New Fin_KontenPlan_Sint
        Frm_sintetika.ShowDialog()
        ' Focus goes back to the grid after the modal form closes, so typing can continue there.
        DG.Focus()
    End Sub

    Private Sub DG_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellLeave
        ' Only columns 3 and 6 act when a cell is left; the other cases do nothing.
        Select Case DG.CurrentCell.ColumnIndex

            Case 1 'Ne Kete rast beri post ne Detail 
            Case 2 ' Per te shkuar ne "Konplan
            Case 3 ' Per tu siguruar qe nese osht rresht zbrazet me rreshtin e par atehere zbraze 
                ' copo/pejsthofto kunder rreshtmit epremes.
                If IsDBNull(DG.CurrentRow.Cells(3).Value) AndAlso DG.CurrentRow.Index > 0 Then
                    ' Only a DBNull value is filled from the row above, so an empty string stays
                    ' as it is. The first row has nothing above it and is never filled.
                    DG.Item(3, DG.CurrentRow.Index).Value = DG.Item(3, DG.CurrentRow.Index - 1).Value
                End If
            Case 4 'Debi
            Case 5 ' Kredi

            Case 6 ' Pershfkrimi
                ' Copying column 6 applies only in Mat mode, and unlike column 3 it also treats an
                ' empty string as missing.
                If Par_LlojForme = "Mat" Then
                    If NotNull(DG.CurrentRow.Cells(6).Value, "") = "" AndAlso DG.CurrentRow.Index > 0 Then
                        DG.Item(6, DG.CurrentRow.Index).Value = DG.Item(6, DG.CurrentRow.Index - 1).Value
                    End If
                End If

            Case Else

        End Select
    End Sub
    Private Sub b_DnevenPromet_Click(sender As Object, e As EventArgs) Handles b_DnevenPromet.Click
        ' Focus returns to the grid after F4_DnevenPromet finishes.
        F4_DnevenPromet()
        DG.Focus()
    End Sub

    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        ' The period is the whole working year, built as dd.MM.yyyy text and parsed with the
        ' invariant culture so regional settings do not change it. It is also kept in globDataPrej
        ' and globDataDeri.
        Dim vl11 As String = "01.01." & My.Settings.Prg_Rabotna_Godina
        Dim vl22 As String = "31.12." & My.Settings.Prg_Rabotna_Godina
        globDataPrej = Date.ParseExact(vl11, "dd.MM.yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        globDataDeri = Date.ParseExact(vl22, "dd.MM.yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

        ' The list opens with the same fixed DEN currency and rate 1 as the cards, no subaccount,
        ' and Par_llojzaklucni 0.
        Dim ListaFin_Stav As New Fin_Zaklucen_List_Stavki
        ListaFin_Stav.Par_llojzaklucni = 0
        ListaFin_Stav.Par_SubAnal = ""
        ListaFin_Stav.Par_DataPrej = globDataPrej

        ListaFin_Stav.Par_DataDeri = globDataDeri
        ListaFin_Stav.Par_Kurs = 1
        ListaFin_Stav.Par_Valuta = "DEN"
        ListaFin_Stav.ShowDialog()

    End Sub

    ''' <summary>
    ''' Colours pink the column 6 cells of each run of rows sharing one column 6 value whose debit
    ''' total differs from its credit total. This method only sets the colour and never clears it,
    ''' so cells stay pink from earlier runs.
    ''' </summary>
    Public Sub f11_help()
        Dim Rowin As Integer
        Dim C_value As String = ""
        Dim OldData As String = ""
        Dim FromRowIn As Integer
        Dim Rod1 As Integer                                 'Counter per Grid-in 
        Dim Rod12 As Integer                                 'Counter per Grid-in 
        Dim Rod2 As Integer                                 'Counter per Grid-in 
        Dim Dol As Double = 0
        Dim Pob As Double = 0
        ' Sorting puts equal column 6 values next to each other, which the run detection below
        ' depends on.
        DG.Sort(DG.Columns(6), System.ComponentModel.ListSortDirection.Ascending)

        For Rowin = 0 To DG.Rows.Count - 1
            ' Only the first row with a numeric column 6 starts the scan. The inner loop then
            ' walks all following rows, and Exit For ends the outer loop.
            If IsNumeric(DG.Item(6, Rowin).Value) Then
                C_value = DG.Item(6, Rowin).Value
                FromRowIn = Rowin

                For Rod1 = Rowin To DG.Rows.Count - 1
                    ' Example: rows 10 with debit 100, 10 with credit 60, then 20. At the row with
                    ' 20, the run for 10 gives 100 - 60 = 40, so its two cells turn pink.
                    If DG.Item(6, Rod1).Value = C_value Then
                        Dol = Dol + DG.Item(4, Rod1).Value
                        Pob = Pob + DG.Item(5, Rod1).Value
                        Rod12 = Rod1
                    Else
                        ' A new numeric value closes the current run, whose last row is Rod1 - 1.
                        ' The totals reset and Rod1 steps back, so the next pass adds this row to
                        ' the new run.
                        If IsNumeric(DG.Item(6, Rod1).Value) Then
                            C_value = DG.Item(6, Rod1).Value
                            Rod12 = Rod1 - 1
                            If Dol - Pob <> 0 Then
                                For Rod2 = FromRowIn To Rod12
                                    DG.Item(6, Rod2).Style.BackColor = Color.LightPink
                                Next
                            End If
                            Dol = 0
                            Pob = 0
                            Rowin = Rod1 - 1
                            FromRowIn = Rod1
                            Rod1 = Rod1 - 1
                        Else
                            ' A non-numeric value neither ends the current run nor adds to its
                            ' totals.
                            Rowin = Rod1
                        End If
                    End If
                Next
                ' The last run has no following row to close it, so it is checked here after the
                ' loop.
                If Dol - Pob <> 0 Then
                    For Rod2 = FromRowIn To Rod12
                        DG.Item(6, Rod2).Style.BackColor = Color.LightPink
                    Next
                End If
                Exit For
            End If
        Next

    End Sub
    Private Sub UltraButton6_Click(sender As Object, e As EventArgs) Handles UltraButton6.Click
        f11_help()
    End Sub

End Class
