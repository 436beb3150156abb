Option Compare Text

''' <summary>
''' Members of the incoming calculation that its pieces call and none of them held: the per-rate
''' base and output VAT read from the rate grids, the financial order of a saved calculation and
''' the save of a weighbridge note's lines.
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

End Class
