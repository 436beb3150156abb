Option Compare Text

''' <summary>
''' Members of the incoming calculation that its pieces call: the per-rate
''' base and output VAT read from the rate grids, the financial order of a saved calculation, the
''' save of a weighbridge note's lines, and the handlers of the all-lines label button and the
''' article-details menu item.
''' </summary>
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Purchase base (without VAT) of the lines at rate TVSH, from DG_TatimeIN.
    ''' </summary>
    Function Kthe_Osnovica_IN(ByVal TVSH As Double) As Double
        Return Kthe_Vleren_Furnizuse(TVSH, 1)
    End Function

    ''' <summary>
    ''' Output VAT of the lines at rate TVSH (sale value with VAT less without), from DG_TatimeOUT.
    ''' </summary>
    Function Kthe_DDV_OUT(ByVal TVSH As Double) As Double
        Return Kthe_Vleren_Shitse(TVSH, 2)
    End Function

    ''' <summary>
    ''' Financial order of a saved calculation, as _Krijo_Nalog does for PriemOE: the old order of
    ''' Par_OldFid is deleted, _Krijo_Fin_Nalog lays out the lines and Fin_NewLook_Stavki shows them
    ''' for posting. PriemOE has had its order from _SNIMI already. Nothing when Prg_Fin_Nalozi is
    ''' not 1.
    ''' </summary>
    Public Sub _NoKnig_FinStavki()
        If My.Settings.Prg_Fin_Nalozi <> 1 Then Exit Sub
        If Par_llojFormulari = "PriemOE" Then Exit Sub

        Delete_Nagol_Old(Par_OldFid)
        dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
        dt_nalog_Fin_Mat.Rows.Clear()
        _Krijo_Fin_Nalog()
        Dim Fin_List_Form As New Fin_NewLook_Stavki
        Fin_List_Form.Par_LlojForme = "Datatable"
        Fin_List_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the lines of a weighbridge note (663130) under NewFID, as Incizo_BTN_F9 saves a
    ''' calculation's lines; an update first removes the note's old lines. A note moves no money, so
    ''' no ledger entry is written.
    ''' </summary>
    Public Sub Incizo_BTN_F9_Kant_Beleska()
        Dim V_hh_mm_ss As String = Format(Now(), "HH:mm:ss")
        Dim mylinija As Byte = 0

        If Par_llojforme = "Insert" Then
            If My.Settings.Prg_Fin_Nalozi = 0 Then
                txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
            Else
                txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
            End If
        ElseIf Par_llojforme = "Update" Then
            Delete_MatStavki_Old(Stavki_FID)
        Else
            Exit Sub
        End If

        For kk As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG(4, kk).Value) Then
                If DG(1, kk).Value <> Nothing Then
                    Try
                        Insert_Incizo_Stavki(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Labels for every line of the calculation: the lines with a quantity above zero go to
    ''' Art_Kon_Select (barcode, code, name, quantity, sale price, model), as UltraButton3 hands them to
    ''' the scales, and the label window (Mat_Kat_Art_Barcode) prints them, as UltraButton4 does for
    ''' the current line.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        Art_Kon_Select = Kthe_Art_Tabelen()
        If Art_Kon_Select.Rows.Count > 0 Then
            Art_Kon_Select.Rows.Clear()
        End If
        For n As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(4, n).Value) Then
                If DG.Item(4, n).Value > 0 Then
                    Dim dRow As DataRow = Art_Kon_Select.NewRow
                    Call _Kthe_Art_Emri(DG.Item(1, n).Value)
                    dRow(0) = DG.Item(27, n).Value 'Barkodi
                    dRow(1) = DG.Item(1, n).Value 'Kodi Artikull
                    dRow(2) = _Art_Emri
                    dRow(3) = DG.Item(4, n).Value 'Sasia
                    dRow(4) = DG.Item(19, n).Value 'Cmimi shitjes
                    dRow(5) = _Art_Model
                    Art_Kon_Select.Rows.Add(dRow)
                End If
            End If
        Next
        Dim F As New Mat_Kat_Art_Barcode
        F.Par_llojforme = "KEB"
        F.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the article card of the current line for a change, then reads the article into the line
    ''' again keeping its quantity (column 4) and purchase price (column 5), as the invoice lines do.
    ''' </summary>
    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click
        If DG.RowCount = 0 OrElse DG.CurrentRow Is Nothing Then Exit Sub
        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = False Then Exit Sub

        Dim ArtNr As String = Convert.ToString(DG.Item(1, DG.CurrentRow.Index).Value)
        Dim TableLoc As New DataTable
        Using ConnLoc As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim AdapterLoc As New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT Art_ID FROM art WHERE Art_NrIntern = @Art_NrIntern;", ConnLoc)
            AdapterLoc.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", ArtNr)
            AdapterLoc.Fill(TableLoc)
        End Using
        Dim Kol As Object = DG.Item(4, DG.CurrentRow.Index).Value
        Dim NabCena As Object = DG.Item(5, DG.CurrentRow.Index).Value
        If TableLoc.Rows.Count = 1 Then
            Dim ArtForma As New Mat_Kat_Art_NewPar
            ArtForma.Lloj_Forme = "Update"
            ArtForma.Art_ID = TableLoc.Rows(0).Item(0)
            ArtForma.ShowDialog()
        End If
        ArtID_Kerko(ArtNr)
        DG.Item(4, DG.CurrentRow.Index).Value = Kol
        DG.Item(5, DG.CurrentRow.Index).Value = NabCena
        Matematika_DDVMK_4_5_7(DG.CurrentRow.Index)
        mat_Shumat_Gjithsej()
    End Sub

End Class
