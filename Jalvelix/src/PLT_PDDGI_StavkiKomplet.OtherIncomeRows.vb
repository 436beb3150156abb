' Saves, deletes, totals and exports the rows entered in the second grid DG2 of this form. Saving
' first deletes the database rows whose ids sit in DG2 column 10, then writes each filled grid row
' back, and then switches the view to grid DG. DG is refilled for the start and stop month range,
' and the total boxes are summed from it. The shared flag fshirjaDeshtoi carries a delete failure
' from the delete routines to their callers, so that inserts or grid removals are skipped.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Plt_PDDGI_StavkiKomplet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by fshej_Drugi and fshej_Drugi_njo; True means the last delete threw and its error was
    ''' already shown to the user.
    ''' </summary>
    Private fshirjaDeshtoi As Boolean

    ''' <summary>
    ''' Does nothing when DG2 has no rows, so the view switch and totals below happen only after at
    ''' least one row was processed.
    ''' </summary>
    Private Sub btn_SnimiDrugi_Click(sender As Object, e As EventArgs) Handles btn_SnimiDrugi.Click
        If DG2.Rows.Count > 0 Then
            For i = 0 To DG2.Rows.Count - 1
                fshej_Drugi()
                ' A failed delete aborts the whole save, leaving the grid and view unchanged so
                ' the user can retry.
                If fshirjaDeshtoi Then Exit Sub
                ' Rows with an empty first cell are not inserted, but they still go through the
                ' loop.
                If Not DG2.Item(0, i).Value = Nothing Then
                    Dim placeholder As String
                    placeholder = DG2.Item(0, i).Value
                    ' The code is padded to two digits, so "5" becomes "05" and "12" stays "12".
                    ' Grid columns are passed in the order 2, 3, 4, 9, 7, 6, 8, 5, not in grid
                    ' order. The date is the first day of the stop month.
                    Incizo_Stavki_Drugi(Par_FirmaID, _
                                        t_EDB.Text, _
                                        t_Subjekt.Text, _
                                        t_God.Text, _
                                        t_ulica.Text, _
                                        t_ulicabr.Text, _
                                        t_Nasmesto.Text, _
                                        t_Mesto.Text, _
                                        t_tel.Text, _
                                        t_fax.Text, _
                                        t_email.Text, _
                                        placeholder.PadLeft(2, "0"), _
                                        DG2.Item(2, i).Value, _
                                        DG2.Item(3, i).Value, _
                                        DG2.Item(4, i).Value, _
                                        Par_M_Stop, _
                                        Par_G_Stop, _
                                        DG2.Item(9, i).Value, _
                                        DG2.Item(7, i).Value, _
                                        DG2.Item(6, i).Value, _
                                        DG2.Item(8, i).Value, _
                                        DG2.Item(5, i).Value, _
                                        CDate("1." & Par_M_Stop & "." & Par_G_Stop))

                End If
            Next


            ' After saving, DG2 is emptied and hidden, and the summary grid DG and its total
            ' fields take its place.
            DG2.Rows.Clear()
            btn_SnimiDrugi.Visible = False
            btn_Drugi.Visible = True
            DG.Visible = True
            DG2.Visible = False

            Dim DatumOD, DatumDO As Date
            ' CDate parses the "1.month.year" text under the current culture, so it relies on
            ' day.month.year order being accepted.
            DatumOD = CDate("1." & Par_M_Start & "." & Par_G_Start)
            DatumDO = CDate("1." & Par_M_Stop & "." & Par_G_Stop)

            UltraLabel11.Visible = True
            t_bturo.Visible = True
            t_odbitoci.Visible = True
            t_danOsl.Visible = True
            t_persDan.Visible = True
            t_neto.Visible = True

            btn_Print.Visible = True
            Btn_SnimiDisk.Visible = True

            ' This must run before the totals below, because mbush_Gjithsejt reads whatever DG
            ' holds at that moment.
            mbush_DG(DatumOD, DatumDO)

            t_bturo.Value = mbush_Gjithsejt(4)
            t_odbitoci.Value = mbush_Gjithsejt(5)
            t_danOsl.Value = mbush_Gjithsejt(6)
            t_persDan.Value = mbush_Gjithsejt(7)
            t_neto.Value = mbush_Gjithsejt(8)
        End If
    End Sub

    ''' <summary>
    ''' Uses one connection for all rows. Errors are shown in a message box and set fshirjaDeshtoi,
    ''' so the caller stops before its inserts.
    ''' </summary>
    Sub fshej_Drugi()

        ' Reset on every call, so the flag reflects only this run.
        fshirjaDeshtoi = False
        Try
            Using mycn4 As New MySqlConnection(sqlserver)
            Dim cmd4 As New MySqlCommand
            Dim sql_str4 As String

            mycn4.Open()
            For i = 0 To DG2.Rows.Count - 1
                ' Only rows that carry a numeric id in column 10 have a database row to delete.
                ' Newly typed rows are skipped.
                If IsNumeric(DG2.Item(10, i).Value) Then
                    sql_str4 = "DELETE FROM plt_pddgi WHERE plt_pddgi.pddgi_ID = @id ;"
                    With cmd4
                        .CommandText = sql_str4
                        .Connection = mycn4
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@id", DG2.Item(10, i).Value)
                        .ExecuteNonQuery()
                    End With

                End If
            Next
            mycn4.Close()
            End Using
        Catch ex As Exception
            fshirjaDeshtoi = True
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub fshej_Drugi_njo(pddgiid As Integer)

        fshirjaDeshtoi = False
        Try
            Using mycn4 As New MySqlConnection(sqlserver)
            Dim cmd4 As New MySqlCommand
            Dim sql_str4 As String

            mycn4.Open()

            ' The id is an Integer, so the concatenated text can only be digits.
            sql_str4 = "DELETE FROM plt_pddgi WHERE plt_pddgi.pddgi_ID = " & pddgiid & " ;"
            With cmd4
                .CommandText = sql_str4
                .Connection = mycn4
                .ExecuteNonQuery()
            End With


            mycn4.Close()
            End Using
        Catch ex As Exception
            fshirjaDeshtoi = True
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub DG2_KeyDown(sender As Object, e As KeyEventArgs) Handles DG2.KeyDown
        Try
            ' The placeholder new row has no stored record, so Delete is ignored there.
            If Not DG2.CurrentRow.IsNewRow Then
                Select Case e.KeyCode
                    Case Is = Keys.Delete
                        If IsNumeric(DG2.Item(10, DG2.CurrentRow.Index).Value) Then
                            fshej_Drugi_njo(DG2.Item(10, DG2.CurrentRow.Index).Value)
                            ' The grid row is removed only after its database delete succeeded,
                            ' which keeps the grid and the table in step. Rows without a numeric
                            ' id are left to the grid's own handling. Any exception in this
                            ' handler, for example when there is no current row, is silently
                            ' ignored.
                            If Not fshirjaDeshtoi Then DG2.Rows.Remove(DG2.CurrentRow)
                        End If
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds up column kolona across every DG row and returns 0 when DG is empty. For example, cells
    ''' 100, 250 and 50 give 400.
    ''' </summary>
    Function mbush_Gjithsejt(kolona As Integer) As Double
        If DG.Rows.Count > 0 Then
            mbush_Gjithsejt = 0
            For i = 0 To DG.Rows.Count - 1
                mbush_Gjithsejt = mbush_Gjithsejt + DG.Item(kolona, i).Value
            Next
            Exit Function
        End If
        mbush_Gjithsejt = 0
    End Function

    Private Sub btn_Print_Click(sender As Object, e As EventArgs) Handles btn_Print.Click
        kontrollo_kaSifra(t_EDB.Text)
    End Sub

    ''' <summary>
    ''' Finds each distinct pddgi_punSifra stored for this EDB between the first days of the start
    ''' and stop months. It then opens one modal print form per code, one after another.
    ''' </summary>
    Sub kontrollo_kaSifra(EDBJA As String)
        Dim mycn4 As New MySqlConnection()
        Dim Da4 As MySqlDataAdapter
        Dim Dt4 As New DataTable
        Dim qkemi As String
        Dim ddatum As Date, ddatumdo As Date

        ddatum = CDate("01." & Par_M_Start & "." & Par_G_Start)
        ddatumdo = CDate("01." & Par_M_Stop & "." & Par_G_Stop)

        mycn4.ConnectionString = sqlserver
        mycn4.Open()

        qkemi = "SELECT plt_pddgi.pddgi_punSifra FROM plt_pddgi WHERE plt_pddgi.pddgi_DatumMes BETWEEN '" & Format(ddatum, "yyyy-MM-dd") & "' AND '" & Format(ddatumdo, "yyyy-MM-dd") & "' AND  plt_pddgi.pddgi_FirmaEDB = @edb GROUP BY plt_pddgi.pddgi_punSifra"
        Da4 = New MySqlDataAdapter(qkemi, mycn4)
        Da4.SelectCommand.Parameters.AddWithValue("@edb", EDBJA)
        Dt4.Clear()
        Try
        ' If the query fails, the error is shown and Dt4 stays empty, so no print form opens. The
        ' connection is closed either way.
        Da4.Fill(Dt4)
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
        mycn4.Close()
        End Try

        If Dt4.Rows.Count > 0 Then
            For i = 0 To Dt4.Rows.Count - 1
                Dim fr As New Plt_PDDGI_Print
                fr.Par_D_Start = ddatum
                fr.Par_D_Stop = ddatumdo
                fr.Par_EDB = EDBJA
                fr.Par_pddgisifra = Dt4.Rows(i).Item(0)
                fr.Par_llojforme = "SUM"
                fr.ShowDialog()
            Next
        End If
    End Sub

    Private Sub Btn_SnimiDisk_Click(sender As Object, e As EventArgs) Handles Btn_SnimiDisk.Click
        Dim DatumOD, DatumDO As Date
        ' These dates use the same first-of-month construction as the save routine.
        DatumOD = CDate("01." & Par_M_Start & "." & Par_G_Start)
        DatumDO = CDate("01." & Par_M_Stop & "." & Par_G_Stop)


        Dim fr As New Par_Input_Custom
        Dim rezu As String
        Dim knigovoditelEDBG As String = ""
        Me.Text = ""
        rezu = ""

        ' The prompt text is filled only for the "mk" language, and otherwise stays empty.
        Select Case Funkcionet_Perbashketa._gjuha
            Case "mk"
                knigovoditelEDBG = "Внесет ЕМБГ  - на Одговорното лице кое е рег. во УЈП"
        End Select
        ' The previously stored value is offered as the default. A cancelled dialog does nothing.
        If fr.ShowDialog(knigovoditelEDBG, "ЕМБГ на Одговорно лице рег. во УЈП", Variables.UJP_EDBG_Knig, rezu, False) = Windows.Forms.DialogResult.OK Then
            ' An empty answer blocks the export with a message. A non-empty answer is remembered
            ' for the next export before incizo_TXT_SUMAR writes the file for the range.
            If rezu = "" Or rezu = Nothing Then
                MsgBox("Без ЕМБГ на одговорното лице кое е регистрирано во УЈП, неможе да се креира XML file")
            Else
                Variables.UJP_EDBG_Knig = rezu
                incizo_TXT_SUMAR(DatumOD, DatumDO)
                MsgBox("Податоците се Снимени во Избраниот Фолдер ", MsgBoxStyle.Information)
            End If
        End If
    End Sub

End Class
