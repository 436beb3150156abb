' Loads bill-of-materials data from the MySQL table mat_normativ into the grids of this form. Two
' loaders fill DG3 with the components of one item, one using the stored price and one computing a
' price for the year of cmb_Data. Each loader also sets a line total of quantity times price. A
' third method scales the components of every DG row by that row's coefficient, merges equal
' components into DG4, and marks rows where the needed amount exceeds current stock. Each query
' opens its own connection, and any failure is shown in a message box.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports System.Windows
Imports System.Data
Imports System.Data.OleDb
Imports Infragistics.Win
Imports System.Linq


Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

#Region "Mbushje LISTA Shifra + naziv + Koeficent + ..."

    ''' <summary>
    ''' The subquery finds the tax rate through the art row whose Art_NrIntern equals the component
    ''' code, and the result ends up in column 8. If no such art row exists, the value is NULL.
    ''' </summary>
    Public Sub mbush_DG3_PlanskaCena(ByVal Shifra As String)
        ' The grid is cleared first so that loading another item replaces the rows instead of
        ' appending to them.
        DG3.Rows.Clear()
        Dim Str = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, mat_normativ.normativ_cena AS ProsNabCena, " & _
        " mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd, mat_normativ.normativ_edmera, " & _
        " (select llojtatimesh.Tatim_Perqin from art, llojtatimesh Where art.Art_NrIntern = mat_normativ.normativ_sifra AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID) " & _
        "FROM mat_normativ  WHERE mat_normativ.normativ_nrintern = @Shifra"
        Try
            Dim dad As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim tb As New DataTable
            Dim i As Int32
            conn.Open()
            tb.Clear()

            Dim tCmd As MySqlCommand = New MySqlCommand

            dad = New MySqlDataAdapter(Str, conn)
            dad.SelectCommand.Parameters.AddWithValue("@Shifra", Shifra)
            dad.Fill(tb)
            conn.Close()
            If tb.Rows.Count > 0 Then
                For i = 0 To tb.Rows.Count - 1
                    ' An empty row is inserted at i and then filled by column index, so the grid's
                    ' column order must match these indexes.
                    DG3.Rows.Insert(i, New Object() {})
                    DG3.Item(0, i).Value = tb.Rows(i)(0)    'normativ_sifra
                    DG3.Item(1, i).Value = tb.Rows(i)(1)    'normativ_naziv
                    DG3.Item(2, i).Value = tb.Rows(i)(2)    'normativ_kolicina
                    DG3.Item(3, i).Value = tb.Rows(i)(3)    'normativ_cena-PlanskaCena
                    DG3.Item(4, i).Value = tb.Rows(i)(4)    'normativ_fid
                    ' The line total is quantity times price from the cells just set, passed to
                    ' NUmDec2 with 5. For example, quantity 2.5 and price 4 give 10.
                    DG3.Item(5, i).Value = NUmDec2(DG3.Item(2, i).Value * DG3.Item(3, i).Value, 5)
                    DG3.Item(6, i).Value = tb.Rows(i)(5)    'normativ_orged
                    DG3.Item(7, i).Value = tb.Rows(i)(6)    'normativ_edmera
                    DG3.Item(8, i).Value = tb.Rows(i)(7)    'Tatim_Perqin

                Next
            End If
            End Using

        Catch ex As Exception
            ' The full exception text is shown, and rows inserted before the failure stay in the
            ' grid.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Public Sub mbush_DG3_Prosecna(ByVal Shifra As String)
        DG3.Rows.Clear()
        ' Same query as the stored-price loader, except the price column is a constant 0; the real
        ' price is computed per row below.
        Dim Str = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, 0 AS ProsNabCena, " & _
        " mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd, mat_normativ.normativ_edmera, " & _
        " (select llojtatimesh.Tatim_Perqin from art, llojtatimesh Where art.Art_NrIntern = mat_normativ.normativ_sifra AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID) " & _
        "FROM mat_normativ  WHERE mat_normativ.normativ_nrintern = @Shifra"

        ' Only the year of this date is used, as the period for the average price.
        Dim vitiFunk As DateTime = cmb_Data.Value
        Try
            Dim dad As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim tb As New DataTable
            Dim i As Int32
            conn.Open()
            tb.Clear()

            Dim tCmd As MySqlCommand = New MySqlCommand

            dad = New MySqlDataAdapter(Str, conn)
            dad.SelectCommand.Parameters.AddWithValue("@Shifra", Shifra)
            dad.Fill(tb)
            conn.Close()
            If tb.Rows.Count > 0 Then
                For i = 0 To tb.Rows.Count - 1
                    DG3.Rows.Insert(i, New Object() {})
                    DG3.Item(0, i).Value = tb.Rows(i)(0)    'normativ_sifra
                    DG3.Item(1, i).Value = tb.Rows(i)(1)    'normativ_naziv
                    DG3.Item(2, i).Value = tb.Rows(i)(2)    'normativ_kolicina
                    ' The component code, its OrgEd and the year are passed to compute the price.
                    DG3.Item(3, i).Value = Prosecna_Nabavna_Cena(tb.Rows(i)(0).ToString, tb.Rows(i)(5).ToString, vitiFunk.Year)
                    DG3.Item(4, i).Value = tb.Rows(i)(4)    'normativ_fid
                    ' The table's quantity, not the grid cell, is multiplied by the computed
                    ' price.
                    DG3.Item(5, i).Value = NUmDec2(tb.Rows(i)(2) * DG3.Item(3, i).Value, 5)
                    DG3.Item(6, i).Value = tb.Rows(i)(5)    'normativ_orged
                    DG3.Item(7, i).Value = tb.Rows(i)(6)    'normativ_edmera
                    DG3.Item(8, i).Value = tb.Rows(i)(7)    'Tatim_Perqin

                Next
            End If
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

