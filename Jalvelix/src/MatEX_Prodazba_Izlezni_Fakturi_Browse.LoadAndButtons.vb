' Lists outgoing invoice documents from mat_findok_out in the grid DG and sends the selected row
' to a detail form. Which form opens depends on My.Settings.Prg_llojProgrami: "KNIG" versus any
' other value. The grid is filled by column position, so query order, grid columns and the indexes
' read in the handlers must stay aligned. Grid column 19 holds the document's edit flag, and the
' update button and double-click both refuse to open a row where it is 1. Outside "KNIG", editing
' goes through _kontrollo_NUmMax, which lets only the highest document number of a sales point be
' changed. Option Compare Text makes string tests such as = "KNIG" case-insensitive.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only in Key_Update on the "KNIG" path: 1 opens MatEX_Prodazba_Izlezna_Faktura_Par, any
    ''' other value (a Byte starts at 0) opens Mat_Izlezni_Fakturi_Par in "update" mode.
    ''' </summary>
    Private mat_Stavki As Byte

    ''' <summary>
    ''' ProdMesto and tipidok equal to "999" mean no restriction. kup and komerc are prefix matches
    ''' because "%" is appended before binding to LIKE. Dates are compared on the date part only.
    ''' </summary>
    Public Sub mbush_DG_Filter_KNIG(ByVal ProdMesto As String, ByVal kup As String, ByVal dataprej As Date, ByVal dataderi As Date, ByVal komerc As String, ByVal tipidok As String)
        DG.Rows.Clear()
        Dim tt As String
        Dim TipDoks As String = ""
        ' "999" expands to a fixed set of three document type codes; any other value is matched
        ' exactly through @tipidok.
        If tipidok = "999" Then
            TipDoks = "(mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663550' or mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663552' OR mat_findok_out.Mat_FinFok_Out_TipDok LIKE '000101' )"
        Else
            TipDoks = " mat_findok_out.Mat_FinFok_Out_TipDok  = @tipidok"
        End If
        Dim prodmestos As String = ""
        ' The sales-point fragment carries its own trailing AND so it chains onto the customer
        ' condition; the blank variant leaves WHERE starting directly with the customer test.
        If ProdMesto = "999" Then
            prodmestos = " "
        Else
            prodmestos = "  Mat_FinDok_Out_ProdMesto = @prodmesto   AND "
        End If

        ' Result positions 0 to 18 are copied by index below, so adding or reordering columns here
        ' shifts every grid column. The customer name comes from konplan_anal, falling back to
        ' klient. Each summed column becomes NULL in SQL if any addend is NULL. The dates are
        ' inlined as yyyy-MM-dd literals, and DATE() drops the time, so the whole end day is
        ' included.
        tt = " SELECT mat_findok_out.Mat_FinDok_Out_ProdMesto, mat_findok_out.Mat_FinDok_Out_DataDok, mat_findok_out.Mat_FinDok_Out_DataDO, mat_findok_out.Mat_FinFok_Out_TipDok, mat_findok_out.Mat_FinDok_Out_BrDok, mat_findok_out.Mat_FinDok_Out_BrFakt, mat_findok_out.Mat_FinDok_Out_Opis, mat_findok_out.Mat_FinDok_Out_Kupuvac, IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = mat_findok_out.Mat_FinDok_Out_Kupuvac) , (SELECT klient.Klient_Emri from klient WHERE klient.Klient_Konto_Sub = mat_findok_out.Mat_FinDok_Out_Kupuvac)) AS KlientEmri, mat_findok_out.Mat_FinDok_Out_VkupIznos, (mat_findok_out.Mat_FinDok_Out_ProdVred5 + mat_findok_out.Mat_FinDok_Out_ProdVred10 + mat_findok_out.Mat_FinDok_Out_ProdVred18 + mat_findok_out.Mat_FinDok_Out_ProdVred0),  (mat_findok_out.Mat_FinDok_Out_DDV5 + mat_findok_out.Mat_FinDok_Out_DDV18 + mat_findok_out.Mat_FinDok_Out_DDV10), (Mat_FinDok_Out_Usluga5 + Mat_Findok_Out_Usluga18 + Mat_Findok_Out_Usluga0 + Mat_FinDok_Out_Usluga10),(Mat_FinDok_Out_Usluga5ddv + Mat_FinDok_Out_Usluga18ddv + Mat_FinDok_Out_Usluga10ddv), mat_findok_out.Mat_FinDok_Out_FID, mat_findok_out.Mat_FinDok_Out_Plateno, mat_findok_out.Mat_FinDok_Out_Stavki, mat_findok_out.mat_FinDok_Out_ID, Mat_FinDok_Out_Edit " & _
            " FROM mat_findok_out " & _
            " WHERE " & prodmestos & " mat_findok_out.Mat_FinDok_Out_Kupuvac LIKE @kup AND mat_findok_out.Mat_FinDok_Out_Komercialist LIKE @komerc " & _
            " AND DATE(mat_findok_out.Mat_FinDok_Out_DataDok) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "' AND " & _
            TipDoks & _
            " ORDER BY mat_findok_out.Mat_FinDok_Out_BrDok DESC "

        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            conn = New MySql.Data.MySqlClient.MySqlConnection((My.Settings.DBConnStr))
            Dim ds As New DataSet
            conn.Open()
            ds.Clear()
            Dim comm As New MySql.Data.MySqlClient.MySqlCommand
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(tt, conn)
            ' All four parameters are bound every time; when a "999" branch left a placeholder out
            ' of the text, that parameter is simply not referenced.
            da.SelectCommand.Parameters.AddWithValue("@prodmesto", ProdMesto)
            da.SelectCommand.Parameters.AddWithValue("@kup", kup & "%")
            da.SelectCommand.Parameters.AddWithValue("@komerc", komerc & "%")
            da.SelectCommand.Parameters.AddWithValue("@tipidok", tipidok)
            da.Fill(ds, "Nalogu")
            ' The connection is closed as soon as the DataSet is filled; the grid is then built
            ' from memory.
            conn.Close()
            If ds.Tables(0).Rows.Count > 0 Then
                Dim Lpom1 As Integer
                For Lpom1 = 0 To ds.Tables(0).Rows.Count - 1
                    ' Rows are inserted at increasing indexes, so the grid keeps the query's
                    ' descending BrDok order.
                    DG.Rows.Insert(Lpom1)

                    DG.Item(0, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(0)
                    DG.Item(1, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(1)
                    DG.Item(2, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(2)
                    DG.Item(3, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(3)
                    DG.Item(4, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(4)
                    DG.Item(5, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(5)
                    DG.Item(6, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(6)
                    DG.Item(7, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(7)

                    DG.Item(8, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(8)
                    ' The amount columns 9 to 13 go through NotNull with 0, which also covers a
                    ' sum that came back NULL because one addend was NULL.
                    DG.Item(9, Lpom1).Value = NotNull(ds.Tables(0).Rows(Lpom1).Item(9), 0)
                    DG.Item(10, Lpom1).Value = NotNull(ds.Tables(0).Rows(Lpom1).Item(10), 0)
                    DG.Item(11, Lpom1).Value = NotNull(ds.Tables(0).Rows(Lpom1).Item(11), 0)
                    DG.Item(12, Lpom1).Value = NotNull(ds.Tables(0).Rows(Lpom1).Item(12), 0)
                    DG.Item(13, Lpom1).Value = NotNull(ds.Tables(0).Rows(Lpom1).Item(13), 0)
                    DG.Item(14, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(14)
                    DG.Item(15, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(15)
                    DG.Item(16, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(16)
                    DG.Item(17, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(17)

                    ' Grid column 18 is not filled here; the query's last value
                    ' (Mat_FinDok_Out_Edit) goes to column 19, which btn_update_Click and
                    ' DG_DoubleClick test for the value 1.
                    DG.Item(19, Lpom1).Value = ds.Tables(0).Rows(Lpom1).Item(18)

                Next
            End If
            DG.Focus()
        Catch ex As Exception
            ' Any failure, whether connecting, querying or copying, shows the full exception text,
            ' and the grid keeps whatever rows were already inserted.
            MsgBox(ex.ToString)
        Finally
            ' conn stays Nothing if the constructor failed, so Dispose is guarded.
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Presets the document-type filter to "999" (all types) and the paid option to 0 before
    ''' Fillimi_Formes runs.
    ''' </summary>
    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Browse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_vrsta_Dok.Value = "999"
        opt_plateno.Value = 0
        Fillimi_Formes()
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so refreshGrid runs only after the insert form closes and picks up any
    ''' new document.
    ''' </summary>
    Private Sub btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_new.Click
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            Dim forma As New Mat_Izlezni_Fakturi_Par
            forma.Par_llojforme = "Insert"
            forma.ShowDialog()
            refreshGrid()
        Else
            Dim forma As New MatEX_Prodazba_Izlezna_Faktura_Par
            forma.Par_llojforme = "Insert"
            forma.ShowDialog()
            refreshGrid()
        End If

    End Sub

    ''' <summary>
    ''' Nothing happens when no row is selected.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click
        If DG.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Column 19 holds Mat_FinDok_Out_Edit; 1 blocks opening. The message language follows
        ' _gjuha(), and any code other than "mk", "sq" or "tr" falls back to the Macedonian text.
        If DG.Item(19, DG.CurrentRow.Index).Value = 1 Then
            If _gjuha() = "mk" Then
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Në këtë dokument ndonjëtjetër shfrytëzues punon për momentin, nuk mund në të njejtin dokument të punojnë më shumë shfrytëzues.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Birisi zaten bu belge üzerinde çalışıyor, daha fazla kullanıcı aynı belge üzerinde çalışamaz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            ' "KNIG" goes straight to Key_Update; other program types first pass the last-document
            ' check.
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                Key_Update()
            Else
                _Updateja()
            End If

        End If
    End Sub

    ''' <summary>
    ''' refreshGrid runs after the check whether the row was opened for editing or only for display.
    ''' </summary>
    Public Sub _Updateja()

        _kontrollo_NUmMax()


        refreshGrid()

    End Sub
    Public Sub _kontrollo_NUmMax()
        ' A setting of 1 switches off the last-document rule and allows any row to be edited.
        If My.Settings.Prg_Opt_PromPostDok = 1 Then
            Key_Update()
            Exit Sub
        End If

        ' An empty grid ends here before DG.CurrentRow is read below.
        If DG.Rows.Count <= 0 Then
            Exit Sub
        End If

        ' Scans only the rows now in the grid that share the selected row's sales point. For
        ' example, A has 12, 15 and 14 and B has 20: selecting A/15 gives Maxbroj 15 and is
        ' editable, while A/14 only opens for display.
        Dim SegasenjeBroj As Integer = DG.Item(4, DG.CurrentRow.Index).Value
        Dim Maxbroj, Broj As Integer
        Dim ProdMesto As String = DG.Item(0, DG.CurrentRow.Index).Value
        Maxbroj = 0

        For i1 = 0 To DG.Rows.Count - 1
            Broj = DG.Item(4, i1).Value
            If ProdMesto = DG.Item(0, i1).Value And Broj > Maxbroj Then
                Maxbroj = Broj
            End If
        Next
        ' Only the current maximum for its sales point reaches Key_Update; every other row gets
        ' the warning and a read-only view.
        If SegasenjeBroj = Maxbroj Then
            Key_Update()
        Else

            If _gjuha() = "mk" Then
                MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", MsgBoxStyle.Critical, "ВНИМАНИЕ  !!!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Ndrimi i dokumentit nuk është i mundur, mundet vetë dokumenti i fundit të ndryshohet, Për të tjerat dokumenta keni vetëm mundësi të shfletoni. Për të kryer Ndryshime në fatura keni mundësinë Storno - Fatura", MsgBoxStyle.Critical, "ВНИМАНИЕ  !!!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", MsgBoxStyle.Critical, "ВНИМАНИЕ  !!!!")
            Else
                MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", MsgBoxStyle.Critical, "ВНИМАНИЕ  !!!!")
            End If
            ' Opens the same identifiers in "Display" mode; the caller _Updateja refreshes the
            ' grid afterwards.
            Dim forma As New MatEX_Prodazba_Izlezna_Faktura_Par
            forma.Par_llojforme = "Display"
            forma.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
            forma.Par_BrDOk = DG.Item(4, DG.CurrentRow.Index).Value
            forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value
            forma.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
            forma.ShowDialog()

        End If

    End Sub
    ''' <summary>
    ''' Does nothing when the grid is empty. Both detail forms take the same identifiers: column 14
    ''' (FID), 4 (document number), 3 (type) and 0 (sales point).
    ''' </summary>
    Sub Key_Update()
        Dim modForma As String = ""
        If DG.Rows.Count <= 0 Then
            Exit Sub
        End If
        ' Type "663551" opens only under "KNIG", in "updateISPRATNICA" mode; for other program
        ' types this branch opens nothing.
        If DG.Item(3, DG.CurrentRow.Index).Value = "663551" Then
            If My.Settings.Prg_llojProgrami = "KNIG" Then

                Dim frm_ As New Mat_Izlezni_Fakturi_Par
                frm_.Par_llojforme = "updateISPRATNICA"
                frm_.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
                frm_.Par_BrDok = DG.Item(4, DG.CurrentRow.Index).Value
                frm_.Par_Dok_ID = DG.Item(17, DG.CurrentRow.Index).Value
                frm_.Par_Stavki = DG.Item(16, DG.CurrentRow.Index).Value
                frm_.ShowDialog()
                refreshGrid()

            End If
        Else
            ' Column 15 is the paid flag: a paid document (1) opens read-only, any other value
            ' opens for update.
            If DG.Item(15, DG.CurrentRow.Index).Value = 1 Then
                modForma = "Display"
            Else
                modForma = "Update"
            End If

            If My.Settings.Prg_llojProgrami = "KNIG" Then
                If mat_Stavki = 1 Then
                    Dim forma As New MatEX_Prodazba_Izlezna_Faktura_Par
                    forma.Par_llojforme = modForma
                    forma.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
                    forma.Par_BrDOk = DG.Item(4, DG.CurrentRow.Index).Value
                    forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value
                    forma.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
                    forma.ShowDialog()
                Else
                    ' A failure while opening or refreshing shows a fixed message rather than the
                    ' exception details.
                    Try
                        Dim forma As New Mat_Izlezni_Fakturi_Par
                        forma.Par_llojforme = "update"
                        forma.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
                        forma.Par_BrDok = DG.Item(4, DG.CurrentRow.Index).Value
                        forma.Par_Dok_ID = DG.Item(17, DG.CurrentRow.Index).Value
                        forma.Par_Stavki = DG.Item(16, DG.CurrentRow.Index).Value
                        forma.ShowDialog()
                        refreshGrid()
                    Catch ex As Exception
                        MsgBox("При преирање на овој Документ настанало грешка, Ве молиме Контактирајте го програмерот за да ре разгледа што се случило.", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
                    End Try
                End If

            Else
                ' No refreshGrid here because _Updateja refreshes after Key_Update returns.
                Dim forma As New MatEX_Prodazba_Izlezna_Faktura_Par
                forma.Par_llojforme = modForma
                forma.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
                forma.Par_BrDOk = DG.Item(4, DG.CurrentRow.Index).Value
                forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value
                ' Column 18 is the multi-unit flag. When it is 1, the sales point is passed empty
                ' so the form is not bound to a single sales point.
                forma.Par_MultiOE = NotNull(DG.Item(18, DG.CurrentRow.Index).Value, 0)
                If NotNull(DG.Item(18, DG.CurrentRow.Index).Value, 0) = 1 Then
                    forma.Par_ProdMesto = ""
                Else
                    forma.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
                End If

                forma.ShowDialog()
            End If
        End If
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Double-click applies the same edit-flag check and routing as btn_update_Click.
    ''' </summary>
    Private Sub DG_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG.DoubleClick
        If DG.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If DG.Item(19, DG.CurrentRow.Index).Value = 1 Then
            If _gjuha() = "mk" Then
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Në këtë dokument ndonjëtjetër shfrytëzues punon për momentin, nuk mund në të njejtin dokument të punojnë më shumë shfrytëzues.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Birisi zaten bu belge üzerinde çalışıyor, daha fazla kullanıcı aynı belge üzerinde çalışamaz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                Key_Update()
            Else
                _Updateja()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The clear button removes the sales-point filter and reloads at once.
    ''' </summary>
    Private Sub cmb_ProdMesto_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_ProdMesto.EditorButtonClick
        cmb_ProdMesto.Value = Nothing
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Every exit from the field reloads the grid, even if the value did not change.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_kupuvac_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_kupuvac.EditorButtonClick
        cmb_kupuvac.Value = Nothing
        refreshGrid()
    End Sub

    Private Sub cmb_kupuvac_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_kupuvac.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_OD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_OD.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_Do_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Do.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' "KNIG" takes precedence over the group checkbox; the grouped report is chosen only for other
    ''' program types.
    ''' </summary>
    Private Sub btn_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_print.Click
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            _Print_KNIG()
        ElseIf chk_grup_klient.Checked Then
            _Print_MAT_Grupalno()
        Else

            _Print_MAT()
        End If
    End Sub

End Class
