' Expands the lines of an outgoing document into their normative components, prices each component
' and stores the result in the MEMORY table mat_normativ_sasia, setting _Art_Kan_Norm to 1 or 0
' depending on whether any line had a normative. _KtheCmimin supplies each component's price. The
' remaining members drive the form's grid DG: entering a row copies it into the edit fields,
' Delete and F4 change rows and refresh the totals, and DILEXIT asks before closing. Option
' Compare Text makes `=` on strings ignore case, and that includes the code matching in the
' normative lookup.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three stages. First it finds which item codes on document _Fid have a normative. If
    ''' any do, it expands every line of the document into priced component rows. Finally it
    ''' rebuilds mat_normativ_sasia from those rows. Datumi contributes only its year, which is
    ''' passed on to _KtheCmimin.
    ''' </summary>
    Public Sub _Kthe_Art_Me_Normativ(ByVal _Fid As String, ByVal Datumi As Date)
        Using sqlConn As New MySql.Data.MySqlClient.MySqlConnection(My.MySettings.Default.DBConnStr)
        sqlConn.Open()
        Dim sqlQuery As String
        Dim cmd_Getkto As New MySqlCommand
        Dim da1 As MySqlDataAdapter
        Dim dt1 As New DataTable
        ' GROUP BY returns each item code once, so the matching loop below adds each matching code
        ' at most once.
        sqlQuery = "SELECT mat_stavki_out.Mat_Stavki_Out_Sifra " &
                        "FROM mat_stavki_out " &
                        " WHERE mat_stavki_out.Mat_Stavki_Out_FID = @Fid GROUP BY mat_stavki_out.Mat_Stavki_Out_Sifra;"
        da1 = New MySqlDataAdapter(sqlQuery, sqlConn)
        da1.SelectCommand.Parameters.AddWithValue("@Fid", _Fid)
        da1.Fill(dt1)
        ' The connection is opened and closed around each query. Using disposes it at the end,
        ' including when a query throws; nothing outside the final Try catches those exceptions.
        sqlConn.Close()
        '-------------------------------------------------------------
        sqlConn.Open()
        Dim dt_Norma As New DataTable
        Dim sqlQuery_Norma As String
        Dim da_Norma As MySqlDataAdapter
        ' Distinct parent codes that have at least one row in mat_normativ.
        sqlQuery_Norma = "SELECT mat_normativ.normativ_nrintern " &
                        "FROM mat_normativ " &
                        "GROUP BY mat_normativ.normativ_nrintern"
        da_Norma = New MySqlDataAdapter(sqlQuery_Norma, sqlConn)
        da_Norma.Fill(dt_Norma)
        sqlConn.Close()
        '-------------------------------------------------------------
        ''------------------------------------
        'kontrollon se a ka artikuj me normativ
        Dim dt_Art_me_Norm As New DataTable
        dt_Art_me_Norm.Columns.Add("Sifra", GetType(String))

        ' Builds the intersection of document codes and normative codes. Because of Option Compare
        ' Text, the match ignores case. If the result is empty, no line has a normative and the
        ' Else branch runs.
        For i = 0 To dt1.Rows.Count - 1
            For j = 0 To dt_Norma.Rows.Count - 1
                If dt1.Rows(i).Item(0) = dt_Norma.Rows(j).Item(0) Then
                    dt_Art_me_Norm.Rows.Add(dt_Norma.Rows(j).Item(0))
                End If
            Next


        Next
        ''------------------------------------
        ''------------------------------------
        ''------------------------------------
        ''------------------------------------
        If dt_Art_me_Norm.Rows.Count > 0 Then
            ' In the Else branch the flag becomes 0 and mat_normativ_sasia is not rebuilt, so it
            ' keeps whatever an earlier call left in it.
            _Art_Kan_Norm = 1
            Dim dt_Len_Sasi_Norm As New DataTable
            Dim sqlQuery_Sasi As String
            sqlConn.Open()
            ' This query is not grouped: every line comes back with its own quantity. An item that
            ' appears on two lines is therefore expanded twice, once per quantity.
            sqlQuery_Sasi = "SELECT mat_stavki_out.Mat_Stavki_Out_Sifra, " &
                            "Mat_Stavki_Out_Kolicina FROM mat_stavki_out " &
                                " WHERE mat_stavki_out.Mat_Stavki_Out_FID = @Fid;"
            da1 = New MySqlDataAdapter(sqlQuery_Sasi, sqlConn)
            da1.SelectCommand.Parameters.AddWithValue("@Fid", _Fid)
            da1.Fill(dt_Len_Sasi_Norm)
            sqlConn.Close()

            Dim dt_Sasi_Norm As New DataTable
            Dim dt_Len_norm As New DataTable
            dt_Len_norm.Columns.Add("Sifra", GetType(String))
            dt_Len_norm.Columns.Add("Ime", GetType(String))
            dt_Len_norm.Columns.Add("EdMera", GetType(String))
            dt_Len_norm.Columns.Add("Kolicina", GetType(Double))
            dt_Len_norm.Columns.Add("Cena", GetType(Double))
            dt_Len_norm.Columns.Add("Iznos", GetType(Double))
            Dim _NabCena As Double = 0
            Dim _Iznos As Double = 0
            Dim _kol As Double = 0
            Dim Sqlstr As String

            For i = 0 To dt_Len_Sasi_Norm.Rows.Count - 1
                Sqlstr = "SELECT normativ_sifra, normativ_naziv, normativ_edmera, normativ_kolicina, normativ_OrgEd " &
                        "FROM mat_normativ WHERE normativ_nrintern = @Sifra;"
                ' Clearing only the rows keeps the columns created by the first Fill, so the same
                ' table is reused for each line's components.
                dt_Sasi_Norm.Rows.Clear()

                sqlConn.Open()
                da1 = New MySqlDataAdapter(Sqlstr, sqlConn)
                da1.SelectCommand.Parameters.AddWithValue("@Sifra", dt_Len_Sasi_Norm.Rows(i).Item(0))
                da1.Fill(dt_Sasi_Norm)
                sqlConn.Close()

                ' The k loop checks that the line's item is in dt_Art_me_Norm, and adds each
                ' component once when it is. For example, component quantity 0.25 times line
                ' quantity 10 gives _kol 2.5; at price 40 that makes Iznos 100.
                For j = 0 To dt_Sasi_Norm.Rows.Count - 1
                    For k = 0 To dt_Art_me_Norm.Rows.Count - 1
                        If dt_Art_me_Norm.Rows(k).Item(0) = dt_Len_Sasi_Norm.Rows(i).Item(0) Then

                            ' The component code and its normativ_OrgEd value are passed along
                            ' with the year. Which price column is used is decided inside
                            ' _KtheCmimin.
                            _NabCena = _KtheCmimin(dt_Sasi_Norm.Rows(j).Item(0), dt_Sasi_Norm.Rows(j).Item(4), Datumi.Year)
                            _kol = NUmDec2(dt_Sasi_Norm.Rows(j).Item(3) * dt_Len_Sasi_Norm.Rows(i).Item(1), 4)
                            _Iznos = _NabCena * _kol
                            dt_Len_norm.Rows.Add(dt_Sasi_Norm.Rows(j).Item(0), dt_Sasi_Norm.Rows(j).Item(1), dt_Sasi_Norm.Rows(j).Item(2), _kol, _NabCena, _Iznos)

                        End If
                    Next
                Next
            Next

            ' The table is dropped and recreated on every call, so it holds only this document's
            ' components. Being a MEMORY table, its rows are not kept on disk. Any error in the
            ' drop/create or in an insert shows a message box and skips the remaining inserts,
            ' leaving the table partly filled.
            Try
                sqlQuery = " DROP TABLE IF EXISTS `mat_normativ_sasia`;" &
                         "CREATE TABLE `mat_normativ_sasia` (" &
                         "`Norm_ID` int(6) NOT NULL AUTO_INCREMENT, " &
                         "`Norm_Sifra`  varchar(6) DEFAULT '', " &
                         "`Norm_Ime`  varchar(100) DEFAULT '', " &
                         "`Norm_EdMera`  varchar(20) DEFAULT '', " &
                         "`Norm_Kolicina`  double DEFAULT '0', " &
                         "`Norm_Cena`  double DEFAULT '0', " &
                         "`Norm_Iznos`  double DEFAULT '0', " &
                         "PRIMARY KEY (`Norm_ID`)" &
                         ") ENGINE=MEMORY DEFAULT CHARSET=utf8; "

                sqlConn.Open()
                With cmd_Getkto
                    .CommandText = sqlQuery
                    .Connection = sqlConn
                    .ExecuteNonQuery()
                End With
                sqlConn.Close()

                For i = 0 To dt_Len_norm.Rows.Count - 1
                    sqlQuery = " INSERT INTO mat_normativ_sasia (Norm_Sifra, Norm_Ime, Norm_EdMera, Norm_Kolicina, Norm_Cena, Norm_Iznos) " &
                        "VALUES (@Sifra, @Ime, @EdMera, @Kolicina, @Cena, @Iznos);"

                    sqlConn.Open()
                    With cmd_Getkto
                        .CommandText = sqlQuery
                        .Connection = sqlConn
                        ' The same command object is reused for every row. Clearing its parameters
                        ' stops AddWithValue from piling up duplicate parameter names from the
                        ' previous row.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Sifra", dt_Len_norm.Rows(i).Item(0))
                        .Parameters.AddWithValue("@Ime", dt_Len_norm.Rows(i).Item(1))
                        .Parameters.AddWithValue("@EdMera", dt_Len_norm.Rows(i).Item(2))
                        .Parameters.AddWithValue("@Kolicina", dt_Len_norm.Rows(i).Item(3))
                        .Parameters.AddWithValue("@Cena", dt_Len_norm.Rows(i).Item(4))
                        .Parameters.AddWithValue("@Iznos", dt_Len_norm.Rows(i).Item(5))
                        .ExecuteNonQuery()
                    End With
                    sqlConn.Close()
                Next


            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try


        Else
            _Art_Kan_Norm = 0
        End If
        End Using

    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object. It looks up the item by Art_NrIntern; any
    ''' row after the first is ignored.
    ''' </summary>
    Public Function _KtheCmimin(ByVal Sifra As String, OE As String, Godina As Integer)
        Using sqlConn As New MySql.Data.MySqlClient.MySqlConnection(My.MySettings.Default.DBConnStr)
        sqlConn.Open()
        Dim sqlQuery As String
        Dim cmd_Getkto As New MySqlCommand
        Dim da1 As MySqlDataAdapter
        Dim dt1 As New DataTable

        sqlQuery = "SELECT Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues FROM art WHERE Art_NrIntern = @Sifra"

        da1 = New MySqlDataAdapter(sqlQuery, sqlConn)
        da1.SelectCommand.Parameters.AddWithValue("@Sifra", Sifra)
        da1.Fill(dt1)
        sqlConn.Close()

        ' When Prg_Odluka_NabCeni is 3, the first column, Art_Cmimi_Plan_Furn, is used; any other
        ' value selects Art_Cmimi_Furnizues. An unknown code returns 0, which makes that
        ' component's Iznos 0.
        If My.MySettings.Default.Prg_Odluka_NabCeni = 3 Then
            If dt1.Rows.Count = 0 Then
                _KtheCmimin = 0
            Else
                _KtheCmimin = dt1.Rows(0).Item(0)
            End If
        Else
            If dt1.Rows.Count = 0 Then
                _KtheCmimin = 0
            Else
                _KtheCmimin = dt1.Rows(0).Item(1)
            End If
        End If
        End Using

    End Function

    ''' <summary>
    ''' Asks for confirmation before closing the form without saving. Yes closes it; No leaves the
    ''' form open and does nothing.
    ''' </summary>
    Public Sub DILEXIT()
        Dim msg As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
        If msg = DialogResult.Yes Then
            Me.Close()
        ElseIf msg = DialogResult.No Then
        End If
    End Sub

    ''' <summary>
    ''' Loads the current row into the edit fields only when column 0 holds a number. Any exception,
    ''' such as one from an empty code cell, is silently ignored.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
                Dim temp As String
                temp = DG.Item(1, DG.CurrentRow.Index).Value

                ' Only codes exactly six characters long trigger the load.
                If temp.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies grid columns 0, 1, 13, 2, 14 and 8 into the edit controls. When the grid has rows,
    ''' any conversion error is swallowed.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                A_rbr.Text = DG.Item(0, Row).Value
                A_sifra.Text = DG.Item(1, Row).Value
                A_barkod.Text = DG.Item(13, Row).Value
                A_Naziv.Text = DG.Item(2, Row).Value
                A_NabCena.Value = DG.Item(14, Row).Value
                A_ProdCena.Value = DG.Item(8, Row).Value
                ' The margin is the selling price minus the purchase price, e.g. 100 − 80 = 20.
                A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
            Catch ex As Exception

            End Try
        Else
            A_rbr.Text = DG.Item(0, Row).Value
            A_sifra.Text = DG.Item(1, Row).Value
            A_barkod.Text = DG.Item(13, Row).Value
            A_Naziv.Text = DG.Item(2, Row).Value
            A_NabCena.Value = DG.Item(14, Row).Value
            A_ProdCena.Value = DG.Item(8, Row).Value
            A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
        End If

    End Sub

    Private Sub DG_KeyDown(sender As Object, e As KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        ' Removing the row changes the document, so totals are recomputed
                        ' immediately after.
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                    Case Keys.F4
                        ' F4 works only in column 4. It opens Mat_Kalk_m2 modally and reads
                        ' _Opis_Art and _Kol_M2 once the dialog closes.
                        If DG.CurrentCellAddress.X = 4 Then
                            Dim temp As New Mat_Kalk_m2
                            temp.ShowDialog()
                            ' An empty _Opis_Art leaves the row unchanged. Otherwise _Kol_M2 goes
                            ' into column 4 and the text into column 17, and the row and the
                            ' totals are recalculated.
                            If _Opis_Art = "" Then Exit Sub
                            DG.Item(4, DG.CurrentRow.Index).Value = _Kol_M2
                            DG.Item(17, DG.CurrentRow.Index).Value = _Opis_Art
                            Matematika_DDVMK_4(DG.CurrentRow.Index)
                            mat_Shumat_Gjithsej()

                        End If
                End Select

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the last day of MyDate's month by building a date with day DaysInMonth. For example,
    ''' February of a leap year gives 29, so the result is the 29th.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim iNumberOfDays As Integer = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim LastDayInMonth As Date = New DateTime(MyDate.Year, MyDate.Month, iNumberOfDays)
        krijo_Dita_Fund = LastDayInMonth
    End Function
End Class
