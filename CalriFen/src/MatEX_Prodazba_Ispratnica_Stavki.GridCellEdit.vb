' Handles edits in the DG grid on this form. DG_CellEndEdit picks its work by the edited column:
' it looks up articles, warns on stock, keeps columns 4, 23 and 24 consistent, fills the columns
' 32 and 33 name pair, and calls the Matematika_DDVMK_* helpers before recalculating totals.
' Nama_Emrin_Konto and kthe_OE_Emrin each open their own MySQL connection per call from
' My.Settings.DBConnStr and show any exception in a message box. Option Compare Text makes string
' comparisons such as _gjuha() = "mk" case-insensitive.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinEditors


Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns Anal_Emri only when exactly one konplan_anal row matches the account; zero or
    ''' several matches give "". If an exception is caught, the function is never assigned and
    ''' returns Nothing.
    ''' </summary>
    Function Nama_Emrin_Konto(ByVal konto As String) As String

        Dim sSql As String
        Dim DT1 As DataTable
        Dim RecordCount As Integer


        sSql = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"

        DT1 = New DataTable


        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            conn.Open()

            Dim Sq1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, conn)
            Dim DA1 As MySql.Data.MySqlClient.MySqlDataAdapter

            Sq1.Parameters.AddWithValue("@konto", konto)

            DT1.Clear()
            DA1 = New MySql.Data.MySqlClient.MySqlDataAdapter(Sq1)
            DA1.Fill(DT1)

            conn.Close()


            RecordCount = DT1.Rows.Count


            ' A duplicate account code gives two rows, which falls to the empty result rather than
            ' picking one.
            If RecordCount = 1 Then

                Nama_Emrin_Konto = DT1.Rows(0).Item(0)

            Else

                Nama_Emrin_Konto = ""


            End If


            Sq1 = Nothing
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Runs even when the constructor or Open failed, so the connection is released on
            ' every path.
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Function


#Region " Grid Events "

    ''' <summary>
    ''' Every branch ends in mat_Shumat_Gjithsej except a zero quantity in column 4, which removes
    ''' the row, recalculates totals itself and exits.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim rows As Integer
        rows = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex

            Case 0 'Rendor
            Case 1 'Sifra
                ' Cleared before each lookup so that a value left from an earlier edit is not
                ' passed to ArtID_Kerko below.
                AABrowse = ""
                Dim art As String = DG.Item(1, DG.CurrentRow.Index).Value
                If IsNumeric(art) Then
                    ' Numeric codes longer than 6 digits are padded to 13 and searched with "B";
                    ' shorter ones are padded to 6 and searched with "S". For example, "12345"
                    ' becomes "012345", and "123456789" becomes "0000123456789".
                    If art.Length > 6 Then
                        art = art.PadLeft(13, "0"c)
                        ArtID_Kerko(art, "B")
                    Else
                        art = art.PadLeft(6, "0"c)
                        ArtID_Kerko(art, "S")
                    End If
                    Matematika_DDVMK_4(rows)
                Else
                    Art_Emri_Nuk_Egziston(art)
                    ArtID_Kerko(AABrowse, "S")
                    Matematika_DDVMK_4(rows)

                    ' Uses the account in txt_PR1_konto and the date in cmb_DataOD, and warns only
                    ' when stock is negative. Any language other than "sq" or "tr" gets the same
                    ' Macedonian text as "mk".
                    If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, CStr(DG.Item(1, rows).Value), cmb_DataOD.Value) < 0 Then
                        If _gjuha() = "mk" Then
                            MsgBox("Нема залиха за артиклот: " & DG.Item(1, rows).Value & "    Ве молиме направете внес за артиклот ", MsgBoxStyle.Critical, "Внимание !!!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, rows).Value & "    Ju lutemi bëni hyrje për artikullin ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Ürün ile ilgili stok yok : " & DG.Item(1, rows).Value & "   Lütfen ürünü girin- şu an ki stok ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        Else
                            MsgBox("Нема залиха за артиклот: " & DG.Item(1, rows).Value & "    Ве молиме направете внес за артиклот ", MsgBoxStyle.Critical, "Внимание !!!!")
                        End If
                    End If

                End If
            Case 2 'Artikull
                AABrowse = ""
                Dim art As String = DG.Item(2, DG.CurrentRow.Index).Value
                ' Numeric input in the name column is left untouched; only text is resolved to an
                ' article.
                If IsNumeric(art) Then
                Else

                    Art_Emri_Nuk_Egziston(art)
                    ArtID_Kerko(AABrowse, "S")


                End If
            Case 3 'x ne qmim
            Case 4 'vleft
                If IsNumeric(DG.Item(4, rows).Value) Then
                    ' A quantity of zero deletes the whole row instead of keeping an empty line.
                    If DG.Item(4, rows).Value = 0 Then
                        DG.Rows.RemoveAt(rows)
                        mat_Shumat_Gjithsej()
                        Exit Sub
                    Else

                        ' The warning fires when the stock is below the entered quantity, but the
                        ' quantity is kept. The stock is queried again to show its value in the
                        ' message.
                        If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rows).Value, cmb_DataOD.Value) < DG.Item(4, rows).Value Then
                            If _gjuha() = "mk" Then
                                MsgBox("Нема залиха за артиклот: " & DG.Item(1, rows).Value & "    Ве молиме направете внес за артиклот. Моменталната залиха е : " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rows).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "Внимание !!!!")

                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, rows).Value & "    Ju lutemi bëni hyrje për artikullin. Rezerva momentale është: " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rows).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "KUJDES !!!!")

                            ElseIf _gjuha() = "tr" Then
                                MsgBox("Ürün ile ilgili stok yok : " & DG.Item(1, rows).Value & "    Lütfen ürünü girin- şu an ki stok: " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rows).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "KUJDES !!!!")
                            Else
                                MsgBox("Нема залиха за артиклот: " & DG.Item(1, rows).Value & "    Ве молиме направете внес за артиклот. Моменталната залиха е : " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rows).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "Внимание !!!!")
                            End If


                        End If

                        If IsNumeric(DG.Item(4, rows).Value) Then




                            ' Column 23 is column 4 divided by column 24. For example, 12 / 6
                            ' gives 2. A column 24 value of zero or less sets 0 and avoids
                            ' dividing by zero.
                            If DG.Item(24, rows).Value > 0 Then
                                Dim t As Double
                                t = DG.Item(4, rows).Value

                                DG.Item(23, rows).Value = t / DG.Item(24, rows).Value

                            Else
                                DG.Item(23, rows).Value = 0
                            End If
                        Else
                            DG.Item(23, rows).Value = 0
                        End If



                    End If
                End If

                ' Runs for any column 4 edit that did not remove the row, including non-numeric
                ' input.
                Matematika_DDVMK_4(rows)

            Case 5 'x ne saldo s'due
                Matematika_DDVMK_5(rows)

            Case 6 'VAL1
                Matematika_DDVMK_6(rows)
            Case 7 'KURS
                Matematika_DDVMK_7(rows)
            Case 8 'D/K

            Case 9 'PDV D1
                Matematika_DDVMK_9(rows)
            Case 10
                Matematika_DDVMK_10(rows)
            Case 11 'Import D1
                Matematika_DDVMK_11(rows)
            Case 12 '% ZADOLZHI
                Matematika_DDVMK_12(rows)


            ' This is the inverse of the column 4 branch: column 4 = column 23 × column 24. For
            ' example, 2 × 6 gives 12. Non-numeric input zeroes both columns.
            Case 23 'kolicina centrale
                If IsNumeric(DG.Item(23, rows).Value) Then
                    Dim ks As Double
                    Dim vlera As Double
                    ks = DG.Item(23, rows).Value

                    vlera = ks * DG.Item(24, rows).Value

                    DG.Item(4, rows).Value = vlera
                    DG.Item(23, rows).Value = ks
                    Matematika_DDVMK_4(rows)

                Else
                    DG.Item(4, rows).Value = 0
                    DG.Item(23, rows).Value = 0
                End If


            Case 25
                Matematika_25(rows)
            Case 32

                ' A null cell is passed as "", so the LIKE pattern becomes "%" and matches every
                ' row.
                kthe_OE_Emrin(rows, NotNull(DG.Item(32, rows).Value, ""))


        End Select


        ' Totals are recalculated after every edit, whichever column changed.
        mat_Shumat_Gjithsej()

    End Sub
    ''' <summary>
    ''' Prefix search: "10" matches codes such as "101". The first returned row overwrites both the
    ''' typed column 32 and column 33 with a code and name. No match clears both cells.
    ''' </summary>
    Sub kthe_OE_Emrin(ByVal row As Integer, ByVal oe As String)
        Dim sSql As String
        Dim DT1 As DataTable

        sSql = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM njesia_pune Where NjesiaPune_Konto like @oe"

        DT1 = New DataTable


        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim Sq1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, conn)
            Dim DA1 As MySql.Data.MySqlClient.MySqlDataAdapter

            ' The wildcard is added to the parameter value, not the SQL text, so the input stays a
            ' bound parameter.
            Sq1.Parameters.AddWithValue("@oe", oe & "%")

            DT1.Clear()
            DA1 = New MySql.Data.MySqlClient.MySqlDataAdapter(Sq1)
            DA1.Fill(DT1)

            conn.Close()

            If DT1.Rows.Count = 0 Then
                DG.Item(32, row).Value = ""
                DG.Item(33, row).Value = ""
            Else
                DG.Item(32, row).Value = DT1.Rows(0).Item(0)
                DG.Item(33, row).Value = DT1.Rows(0).Item(1)
            End If


            Sq1 = Nothing
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Renumbers column 0 from 1 for every row each time a row is entered, so numbering stays
    ''' contiguous after a row is removed in the column 4 branch.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter

        For a As Integer = 0 To DG.Rows.Count - 1
            DG.Item(0, a).Value = a + 1
        Next


    End Sub

#End Region


End Class