#End Region

#Region "Verifikim DG = DG"


    Public Sub _Mbush_Vkupno_Zaliha()
        DG4.Rows.Clear()
        Dim MatZalihaD As Double
        Dim PorosiaZalihaD As Double
        Dim NormKoficent As Double = 0
        Dim NormShifra As String = ""
        Dim DT As New DataTable
        Dim DT2 As New DataTable

        ' DT gets one row per component per DG row, with scaled quantities. DT2 holds the grouped
        ' sums, with OE placed before Time, which is the order the grid fill below relies on.
        With DT
            .Columns.Add("Name1", GetType(String))
            .Columns.Add("Name2", GetType(String))
            .Columns.Add("Time", GetType(Double))
            .Columns.Add("ОЕ", GetType(String))
        End With

        With DT2
            .Columns.Add("Name1", GetType(String))
            .Columns.Add("Name2", GetType(String))
            .Columns.Add("ОЕ", GetType(String))
            .Columns.Add("Time", GetType(Double))
        End With

        For i As Integer = 0 To DG.Rows.Count - 1
            ' DG rows whose column 4 is not numeric are skipped entirely and contribute nothing to
            ' DG4.
            If IsNumeric(DG.Item(4, i).Value) Then
                NormKoficent = DG.Item(4, i).Value 'Koeficent
                ' Column 1 of the DG row is the item whose components are looked up.
                NormShifra = DG.Item(1, i).Value
                Dim str As String = "SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, mat_normativ.normativ_OrgEd FROM mat_normativ   WHERE mat_normativ.normativ_nrintern = @NormShifra"
                Try
                    Dim dad As MySqlDataAdapter
                    Using conn As New MySqlConnection(My.Settings.DBConnStr)
                    Dim tb As New DataTable
                    Dim ii As Int32
                    conn.Open()
                    tb.Clear()

                    Dim tCmd As MySqlCommand = New MySqlCommand

                    dad = New MySqlDataAdapter(str, conn)
                    dad.SelectCommand.Parameters.AddWithValue("@NormShifra", NormShifra)
                    dad.Fill(tb)
                    conn.Close()
                    If tb.Rows.Count > 0 Then
                        For ii = 0 To tb.Rows.Count - 1

                            ' The component quantity is scaled by the DG row's coefficient. For
                            ' example, 0.3 per unit with coefficient 10 adds 3.
                            DT.Rows.Add(tb.Rows(ii)(0), tb.Rows(ii)(1), tb.Rows(ii)(2) * NormKoficent, tb.Rows(ii)(3))

                        Next
                    End If
                    End Using

                Catch ex As Exception
                    ' A failure for one DG row is reported, and the loop continues with the next
                    ' row.
                    MsgBox(ex.ToString)
                End Try
            End If
        Next

        ' Rows are merged only when code, name and OE all match, so the same code under two OE
        ' values stays as two lines. For example, entries of 3 and 1.5 for one key sum to 4.5.
        Dim v = From UserEntry In DT Select UserEntry _
                Group UserEntry By Key = UserEntry.Field(Of String)("Name1"), Key2 = UserEntry.Field(Of String)("Name2"), Key3 = UserEntry.Field(Of String)("ОЕ") Into Group _
                Select IdKey = Key, Idkey2 = Key2, Idkey3 = Key3, Summary = Group.Sum(Function(p) Double.Parse(p("Time")))

        For Each Itm In v.ToList
            ' Arguments follow DT2's column order: code, name, OE, sum.
            DT2.Rows.Add(Itm.IdKey, Itm.Idkey2, Itm.Idkey3, Itm.Summary)
        Next

        For ii As Integer = 0 To DT2.Rows.Count - 1
            DG4.Rows.Insert(ii, New Object() {})
            DG4.Item(0, ii).Value = DT2.Rows(ii)(0)
            DG4.Item(1, ii).Value = DT2.Rows(ii)(1)
            ' Grid column 2 takes the summed quantity (DT2 index 3), and grid column 3 takes OE
            ' (DT2 index 2).
            DG4.Item(2, ii).Value = NUmDec2(DT2.Rows(ii)(3), 2)
            DG4.Item(3, ii).Value = DT2.Rows(ii)(2)
            ' Current stock is looked up by OE, component code and the date in cmb_Data.
            DG4.Item(4, ii).Value = Mat_Zaliha_Momentalno_Sifra(DT2.Rows(ii)(2), DT2.Rows(ii)(0), cmb_Data.Value)
        Next

        PorosiaZalihaD = 0
        MatZalihaD = 0

        For i As Integer = 0 To DG4.Rows.Count - 1
            If DG4.Rows.Count = 0 Then
                Exit Sub
            Else
                PorosiaZalihaD = DG4.Item(2, i).Value
                MatZalihaD = DG4.Item(4, i).Value

                ' Needed 4.5 against stock 4 colors the row light salmon. Equal or lower need
                ' resets it to white, so recoloring after a reload stays correct.
                If PorosiaZalihaD > MatZalihaD Then
                    DG4.Rows(i).DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG4.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If

            End If

        Next

        Exit Sub

    End Sub

#End Region

End Class
