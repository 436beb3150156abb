' Looks up an article by its internal number in MySQL, fills the current row of grid DG with its
' codes, prices and tax rate, and shows a row's figures in the summary controls. ArtID_Kerko picks
' which price columns to copy from two inputs: the DDVMK flag and the first three characters of
' txt_PR1_konto. It also writes a margin percentage into column 16. DG_CellEnter calls
' Grup_Art_Change when column 1 holds a six-character numeric value, and clears the summary
' controls otherwise. DG_RowEnter keeps column 0 numbered, and DG_KeyDown deletes rows. Every
' method reaches grid cells by fixed column index, so the column layout of DG is shared state that
' all of them depend on.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient.SqlConnection
Imports System.Drawing.Color
Imports System.Windows.Forms.DataGridView
Imports System.String
Imports System.Data


Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the outer branch in ArtID_Kerko. When True, the with-DDV prices go into their own
    ''' columns and column 15 gets the tax percentage. When False, the net prices are copied into
    ''' the with-DDV columns as well, and column 15 gets 0.
    ''' </summary>
    Dim DDVMK As Boolean
#Region "  Artikulli_ID_KERKO"
    ''' <summary>
    ''' Matches on Art_NrIntern, not Art_ID, and uses only the first returned row. If nothing
    ''' matches, the grid is left untouched. Results always go to DG.CurrentRow, so a current row
    ''' must exist before this is called.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)

        Dim cn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        cn.ConnectionString = My.Settings.DBConnStr
        Dim subkon As String
        Dim sql_txt As String


        ' The Item indexes used below follow this SELECT order: 0 Art_ID, 1 NrIntern, 2 Emri, 4
        ' Njesia, 5 and 6 Pakic net and with DDV, 7 and 8 Furnizues net and with DDV, 11
        ' Tatim_Perqin, 12 and 13 Shumic net and with DDV. Adding or reordering columns here
        ' shifts every index. The inner join also means an article whose tax ID has no
        ' llojtatimesh row is not found.
        sql_txt = " SELECT art.Art_ID, " & _
 "art.Art_NrIntern, " & _
 "art.Art_Emri, " & _
 "art.Art_Tatim_ID, " & _
 "art.Art_Njesia, " & _
 "art.Art_Cmimi_Pakic, " & _
 " art.Art_Cmimi_Pakic_DDV, " & _
 "art.Art_Cmimi_Furnizues, " & _
 "art.Art_Cmimi_Furnizues_DDV, " & _
 " art.Art_MK, " & _
 "art.Art_Sherbim, " & _
 "llojtatimesh.Tatim_Perqin, " & _
 " art.Art_Cmimi_Shumic, " & _
 " art.Art_Cmimi_Shumic_DDV" & _
 " FROM " & _
 "	art, " & _
 "	llojtatimesh " & _
 "WHERE " & _
 "	art.Art_NrIntern = @artikulli_id " & _
 " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"

        ' Open is outside the Try, so a failed open goes straight to the caller. Once the
        ' connection is open, the Finally closes it even if Fill throws, because the adapter
        ' leaves an already-open connection open.
        cn.Open()
        Try
        da = New MySqlDataAdapter(sql_txt, cn)
        ' Binding the typed text as a parameter keeps it out of the SQL string.
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        da.Fill(dt)
        Finally
        cn.Close()
        End Try

        ' An account text shorter than three characters gives a shorter subkon, which matches
        ' neither 663 nor 660.
        subkon = Microsoft.VisualBasic.Left(txt_PR1_konto.Text, 3)
        ' There are six near-identical blocks: two DDV modes times three account prefixes. They
        ' differ only in which price source and with-DDV values reach columns 6, 10 to 12, 17 to
        ' 20 and 28 to 31, so a change to the column layout must be repeated in all six.
        If DDVMK = True Then
            ' DDV i hapur
            If dt.Rows.Count <> 0 Then
                ' Captured once, so every write in this block lands on the same row, whichever
                ' cell triggered the lookup.
                Dim r As Integer = DG.CurrentRow.Index
                If subkon = "663" Then
                    ' Columns 1 to 3 get the internal number, name and unit, and columns 5, 6, 9
                    ' and 10 start from the supplier price. Discounts and amounts (7, 8, 11, 13,
                    ' 14, 20 to 22) are reset to 0.
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1                                ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(8)
                    DG(7, r).Value = 0
                    DG(8, r).Value = 0
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(8)
                    DG(11, r).Value = 0
                    If DDVMK = True Then
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0

                    DG(16, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(5)
                    DG(19, r).Value = dt.Rows(0).Item(6)
                    DG(20, r).Value = 0
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    ' Column 27 holds Art_ID, which Grup_Art_Change shows after "BarCode:".
                    ' Columns 28 and 29 keep the supplier price and columns 30 and 31 the sale
                    ' price, as this branch set them.
                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(8)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(5)        'smfurnizues zgj e re
                    DG(31, r).Value = dt.Rows(0).Item(6)        'smfurnizuesDDV  ZGJ re
                    Dim marzha As Double
                    ' The Double conversions sit inside the Try, so a NULL price is reported by
                    ' the Catch and column 16 keeps 0.
                    Try
                    Dim CP1 As Double = dt.Rows(0).Item(5)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        ' Margin is the sale price over the supplier price, in percent: CP1 120
                        ' and CP2 100 give (12000 - 10000) / 100 = 20.
                        ' A CP2 of 0 has no margin, so column 16 keeps 0.
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2
                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        ' Shows the full exception text, then continues with the margin left at 0.
                        MsgBox(ex.ToString)
                    End Try
                ElseIf subkon = "660" Then                            ' snabim nga jashte
                    ' Account prefix 660 differs from 663 only in the sale-price source: columns
                    ' 18, 19, 30 and 31 take the Shumic prices (Item 12 and 13) instead of the
                    ' Pakic ones.
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1              '               ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(8)
                    DG(7, r).Value = 0
                    DG(8, r).Value = 0
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(8)
                    DG(11, r).Value = 0
                    If DDVMK = True Then
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0

                    DG(16, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(12)
                    DG(19, r).Value = dt.Rows(0).Item(13)
                    DG(20, r).Value = 0
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(8)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(12)        'smfurnizues zgj e re
                    DG(31, r).Value = dt.Rows(0).Item(13)        'smfurnizuesDDV  ZGJ re
                    Dim marzha As Double
                    Try
                    ' The margin is measured against the Shumic price here. CP1 90 with CP2 100
                    ' gives (9000 - 10000) / 100 = -10, so a negative margin is possible.
                    Dim CP1 As Double = dt.Rows(0).Item(12)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2
                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                Else
                    ' Any other prefix, including an empty or short account text, fills the row
                    ' exactly as the 663 block does.
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1              '               ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(8)
                    DG(7, r).Value = 0
                    DG(8, r).Value = 0
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(8)
                    DG(11, r).Value = 0
                    If DDVMK = True Then
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0

                    DG(16, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(5)
                    DG(19, r).Value = dt.Rows(0).Item(6)
                    DG(20, r).Value = 0
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(8)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(5)        'smfurnizues zgj e re
                    DG(31, r).Value = dt.Rows(0).Item(6)        'smfurnizuesDDV  ZGJ re
                    Dim marzha As Double
                    Try
                    Dim CP1 As Double = dt.Rows(0).Item(5)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2
                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If

            End If
        Else
            ' DDV i mbyllur
            If dt.Rows.Count <> 0 Then
                ' Without DDV, every with-DDV column repeats a net value. Columns 6, 10, 12 and 29
                ' get the supplier price (Item 7), and columns 19, 20 and 31 get the same sale
                ' price as column 18. Column 17 is also zeroed.
                Dim r As Integer = DG.CurrentRow.Index
                If subkon = "663" Then
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1              '               ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(7)
                    DG(7, r).Value = 0              'rabat
                    DG(8, r).Value = 0              'iznos rabati
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(7)
                    ' Only this 663 block puts the supplier price in column 11. The 660 block and
                    ' the fallback block set it to 0.
                    DG(11, r).Value = dt.Rows(0).Item(7)

                    If DDVMK = True Then
                        ' Inside this outer branch DDVMK is False, so column 15 always receives 0
                        ' here.
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If

                    DG(12, r).Value = dt.Rows(0).Item(7)
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0


                    DG(16, r).Value = 0
                    DG(17, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(5)
                    DG(19, r).Value = dt.Rows(0).Item(5)
                    DG(20, r).Value = dt.Rows(0).Item(5)
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(7)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(5)
                    DG(31, r).Value = dt.Rows(0).Item(5)
                    Dim marzha As Double
                    Try
                    Dim CP1 As Double = dt.Rows(0).Item(5)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2

                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                ElseIf subkon = "660" Then
                    ' As in the 663 block, except that columns 18 to 20, 30 and 31 take the Shumic
                    ' net price (Item 12), and the margin uses it as CP1.
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1              '               ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(7)
                    DG(7, r).Value = 0              'rabat
                    DG(8, r).Value = 0              'iznos rabati
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(7)
                    DG(11, r).Value = 0
                    If DDVMK = True Then
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If
                    DG(12, r).Value = dt.Rows(0).Item(7)
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0


                    DG(16, r).Value = 0
                    DG(17, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(12)
                    DG(19, r).Value = dt.Rows(0).Item(12)
                    DG(20, r).Value = dt.Rows(0).Item(12)
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(7)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(12)
                    DG(31, r).Value = dt.Rows(0).Item(12)

                    Dim marzha As Double
                    Try
                    Dim CP1 As Double = dt.Rows(0).Item(12)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2

                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                Else
                    ' The fallback prefix matches the 663 block, using Pakic net prices, except
                    ' that column 11 is 0.
                    DG(1, r).Value = dt.Rows(0).Item(1)
                    DG(2, r).Value = dt.Rows(0).Item(2)
                    DG(3, r).Value = dt.Rows(0).Item(4)
                    DG(4, r).Value = 1              '               ' sasija
                    DG(5, r).Value = dt.Rows(0).Item(7)
                    DG(6, r).Value = dt.Rows(0).Item(7)
                    DG(7, r).Value = 0              'rabat
                    DG(8, r).Value = 0              'iznos rabati
                    DG(9, r).Value = dt.Rows(0).Item(7)
                    DG(10, r).Value = dt.Rows(0).Item(7)
                    DG(11, r).Value = 0
                    If DDVMK = True Then
                        DG(15, r).Value = dt.Rows(0).Item(11)       '% DDV
                    Else
                        DG(15, r).Value = 0
                    End If
                    DG(12, r).Value = dt.Rows(0).Item(7)
                    DG(13, r).Value = 0
                    DG(14, r).Value = 0


                    DG(16, r).Value = 0
                    DG(17, r).Value = 0
                    DG(18, r).Value = dt.Rows(0).Item(5)
                    DG(19, r).Value = dt.Rows(0).Item(5)
                    DG(20, r).Value = dt.Rows(0).Item(5)
                    DG(21, r).Value = 0
                    DG(22, r).Value = 0

                    DG(27, r).Value = dt.Rows(0).Item(0)        'Art.ID
                    DG(28, r).Value = dt.Rows(0).Item(7)        'Furnizues ZGJ e vjeter
                    DG(29, r).Value = dt.Rows(0).Item(7)        'Furnizues_DDV ZGJ e vjeter
                    DG(30, r).Value = dt.Rows(0).Item(5)
                    DG(31, r).Value = dt.Rows(0).Item(5)

                    Dim marzha As Double
                    Try
                    Dim CP1 As Double = dt.Rows(0).Item(5)                              'sm_Furnizues
                    Dim CP2 As Double = dt.Rows(0).Item(7)                          ' Cmimi_Furnizues
                        If CP2 <> 0 Then
                            marzha = (((100 * CP1)) - (100 * CP2)) / CP2
                            DG(16, r).Value = marzha
                        End If
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If

            End If
        End If
    End Sub
#End Region

#Region "------------- Grup Artikulli change "
    ''' <summary>
    ''' Runs on every cell entry and reads column 1 of the current row, not the entered cell. A
    ''' numeric value of exactly six characters, such as "012345", refreshes the summary. A numeric
    ''' value of any other length leaves the summary as it was. Empty or text values clear it. All
    ''' exceptions are ignored.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter

        Try

            If IsNumeric(DG(1, DG.CurrentRow.Index).Value) = True Then
                ' The length test runs on the text form of the cell, so leading zeros count toward
                ' the six characters.
                Dim artikulli_id As String = DG(1, DG.CurrentRow.Index).Value
                If artikulli_id.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            Else
                GRP_BOX.Text = ""
                A_Cena.Value = 0
                A_Rabat.Value = 0
                a_CenaBezDDV.Value = 0
                A_IznosDDV.Value = 0
                A_CenaSoDDV.Value = 0
                A_CenaSoDDV2.Value = 0
                A_Marzha_Per.Value = 0
                A_Prod_cenabezDDV.Value = 0
                A_Prod_IznosDDV.Value = 0
                A_Prod_Iznos_SoDDV.Value = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "DG_KeyDown"
    ''' <summary>
    ''' Delete removes only the current row, and only when the grid has rows. A failed Remove is
    ''' ignored, for example on the uncommitted new row, which cannot be removed.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Select Case e.KeyCode
                Case Keys.Delete
                    Try
                        DG.Rows.Remove(DG.CurrentRow)
                    Catch ex As Exception

                    End Try
            End Select
        End If
    End Sub
#End Region


#Region "DG_RowEnter"
    ''' <summary>
    ''' Rewrites column 0 of every row as its 1-based position, so numbering closes up after deletes
    ''' or inserts. It loops over all rows on each row entry, so the work grows with the row count.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim i As Integer
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub
#End Region


