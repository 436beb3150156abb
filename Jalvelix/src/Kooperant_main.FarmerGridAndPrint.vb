' Lets the user browse farmers and print their monthly reports. Arrow keys in grid DG load the
' next or previous farmer through _mbush_tedhenat. mbushDG4 fills grid DG4 with one summary row
' per farmer for a production place, year, month and article. A menu item prints the detail report
' for the farmer selected in DG4. The print handler reads the farmer ID back from DG4's column 5,
' so mbushDG4's column order must be kept. Both the key handler and the print query take their
' filters from the same four combos.
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyDown runs before the grid moves its selection, so CurrentRow is still the old row. The
    ''' index is shifted by one here to reach the row the arrow is moving to. Keys other than Up and
    ''' Down are ignored.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        Dim i1 As Integer = Nothing
        'marrim vleren e rreshtit
        If DG.CurrentRow Is Nothing Then Exit Sub
        i1 = DG.CurrentRow.Index

        ' The target row must exist. With 10 rows and index 9 current, i1 becomes 10 and nothing
        ' is loaded.
        If e.KeyCode = Keys.Down Then
            i1 += 1
            If i1 < DG.RowCount Then
                ' Column 0 is read as the farmer ID. If it is not numeric, both ID boxes are
                ' cleared instead of loading.
                If IsNumeric(DG(0, i1).Value) = True Then
                    ' All four filters must be numeric before loading. Otherwise they are marked
                    ' salmon and both ID boxes are emptied, so no earlier farmer stays shown.
                    If IsNumeric(cmb_ProdMesto.Value) = True And IsNumeric(c_viti.Value) = True And IsNumeric(c_muaji.Value) = True And IsNumeric(c_art.Value) = True Then
                        _mbush_tedhenat(DG(0, i1).Value, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
                        ' White clears any salmon mark left by an earlier move that failed.
                        cmb_ProdMesto.Appearance.BackColor = Color.White
                        c_viti.Appearance.BackColor = Color.White
                        c_muaji.Appearance.BackColor = Color.White
                        c_art.Appearance.BackColor = Color.White
                    Else
                        cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
                        c_viti.Appearance.BackColor = Color.LightSalmon
                        c_muaji.Appearance.BackColor = Color.LightSalmon
                        c_art.Appearance.BackColor = Color.LightSalmon
                        t_id_kooperant.Text = ""
                        t_id.Text = ""
                    End If

                Else
                    t_id_kooperant.Value = Nothing
                    t_id.Value = Nothing
                End If
            End If

        ElseIf e.KeyCode = Keys.Up Then
            Try


                ' Up stops at the first row, so at index 0 nothing happens. The steps below mirror
                ' the Down branch using the previous row.
                If i1 > 0 Then
                    i1 -= 1
                    If IsNumeric(DG(0, i1).Value) = True Then
                        If IsNumeric(cmb_ProdMesto.Value) = True And IsNumeric(c_viti.Value) = True And IsNumeric(c_muaji.Value) = True And IsNumeric(c_art.Value) = True Then
                            _mbush_tedhenat(DG(0, i1).Value, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
                            cmb_ProdMesto.Appearance.BackColor = Color.White
                            c_viti.Appearance.BackColor = Color.White
                            c_muaji.Appearance.BackColor = Color.White
                            c_art.Appearance.BackColor = Color.White
                        Else
                            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
                            c_viti.Appearance.BackColor = Color.LightSalmon
                            c_muaji.Appearance.BackColor = Color.LightSalmon
                            c_art.Appearance.BackColor = Color.LightSalmon
                            t_id_kooperant.Text = ""
                            t_id.Text = ""
                        End If

                    Else
                        t_id_kooperant.Value = Nothing
                        t_id.Value = Nothing
                    End If
                End If
            Catch ex As Exception
                ' Errors from loading the row are shown in a message box, not raised.
                MsgBox(ex.ToString)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds DG4 from empty for the given filters, then sets the two total boxes. It uses only
    ''' its arguments and does not read the combos itself.
    ''' </summary>
    Public Sub mbushDG4(ByVal godina As Integer, ByVal muaji As Integer, ByVal oe As String, ByVal artsifra As String)
        DG4.Rows.Clear()

        Dim qry As String
        ' Grouping by farmer ID makes columns 1 to 3 per-farmer sums. IFNULL shows 0 for a farmer
        ' with no deductions. godina and muaji are Integers and are joined into the text directly,
        ' while the two strings are passed as parameters.
        qry = "SELECT CONCAT(Klient_Emri,' ', Klient_Mbiemri,'-', Klient_Vendi), SUM(mat_koop.Koop_VkupnoLitri), SUM(Koop_VkupnoLitri * Koop_Cena), IFNULL(sum(Koop_OdbVlera),0), SUM(Koop_VkupnoLitri * Koop_Cena) - sum(Koop_OdbVlera),Koop_Koop_ID  " &
            " FROM mat_koop , kat_koop" & _
            " WHERE mat_koop.Koop_OrgEd = @oe AND mat_koop.Koop_Godina = " & godina & " AND mat_koop.Koop_Mesec = " & muaji & " AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND mat_koop.Koop_Artikal = @artsifra GROUP BY mat_koop.Koop_Koop_ID "

        Dim dt As New DataTable
        Dim dr As MySqlDataAdapter
        Dim sqlconn As MySqlConnection = Nothing

        Dim vk_kol As Double = 0
        Dim vk_cmim As Double = 0
        Dim vk_OdbVlera As Double = 0
        Dim vk_sasi_CmOd As Double = 0
        Dim vk_ZaIsplata As Double = 0

        Try

            ' The connection is closed right after Fill, so the loop below uses only the
            ' DataTable. The Finally block closes it again if Fill throws.
            sqlconn = New MySqlConnection(My.Settings.DBConnStr)
            sqlconn.Open()
            dt.Clear()

            dr = New MySqlDataAdapter(qry, sqlconn)
            dr.SelectCommand.Parameters.AddWithValue("@oe", oe)
            dr.SelectCommand.Parameters.AddWithValue("@artsifra", artsifra)
            dr.Fill(dt)
            sqlconn.Close()

            If dt.Rows.Count > 0 Then
                For i4 = 0 To dt.Rows.Count - 1
                    ' Rows are inserted in order, so each one lands at the end and grid row i4
                    ' matches table row i4.
                    DG4.Rows.Insert(i4)
                    DG4.Item(0, i4).Value = dt.Rows(i4).Item(0)
                    DG4.Item(1, i4).Value = dt.Rows(i4).Item(1)
                    DG4.Item(2, i4).Value = dt.Rows(i4).Item(2)
                    DG4.Item(3, i4).Value = dt.Rows(i4).Item(3)
                    ' Payable is value minus deductions, for example 1200 - 150 = 1050. It is
                    ' computed here, so the query's own fifth column is never read. If a farmer's
                    ' deductions are all NULL, the query returns 0 for their sum, so this
                    ' subtraction always has a number on both sides.
                    DG4.Item(4, i4).Value = dt.Rows(i4).Item(2) - dt.Rows(i4).Item(3)

                    ' The farmer ID goes last, because the print handler reads it from this
                    ' column.
                    DG4.Item(5, i4).Value = dt.Rows(i4).Item(5)

                    ' Running totals work like this: farmers with 100 and 250 litres and payables
                    ' of 1050 and 400 give 350 and 1450. vk_OdbVlera adds column 2, the gross
                    ' value, and is not displayed.
                    vk_kol += dt.Rows(i4).Item(1)
                    vk_OdbVlera += dt.Rows(i4).Item(2)
                    vk_ZaIsplata += dt.Rows(i4).Item(2) - dt.Rows(i4).Item(3)
                Next

            End If
            ' This is reached even when the query returns no rows, and both totals are then set to
            ' 0.
            setRowNumber(DG4)

            _m4_Vk_Kol.Value = vk_kol

            _m4_ZaIsplata.Value = vk_ZaIsplata

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If sqlconn IsNot Nothing Then sqlconn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Prints the report for the farmer in DG4's current row. If there is no current row or its ID
    ''' cell is DBNull, nothing happens.
    ''' </summary>
    Private Sub ПринтОдбраниотКооперантToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПринтОдбраниотКооперантToolStripMenuItem.Click

        If Me.DG4.CurrentRow Is Nothing OrElse IsDBNull(Me.DG4.Item(5, Me.DG4.CurrentRow.Index).Value) = True Then

        Else

            ' The report kind and its SQL are passed as text. Par_RPT_SQL2 is left empty, and
            ' ShowDialog blocks until the print form closes.
            Dim frm_product As New MatEX_Prodazba_Print
            frm_product.Par_llojPrint = "Kooperant_Poedinecno"
            ' Returns one row per matching mat_koop record: the 31 daily columns, totals, price
            ' and deductions, plus the article name and ODB. ODB is the sum of kat_kompenzim
            ' values for the same farmer, year, month and article, or 0 if there are none. The
            ' filters come from the combos at click time, not from the values passed to mbushDG4.
            ' String values are escaped, and & "" first turns a Nothing value into an empty
            ' string. Year, month and ID are joined in unquoted.
            frm_product.Par_RPT_SQL = "SELECT mat_koop.Koop_Godina, " & _
                                            "mat_koop.Koop_Mesec, " & _
                                            "mat_koop.Koop_Artikal, " & _
                                            "CONCAT('(',Koop_Koop_ID,') ', Klient_Emri, ' ' , Klient_Mbiemri) as EMRI, " & _
                                            "kat_koop.Klient_Emri_MK, " & _
                                            "kat_koop.Klient_Mbiemri_MK, " & _
                                            "kat_koop.Klient_Vendi, " & _
                                            "kat_koop.Klient_Vendi_MK, " & _
                                            "mat_koop.Koop_d1, " & _
                                            "mat_koop.Koop_d2, " & _
                                            "mat_koop.Koop_d3, " & _
                                            "mat_koop.Koop_d4, " & _
                                            "mat_koop.Koop_d5, " & _
                                            "mat_koop.Koop_d6, " & _
                                            "mat_koop.Koop_d7, " & _
                                            "mat_koop.Koop_d8, " & _
                                            "mat_koop.Koop_d9, " & _
                                            "mat_koop.Koop_d10, " & _
                                            "mat_koop.Koop_d11, " & _
                                            "mat_koop.Koop_d12, " & _
                                            "mat_koop.Koop_d13, " & _
                                            "mat_koop.Koop_d14, " & _
                                            "mat_koop.Koop_d15, " & _
                                            " mat_koop.Koop_d16, " & _
                                            "mat_koop.Koop_d17, " & _
                                            "mat_koop.Koop_d18, " & _
                                            "mat_koop.Koop_d19, " & _
                                            "mat_koop.Koop_d20, " & _
                                            "mat_koop.Koop_d21, " & _
                                            "mat_koop.Koop_d22, " & _
                                            "mat_koop.Koop_d23, " & _
                                            "mat_koop.Koop_d24, " & _
                                            "mat_koop.Koop_d25, " & _
                                            "mat_koop.Koop_d26, " & _
                                            "mat_koop.Koop_d27, " & _
                                            "mat_koop.Koop_d28, " & _
                                            "mat_koop.Koop_d29, " & _
                                            "mat_koop.Koop_d30, " & _
                                            "mat_koop.Koop_d31, " & _
                                            "mat_koop.Koop_VkupnoLitri, " & _
                                            "mat_koop.Koop_Cena, " & _
                                            "mat_koop.Koop_OdbProc, " & _
                                            "mat_koop.Koop_OdbVlera, " & _
                                            " IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & c_viti.Value & " AND Kompenzim_Muaji = " & c_muaji.Value & " AND Kompenzim_Art = '" & MySqlHelper.EscapeString(c_art.Value & "") & "'),0) as ODB , art.Art_Emri" & _
                                      " FROM mat_koop , kat_koop, art" & _
                                     " WHERE mat_koop.Koop_Artikal = art.Art_NrIntern AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND  mat_koop.Koop_Koop_ID = " & Me.DG4.Item(5, Me.DG4.CurrentRow.Index).Value & " AND mat_koop.Koop_OrgEd = '" & MySqlHelper.EscapeString(cmb_ProdMesto.Value & "") & "' AND mat_koop.Koop_Godina = " & c_viti.Value & " AND mat_koop.Koop_Mesec = " & c_muaji.Value & " AND mat_koop.Koop_Artikal = '" & MySqlHelper.EscapeString(c_art.Value & "") & "'"
            frm_product.Par_RPT_SQL2 = ""
            frm_product.ShowDialog()
        End If

    End Sub

End Class
