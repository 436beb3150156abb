' Loads the lookup combos, refreshes the document grid DG with its column totals, and fills a
' summed breakdown grid DG_tat. refreshGrid picks one of two paths from
' My.Settings.Prg_llojProgrami. The KNIG path filters by cmb_kupuvac, cmb_ProdMesto, the date
' range, cmb_komercialist and cmb_vrsta_Dok, and can then fill DG_tat through _Kthe_Tatimet. The
' other path also uses cmb_subKupuvac and goes through mbush_DG_Filter according to opt_plateno.
' Both paths clear DG, fill it, then total columns 9 to 13, and Option Compare Text makes every
' string comparison here case-insensitive.
Option Compare Text

Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.SqlClient
Imports Infragistics.Win.Misc
Imports System.Drawing.Printing
Imports itextsharp.text
Imports itextsharp.text.pdf
Imports Infragistics.Shared

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds cmb_kupuvac to one of two queries chosen by Prg_Fin_Subanalitika. Both queries name
    ''' their key column Anal_konto and their text column EMRI, so the same ValueMember and
    ''' DisplayMember settings work for either source.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()
        Dim SQLq As String
        ' When the setting is 0, the list comes from konplan_anal accounts whose code starts with
        ' '120' or '121'. For any other value, it comes from klient rows with Klient_Konto_Zemja =
        ' 'D', using Klient_Konto_Sub as the key.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' EMRI joins code and name with " - ", so the code appears in the visible text and can
            ' be searched there.
            SQLq = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
                    "FROM konplan_anal " & _
                    "WHERE  konplan_anal.Anal_konto like '120%' OR  konplan_anal.Anal_konto like '121%' "
        Else
            SQLq = _
              "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient" & _
              " WHERE klient.Klient_Konto_Zemja = 'D'"
        End If

        Dim dt1 As New DataSet
        Try
            Using Conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Conn.Open()
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            dt1.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQLq, Conn)
            da.Fill(dt1, "TABELA")
            Conn.Close()
            End Using
        Catch ex As Exception
            ' On a load error the message is shown and the sub returns before binding, so the
            ' combo keeps whatever data source it had before.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_kupuvac.DataSource = dt1
        cmb_kupuvac.DataMember = ""
        cmb_kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_kupuvac.ValueMember = "Anal_konto"

        cmb_kupuvac.DisplayMember = "EMRI"
        cmb_kupuvac.DisplayStyle = EmbeddableElementDisplayStyle.Default


        ' Columns 0 and 1 are the separate code and name, so only the combined EMRI column (index
        ' 2) is shown in the dropdown.
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "    "
        cmb_kupuvac.MaxDropDownItems = 20
        Dim icombo1 As New IComboFilter(cmb_kupuvac, "EMRI")
    End Sub


    ''' <summary>
    ''' Same binding pattern as mbush_cmb_Kupuvac, but it adds a synthetic row with key "999" after
    ''' the data rows.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim SQLq = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Dim dt1 As New DataSet
        Try
            Using Conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Conn.Open()
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            dt1.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQLq, Conn)
            da.Fill(dt1, "TABELA")
            Dim dr As DataRow
            dr = dt1.Tables(0).NewRow
            ' The key "999" is what _Kthe_Tatimet checks to drop the ProdMesto condition entirely.
            ' This row therefore means no filter on that field, not a real row from the table.
            dr(0) = "999"
            ' Its caption follows _gjuha(). Any language code other than "sq" or "tr" gets the
            ' same caption as "mk".
            If _gjuha() = "mk" Then
                dr(1) = "Сите"
                dr(2) = "Сите"
            ElseIf _gjuha() = "sq" Then
                dr(1) = "Të gjitha"
                dr(2) = "Të gjitha"
            ElseIf _gjuha() = "tr" Then
                dr(1) = "Tümü"
                dr(2) = "Tümü"
            Else
                dr(1) = "Сите"
                dr(2) = "Сите"
            End If
            ' The row is added after Fill, so it appears last in the list.
            dt1.Tables(0).Rows.Add(dr)
            Conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_ProdMesto.DataSource = dt1
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"

        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = EmbeddableElementDisplayStyle.Default


        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "     "
        cmb_ProdMesto.MaxDropDownItems = 20
        Dim icombo1 As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' Adds up every cell in DG column kolona_Index that IsNumeric accepts and skips blanks and
    ''' text. It returns 0 for an empty grid. For example, cells 100, "" and 50.5 give 150.5.
    ''' </summary>
    Public Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        krijo_Shumat_Posht = 0
        For k = 0 To DG.Rows.Count - 1
            If IsNumeric(Me.DG(kolona_Index, k).Value) Then
                ' The function name serves as the running total, so the accumulated value is what
                ' the function returns.
                krijo_Shumat_Posht += Me.DG(kolona_Index, k).Value
            End If
        Next
    End Function
    Public Sub refreshGrid()
        ' Because of Option Compare Text, a setting of "knig" also takes the KNIG path.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            refreshgrid_KNIG()
        Else
            Refreshgrid_MAT()
        End If

    End Sub
    Public Sub refreshgrid_KNIG()
        ' DG is cleared before refilling so the totals below include only rows from this refresh.
        DG.Rows.Clear()
        Dim kupuvac As String
        ' Both Nothing and an empty value become "", which later acts as an empty prefix in the
        ' buyer filter.
        If cmb_kupuvac.Value = Nothing Or cmb_kupuvac.Value = "" Then
            kupuvac = ""
        Else
            kupuvac = cmb_kupuvac.Value
        End If

        Dim ProdMesto As String
        If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "" Then
            ProdMesto = ""
        Else
            ProdMesto = cmb_ProdMesto.Value
        End If

        mbush_DG_Filter_KNIG(ProdMesto, kupuvac, cmb_OD.Value, cmb_Do.Value, cmb_komercialist.Value, cmb_vrsta_Dok.Value)

        ' The totals must be read after the fill call. Columns 9 to 13 are summed in that order
        ' into the five total boxes.
        txt_In_Komplet.Value = krijo_Shumat_Posht(9)
        txt_In_Bez_DDV.Value = krijo_Shumat_Posht(10)
        txt_In_5.Value = krijo_Shumat_Posht(11)
        txt_In_Bez_DDV_Usluga.Value = krijo_Shumat_Posht(12)
        txt_In_5_Usluga.Value = krijo_Shumat_Posht(13)


        If My.Settings.Prg_llojProgrami = "KNIG" Then
            ' DG_tat is made visible and filled only when Firma_EdbMK is 1. Otherwise it keeps its
            ' previous visibility and contents.
            If My.Settings.Firma_EdbMK = 1 Then

                Me.DG_tat.Visible = True

                _Kthe_Tatimet(ProdMesto, kupuvac, cmb_OD.Value, cmb_Do.Value, cmb_vrsta_Dok.Value)

            End If
        End If

    End Sub


    ''' <summary>
    ''' Runs a single aggregate query over mat_findok_out with the same filters as the grid. It then
    ''' writes one DG_tat row per nonzero sum, with columns holding a literal (0, 5, 10 or 18), a
    ''' base sum and its paired sum.
    ''' </summary>
    Public Sub _Kthe_Tatimet(ByVal ProdMesto As String, ByVal kup As String, _
                                     ByVal dataprej As Date, ByVal dataderi As Date, _
                                    ByVal tipidok As String)
        Dim SQLQuery As String


        Dim SQLqw2 As String = ""
        ' tipidok "999" replaces the type condition with three fixed codes. Any other value is
        ' matched exactly through @tipidok.
        If tipidok = "999" Then

            SQLqw2 = "(mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663550' or mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663552' OR mat_findok_out.Mat_FinFok_Out_TipDok LIKE '000101' )"
        Else
            SQLqw2 = " mat_findok_out.Mat_FinFok_Out_TipDok  = @tipidok"
        End If
        Dim SQLqw1 As String = ""
        ' ProdMesto "999" (the extra row from mbush_cmb_ProdMesto) leaves SQLqw1 blank. Otherwise
        ' SQLqw1 adds the condition together with its trailing AND, so the WHERE clause stays well
        ' formed in both cases.
        If ProdMesto = "999" Then

            SQLqw1 = " "
        Else
            SQLqw1 = "  Mat_FinDok_Out_ProdMesto = @ProdMesto   AND "
        End If

        ' DG_tat is cleared before the query, so if the query fails the grid is left empty rather
        ' than showing old figures.
        Me.DG_tat.Rows.Clear()

        ' Result columns 0 to 3 are the ProdVred sums, 4 to 6 the DDV sums, 7 to 10 the Usluga
        ' sums and 11 to 13 the Usluga ddv sums. The blocks below depend on these positions.
        SQLQuery = " SELECT SUM(Mat_FinDok_Out_ProdVred0),SUM(Mat_FinDok_Out_ProdVred5),SUM(Mat_FinDok_Out_ProdVred10),SUM(Mat_FinDok_Out_ProdVred18)," & _
                    "SUM(Mat_FinDok_Out_DDV5),SUM(Mat_FinDok_Out_DDV10),SUM(Mat_FinDok_Out_DDV18)," & _
                    "SUM(Mat_FinDok_Out_Usluga5),SUM(Mat_FinDok_Out_Usluga10),SUM(Mat_Findok_Out_Usluga18),SUM(Mat_Findok_Out_Usluga0)," & _
                    "SUM(Mat_FinDok_Out_Usluga5ddv),SUM(Mat_FinDok_Out_Usluga10ddv),SUM(Mat_FinDok_Out_Usluga18ddv) " & _
                     " FROM mat_findok_out " & _
                     " WHERE " & SQLqw1 & " mat_findok_out.Mat_FinDok_Out_Kupuvac LIKE CONCAT(@kup, '%')  " & _
                     " AND DATE(mat_findok_out.Mat_FinDok_Out_DataDok) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "' AND " & SQLqw2 & _
                     " ORDER BY mat_findok_out.Mat_FinDok_Out_BrDok DESC "
        Try

            Using Conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim dt As DataTable
            Dim counter As Integer
            dt = New DataTable
            Conn.Open()
            dt.Clear()
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQLQuery, Conn)
            ' All three parameters are always added, even when SQLqw1 or SQLqw2 does not reference
            ' them.
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
            da.SelectCommand.Parameters.AddWithValue("@kup", kup)
            da.SelectCommand.Parameters.AddWithValue("@tipidok", tipidok)
            da.Fill(dt)
            Conn.Close()
            counter = 0
            ' Without GROUP BY the query returns one aggregate row. Each following block adds a
            ' row only when NotNull of its base sum is not 0.
            If dt.Rows.Count > 0 Then

                If NotNull(dt.Rows(0).Item(0), 0) = 0 Then
                Else

                    ' counter is the next free row index, so the rows stay contiguous and in a
                    ' fixed order whichever sums are skipped.
                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 0
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(0)
                    Me.DG_tat.Item(2, counter).Value = 0

                    counter = counter + 1

                End If


                If NotNull(dt.Rows(0).Item(1), 0) = 0 Then
                Else

                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 5
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(1)
                    ' Each row pairs a base sum with its matching sum: Item(1) with Item(4),
                    ' Item(2) with Item(5) and Item(3) with Item(6). Item(0) has no pair, so it
                    ' gets 0.
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(4)

                    counter = counter + 1

                End If

                If NotNull(dt.Rows(0).Item(2), 0) = 0 Then
                Else


                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 10
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(2)
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(5)


                    counter = counter + 1


                End If

                If NotNull(dt.Rows(0).Item(3), 0) = 0 Then
                Else

                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 18
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(3)
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(6)


                    counter = counter + 1

                End If


                ' Usluga rows use the same literals but are tinted Aquamarine to tell them apart.
                ' Item(7) to Item(9) pair with Item(11) to Item(13), and Item(10) gets 0. For
                ' example, sums Item1=1000, Item4=50, Item7=200 and Item11=10 with all others 0
                ' give two rows: (5, 1000, 50) and a tinted (5, 200, 10).
                If NotNull(dt.Rows(0).Item(7), 0) = 0 Then
                Else

                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 5
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(7)
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(11)
                    Me.DG_tat.Rows(counter).DefaultCellStyle.BackColor = System.Drawing.Color.Aquamarine

                    counter = counter + 1

                End If

                If NotNull(dt.Rows(0).Item(8), 0) = 0 Then
                Else


                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 10
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(8)
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(12)
                    Me.DG_tat.Rows(counter).DefaultCellStyle.BackColor = System.Drawing.Color.Aquamarine


                    counter = counter + 1


                End If
                If NotNull(dt.Rows(0).Item(9), 0) = 0 Then
                Else

                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 18
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(9)
                    Me.DG_tat.Item(2, counter).Value = dt.Rows(0).Item(13)
                    Me.DG_tat.Rows(counter).DefaultCellStyle.BackColor = System.Drawing.Color.Aquamarine
                    counter = counter + 1

                End If
                If NotNull(dt.Rows(0).Item(10), 0) = 0 Then
                Else

                    Me.DG_tat.Rows.Insert(counter)
                    Me.DG_tat.Item(0, counter).Value = 0
                    Me.DG_tat.Item(1, counter).Value = dt.Rows(0).Item(10)
                    Me.DG_tat.Item(2, counter).Value = 0
                    Me.DG_tat.Rows(counter).DefaultCellStyle.BackColor = System.Drawing.Color.Aquamarine
                    counter = counter + 1

                End If


            End If

            ' Focus goes back to DG after DG_tat is filled.
            Me.DG.Focus()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Public Sub Refreshgrid_MAT()
        DG.Rows.Clear()
        Dim subKupuvac As String
        Dim kupuvac As String
        Dim ProdMesto As String
        ' Unlike the KNIG path, only Nothing is turned into "" here. Other values are passed on
        ' unchanged.
        If cmb_subKupuvac.Value = Nothing Then
            subKupuvac = ""
        Else
            subKupuvac = cmb_subKupuvac.Value
        End If
        If cmb_kupuvac.Value = Nothing Then
            kupuvac = ""
        Else
            kupuvac = cmb_kupuvac.Value
        End If
        If cmb_ProdMesto.Value = Nothing Then
            ProdMesto = ""
        Else
            ProdMesto = cmb_ProdMesto.Value
        End If

        ' This path hides columns 12 and 13 along with their total boxes and labels. Their totals
        ' are still computed below, only hidden.
        Me.DG.Columns(12).Visible = False
        Me.DG.Columns(13).Visible = False
        Me.txt_In_Bez_DDV_Usluga.Visible = False
        Me.txt_In_5_Usluga.Visible = False
        Me.UltraLabel1.Visible = False
        Me.UltraLabel2.Visible = False
        mbush_DG_Filter(ProdMesto, kupuvac, cmb_OD.Value, cmb_Do.Value, cmb_komercialist.Value, cmb_vrsta_Dok.Value, subKupuvac)


        txt_In_Komplet.Value = krijo_Shumat_Posht(9)
        txt_In_Bez_DDV.Value = krijo_Shumat_Posht(10)
        txt_In_5.Value = krijo_Shumat_Posht(11)
        txt_In_Bez_DDV_Usluga.Value = krijo_Shumat_Posht(12)
        txt_In_5_Usluga.Value = krijo_Shumat_Posht(13)
    End Sub

    ''' <summary>
    ''' Chooses a fill routine by opt_plateno: 0, 1, 2 or 3. Any other value calls none of them, so
    ''' DG, already cleared by the caller, stays empty and its totals come out 0.
    ''' </summary>
    Public Sub mbush_DG_Filter(ProdMesto As String, kup As String, ByVal dataprej As Date,
                               ByVal dataderi As Date, ByVal komerc As String, VrstaDok As String, SubKlient As String)
        If Me.opt_plateno.Value = 0 Then
            Mbush_DG_Filet_Site(ProdMesto, kup, dataprej, dataderi, komerc, VrstaDok, SubKlient)
        ElseIf Me.opt_plateno.Value = 1 Then
            Mbush_DG_Filet_Delumno(ProdMesto, kup, dataprej, dataderi, komerc, VrstaDok, SubKlient)
        ElseIf Me.opt_plateno.Value = 2 Then
            Mbush_DG_Filet_Neplateni(ProdMesto, kup, dataprej, dataderi, komerc, VrstaDok, SubKlient)
        ElseIf Me.opt_plateno.Value = 3 Then
            Mbush_DG_Filet_Plateni(ProdMesto, kup, dataprej, dataderi, komerc, VrstaDok, SubKlient)
        End If
    End Sub

End Class
