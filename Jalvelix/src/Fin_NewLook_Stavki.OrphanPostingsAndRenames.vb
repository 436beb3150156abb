' Option Compare Text makes the string equality tests below case-insensitive. The code flags
' finance postings for one order whose numeric description matches no document ID in either
' material document table, and colours those grid cells pink. It also lets the user rename the
' account or sub-account on the current grid row and then reloads that row. Sub-account editing
' stays switched off unless the Prg_Fin_Subanalitika setting is 1.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tip_Nal and BR_Nal select the postings to check. Both are spliced directly into the SQL
    ''' text.
    ''' </summary>
    Public Sub F12_help_OUT(Tip_Nal As Integer, BR_Nal As Integer)
        Try
            Dim Mysqlconn As MySqlConnection
            Dim command As MySqlCommand
            Dim adapter As MySqlDataAdapter
            Dim SQLpable1 As String
            Dim TblMK1 As DataTable
            Mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            TblMK1 = New DataTable
            Mysqlconn.Open()
            command = New MySqlCommand
            ' GROUP BY leaves one row per distinct description, so a repeated description is
            ' checked and flagged only once.
            SQLpable1 = "SELECT fin_stav.Fin_Stav_pershkrim FROM fin_stav WHERE fin_stav.Fin_Stav_tip_nal_ID = " & Tip_Nal & " and fin_stav.Fin_Stav_Br_nalog = " & BR_Nal & " GROUP BY fin_stav.Fin_Stav_pershkrim;"
            adapter = New MySqlDataAdapter(SQLpable1, Mysqlconn)
            adapter.Fill(TblMK1)
            Mysqlconn.Close()
            ' The result column takes its name from the first SELECT, so the filter below uses
            ' Mat_FinDok_Out_FID to search IDs from both tables.
            SQLpable1 = "SELECT mat_findok_out.Mat_FinDok_Out_FID FROM mat_findok_out GROUP BY Mat_FinDok_Out_FID  UNION ALL  SELECT mat_findok.Mat_FinDok_FID FROM mat_findok group by Mat_FinDok_FID; "
            Dim TblMK2 As New DataTable
            ' The same connection object is reopened after being closed, so one connection serves
            ' both reads.
            Mysqlconn.Open()
            adapter = New MySqlDataAdapter(SQLpable1, Mysqlconn)
            adapter.Fill(TblMK2)
            Mysqlconn.Close()
            Dim SqlTxt As String
            SqlTxt = ""
            Dim table As New System.Data.DataTable("TableName")
            Dim column As System.Data.DataColumn
            column = New System.Data.DataColumn("FID")
            column.DataType = System.Type.GetType("System.String")
            table.Columns.Add(column)
            Dim WorkRow As DataRow
            WorkRow = table.NewRow()
            If TblMK1.Rows.Count > 0 Then

                For ii = 0 To TblMK1.Rows.Count - 1

                    ' Only numeric descriptions are treated as document IDs. Text descriptions are
                    ' never flagged.
                    If IsNumeric(TblMK1.Rows(ii)(0)) Then
                        ' The value is quoted and compared as text, for example description 1502
                        ' becomes the filter Mat_FinDok_Out_FID = '1502'.
                        Dim Als = TblMK2.Select("Mat_FinDok_Out_FID = '" & TblMK1.Rows(ii)(0) & "'")
                        ' An empty match set means no material document has this ID, so the ID is
                        ' recorded as an orphan.
                        If Als.Count <= 0 Then
                            table.Rows.Add(TblMK1.Rows(ii)(0))
                        End If

                    End If

                Next
            End If
            If table.Rows.Count > 0 Then
                ' The message stays generic, and the colouring that follows points the user to the
                ' affected rows.
                MsgBox("При проверка на Книжења е забележано книжење кое не постои во Материјално, Ве молиме проверете ги следните документи кои ви се со црвено, ако немате потреба од овие книжења можете да ги избришете со делете. " _
               , MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                'оваа цела процедура е едноставна се проверува дали фид е тука ако ни е набројоме гоен бројот од документот најдиме во подготвувакот на фактури
                'и знаеме дека е таму па правиме линија со црвена боја
                Dim Som As String = ""
                ' This compares every orphan ID with every row of grid column 6. Non-numeric cells
                ' are skipped, and a match only changes that cell's back colour.
                For i = 0 To table.Rows.Count - 1
                    Som = table.Rows(i)(0)
                    For ii = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG(6, ii).Value) Then
                            If Som = DG(6, ii).Value Then DG(6, ii).Style.BackColor = Color.LightPink

                        End If
                    Next
                Next


            End If
        Catch ex As Exception
            ' Any database or grid error is shown to the user as the full exception text, and the
            ' method then returns.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub UltraButton7_Click(sender As Object, e As EventArgs) Handles UltraButton7.Click
        ' The order type and number inputs are converted implicitly to Integer when they are
        ' passed.
        F12_help_OUT(txt_tipNalog.Value, txt_nalogbr.Value)

    End Sub

    Private Sub ИзмениИмеНаКонтоToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИзмениИмеНаКонтоToolStripMenuItem.Click

        ' Column 2 holds the account code and column 7 its name.
        If DG.CurrentRow.Index > -1 Then
            ' OrElse stops the empty-string test from running on a DBNull cell.
            If IsDBNull(DG(2, DG.CurrentRow.Index).Value) OrElse DG(2, DG.CurrentRow.Index).Value = "" Then Exit Sub


            If IsNumeric(DG(2, DG.CurrentRow.Index).Value) Then
                Dim Klas As String
                Klas = DG(2, DG.CurrentRow.Index).Value
                ' Codes starting with 120, 121, 220 or 221 open the partner form, for example
                ' 1205. Any other numeric code, such as 4000, opens the account editor instead.
                If Klas.StartsWith("120") Or Klas.StartsWith("121") Or Klas.StartsWith("221") Or Klas.StartsWith("220") Then
                    Dim frm As New Mat_Kat_Kupuvac_Par

                    frm.Lloj_Forme = "Nalog"
                    frm.Konto_ID = DG(2, DG.CurrentRow.Index).Value
                    frm.Konto_Emri = DG(7, DG.CurrentRow.Index).Value
                    frm.ShowDialog()

                Else
                    Dim FRM As New Fin_NewLook_Konto_new
                    FRM.Par_Konto = DG(2, DG.CurrentRow.Index).Value
                    FRM.Par_Llojforme = "Edit"
                    FRM.ShowDialog()
                End If

                ' After the dialog closes, the code is looked up again. The row then takes the
                ' values left in Fin_Konto, Fin_Konto_Emri and fin_Konto_Mora_Sub, so edits show
                ' without a full reload.
                Call konto_kerko(DG(2, DG.CurrentRow.Index).Value)
                DG(2, DG.CurrentRow.Index).Value = Fin_Konto
                DG(7, DG.CurrentRow.Index).Value = Fin_Konto_Emri
                DG(16, DG.CurrentRow.Index).Value = fin_Konto_Mora_Sub


            Else

            End If

        End If
    End Sub


    ''' <summary>
    ''' Columns 8 and 9 hold the sub-account code and name. This edit only runs when the
    ''' subanalytics setting is 1.
    ''' </summary>
    Private Sub ИзмениИмеНаСубКонтоToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ИзмениИмеНаСубКонтоToolStripMenuItem.Click
        If DG.CurrentRow.Index > -1 Then
            If My.Settings.Prg_Fin_Subanalitika = 1 Then

                If IsDBNull(DG(8, DG.CurrentRow.Index).Value) OrElse DG(8, DG.CurrentRow.Index).Value = "" Then Exit Sub


                If IsNumeric(DG(8, DG.CurrentRow.Index).Value) Then
                    Dim frm As New Mat_Kat_Kupuvac_Par

                    frm.Lloj_Forme = "NalogSub"
                    frm.Konto_ID = DG(8, DG.CurrentRow.Index).Value
                    frm.Konto_Emri = DG(9, DG.CurrentRow.Index).Value
                    frm.ShowDialog()
                    ' Looking the sub-account up again refreshes columns 8 and 9 from
                    ' Fin_Sub_Konto and Fin_Sub_Konto_Emri.
                    Call konto_kerko_Sub(DG(8, DG.CurrentRow.Index).Value)
                    DG(8, DG.CurrentRow.Index).Value = Fin_Sub_Konto
                    DG(9, DG.CurrentRow.Index).Value = Fin_Sub_Konto_Emri


                Else

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' The first menu item is always enabled. The second is enabled only under the same
    ''' subanalytics setting that the sub-account handler checks.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opened(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Opened
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            ContextMenuStrip1.Items(0).Enabled = True
            ContextMenuStrip1.Items(1).Enabled = True

        Else
            ContextMenuStrip1.Items(0).Enabled = True
            ContextMenuStrip1.Items(1).Enabled = False
        End If
    End Sub
End Class