#Region "Change Grup Art  "
    ''' <summary>
    ''' Copies one row's cell values into the summary controls. An exception, such as from an empty
    ''' or non-numeric cell, stops the copy partway and is ignored. Controls set before the failure
    ''' keep their new values, and later ones keep their old values.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)

        If DG.Rows.Count > 0 Then
            Try
                ' Column 27 holds the Art_ID written by ArtID_Kerko, and column 3 holds the unit.
                GRP_BOX.Text = "BarCode: " & DG(27, Row).Value & " Един. Мера:" & DG(3, Row).Value
                A_Cena.Value = DG(5, Row).Value
                ' Shows the discount per unit: a column 8 discount amount of 10 with a quantity of
                ' 2 in column 4 gives 5. Column 4 is set to 1 by ArtID_Kerko, so a fresh row shows
                ' the whole amount.
                A_Rabat.Value = DG(8, Row).Value / DG(4, Row).Value
                a_CenaBezDDV.Value = DG(9, Row).Value        'Cmimi_Shitese_N_BazeDDV
                A_IznosDDV.Value = DG(13, Row).Value
                ' Both controls get the net price (column 9) plus the DDV amount (column 13). For
                ' a freshly filled row column 13 is 0, so they equal column 9.
                A_CenaSoDDV.Value = DG(9, Row).Value + DG(13, Row).Value       'Cmimi_Shitese_SDDV
                A_CenaSoDDV2.Value = DG(9, Row).Value + DG(13, Row).Value       'Cmimi_Shitese_SDDV
                ' Column 16 is the margin percentage computed in ArtID_Kerko, 0 when the supplier
                ' price was 0.
                A_Marzha_Per.Value = DG(16, Row).Value
                A_Prod_cenabezDDV.Value = DG(18, Row).Value
                ' The DDV amount comes from column 21 and the total with DDV from column 19.
                ' ArtID_Kerko sets column 21 to 0 and column 19 to the sale price.
                A_Prod_IznosDDV.Value = DG(21, Row).Value
                A_Prod_Iznos_SoDDV.Value = DG(19, Row).Value
            Catch ex As Exception

            End Try
        Else
            ' With no rows at all, every summary control is reset to 0 and the group box caption
            ' is cleared.
            GRP_BOX.Text = ""
            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
            A_CenaSoDDV2.Value = 0
            A_Marzha_Per.Value = 0
            A_Prod_cenabezDDV.Value = 0
            A_Prod_IznosDDV.Value = 0
            A_Prod_Iznos_SoDDV.Value = 0

        End If
    End Sub
#End Region

End Class
