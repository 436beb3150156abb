' Finishes the current outgoing document. It first checks the entered data and shows
' Mat_Izlezni_Fakturi_Odgov_Lice. It then runs a fixed sequence chosen by Par_llojForme; for modes
' not named explicitly, the sequence also depends on the output choice left in Nacin_Print by a
' selection dialog. Most sequences follow the same order: Incizo_BTN_F9, optional
' Krijo_Nivelacija, a print form, a Promet delete helper for Par_OldFID, Promet_Incizo rows for
' PrintFID, and the MatEX__Tovarni_List_Par form when chkTovaren is ticked. Form state ties the
' steps together: PrintFID is the document printed and posted, Par_OldFID is the one whose earlier
' rows are removed, and VV_Vkupno is the amount posted. The current user id and privilege level in
' My.Settings are captured before the first dialog and written back at the end.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole completion sequence for the current document. The steps taken are chosen
    ''' first by Par_llojForme. For any mode not listed explicitly, they are chosen by Nacin_Print
    ''' after the selection dialog. An unmatched Nacin_Print value, or close, runs no step and goes
    ''' straight to restoring the settings.
    ''' </summary>
    Sub _F5KNIG()

        ' When Kontrollo returns False, the user sees a warning in the interface language given by
        ' _gjuha. The sub then exits before any setting is captured or any dialog opened, so
        ' nothing needs restoring on this path.
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци ... ", vbCritical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Ju lutemi kontrolloni të dhënat ... ", vbCritical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin ... ", vbCritical, "DIKKAT !!!")
            Else
                ' Any language code other than mk, sq or tr falls back to the Macedonian text, the
                ' same one shown for mk.
                MsgBox("Проверете ги внесените податоци ... ", vbCritical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        ' Captured here and written back at the end of the sub. Any change to the current user id
        ' or privilege level made during the dialogs and steps below does not outlast this call.
        Dim oldUser As Integer = My.Settings.App_user_id
        Dim oldPrivilegija As Integer = My.Settings.Prg_Nivo
        ' Shown modally before any branch runs. Its result is not inspected, so the flow continues
        ' however the dialog is closed.
        Dim f As New Mat_Izlezni_Fakturi_Odgov_Lice
        f.ShowDialog()

        ' Option Compare Text makes every string test in this file ignore letter case, so
        ' INSERTPOS matches too. Each named mode below skips the print-type selection dialog and
        ' runs its own fixed sequence.
        If Par_llojForme = "insertPOS" Then
            Dim Par_TipDok As String = ""
            If Par_llojForme = "Faktura" Then
                Par_TipDok = "FK"
            Else
                Par_TipDok = "FKISP"
            End If
            ' Incizo_BTN_F9 runs before the print form is built, so the print only opens after it
            ' has finished. Krijo_Nivelacija follows only when Prg_Kasa_Nivelacija equals 1; any
            ' other value skips it.
            Incizo_BTN_F9()
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If
            ' The checkbox becomes the integer passed as Par_Clen32: ticked gives 1, unticked
            ' gives 0. The same conversion is repeated in every branch that passes the checkbox
            ' on.
            Dim chk_Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                chk_Clen32 = 1
            Else
                chk_Clen32 = 0
            End If
            Dim f2 As New MatEX_Prodazba_Print
            f2.Par_Clen32 = chk_Clen32
            f2.Par_LlojDokumenti = Par_TipDok
            f2.Par_FID = PrintFID
            f2.Par_llojPrint = "Faktura"
            ' par_Email is filled from _Kthe_Email_Klient using the account code in txt_Kup_Konto.
            ' The print form receives it together with the name from txt_Kup_Emri and the document
            ' id in PrintFID.
            f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            f2.par_Emri = txt_Kup_Emri.Text
            f2.ShowDialog()
            ' The MatEX__Tovarni_List_Par form opens in Insert mode only when chkTovaren is
            ' ticked, and only after the print dialog has closed.
            If chkTovaren.Checked = True Then
                Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                f2_MatTovarenList.Par_llojforme = "Insert"
                f2_MatTovarenList.ShowDialog()
            End If
        ElseIf Par_llojForme = "StornoUpdate" Then
            Incizo_BTN_F9()
            Dim chk_Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                chk_Clen32 = 1
            Else
                chk_Clen32 = 0
            End If
            Dim f2 As New MatEX_Prodazba_Print
            f2.Par_Clen32 = chk_Clen32
            f2.Par_LlojDokumenti = "StorFaktura"
            f2.Par_FID = PrintFID
            f2.Par_llojPrint = "StornoFaktura"
            f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            f2.par_Emri = txt_Kup_Emri.Text
            f2.ShowDialog()
        ElseIf Par_llojForme = "InsertStorno" Then
            Incizo_BTN_F9()
            Dim chk_Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                chk_Clen32 = 1
            Else
                chk_Clen32 = 0
            End If
            Dim f2 As New MatEX_Prodazba_Print
            f2.Par_Clen32 = chk_Clen32
            f2.Par_LlojDokumenti = "StorFaktura"
            f2.Par_FID = PrintFID
            f2.Par_llojPrint = "StornoFaktura"
            f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            f2.par_Emri = txt_Kup_Emri.Text
            f2.ShowDialog()
        ElseIf Par_llojForme = "InsertFakturaNOMAT" Then
            Dim Par_TipDok As String = ""
            Par_TipDok = "FK"
            Incizo_BTN_F9()
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If
            Dim chk_Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                chk_Clen32 = 1
            Else
                chk_Clen32 = 0
            End If
            Dim f2 As New MatEX_Prodazba_Print
            f2.Par_Clen32 = chk_Clen32
            f2.Par_LlojDokumenti = Par_TipDok
            f2.Par_FID = PrintFID
            f2.Par_llojPrint = "FakturaNgaIspratnica"
            f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            f2.par_Emri = txt_Kup_Emri.Text
            f2.Par_MultiOE = Par_MultiOE
            f2.ShowDialog()
            If chkTovaren.Checked = True Then
                Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                f2_MatTovarenList.Par_llojforme = "Insert"
                f2_MatTovarenList.ShowDialog()
            End If
        ElseIf Par_llojForme = "updateISPRATNICA" Then
            Dim Par_TipDok As String = ""
            Par_TipDok = "FK"
            Incizo_BTN_F9()
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If
            Dim chk_Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                chk_Clen32 = 1
            Else
                chk_Clen32 = 0
            End If
            Dim f2 As New MatEX_Prodazba_Print
            f2.Par_Clen32 = chk_Clen32
            f2.Par_LlojDokumenti = Par_TipDok
            f2.Par_FID = PrintFID
            f2.Par_llojPrint = "FakturaNgaIspratnica"
            f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            f2.par_Emri = txt_Kup_Emri.Text
            f2.Par_MultiOE = Par_MultiOE
            f2.ShowDialog()
            If chkTovaren.Checked = True Then
                Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                f2_MatTovarenList.Par_llojforme = "Insert"
                f2_MatTovarenList.ShowDialog()
            End If
        Else
            ' Every other mode lets the user pick the output through
            ' MatEX_Prodazba_Select_PrintFisk, which receives the current mode and opens with its
            ' b_devRef and b_bez_Ceni buttons hidden.
            Dim f113 As New MatEX_Prodazba_Select_PrintFisk
            f113.Par_llojForme = Par_llojForme
            f113.b_devRef.Visible = False
            f113.b_bez_Ceni.Visible = False

            ' Nacin_Print is preset to X before the dialog opens, so the X branch runs unless the
            ' value is changed while the dialog is open.
            Nacin_Print = "X"
            f113.ShowDialog()
            Dim Par_TipDok As String = ""
            ' Sets the local document type for the print forms: FK when the mode is Faktura in any
            ' letter case, otherwise FKISP. The PD and D branches write their rows with
            ' Me.Par_TipDok, the form member, not with this local.
            If Par_llojForme = "Faktura" Then
                Par_TipDok = "FK"
            Else
                Par_TipDok = "FKISP"
            End If
            Select Case Nacin_Print
                Case "X"
                    ' The wait cursor covers Incizo_BTN_F9 and Krijo_Nivelacija. It is cleared
                    ' just before the modal print dialog opens, so the user has a normal cursor
                    ' inside it.
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    ' The X path prints through Mat_Izlezni_Fakturi_Print_Stavki rather than
                    ' MatEX_Prodazba_Print. It hands that form PrintFID as its Par_OldFID and the
                    ' buyer in Par_Kupuvac.
                    Dim f2 As New Mat_Izlezni_Fakturi_Print_Stavki
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_Kupuvac = Par_Kupuvac
                    f2.Par_OldFID = PrintFID

                    Me.UseWaitCursor = False
                    f2.ShowDialog()
                    'Delete Promet 
                    Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    'Incriment Promet Fakturirano 
                    If VV_Vkupno.Value = 0 Then
                    Else
                        ' Rows for the earlier document, Par_OldFID, are removed first. One row
                        ' for PrintFID is then written only when the total is not zero. Example: a
                        ' total of 1200 gives one row with flags Z and D, 1200 in the first amount
                        ' and 0 in the second, described as F-ra: plus the invoice number, with
                        ' the due days from txt_Rok_dena. A total of 0 writes nothing.
                        Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                    End If
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' P follows the same steps as X but prints the Faktura layout through
                ' MatEX_Prodazba_Print with Par_MultiOE. Its old rows are removed with
                ' Delete_Promet_Out rather than Promet_Delete_Old.
                Case "P"
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If
                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    Dim f2 As New MatEX_Prodazba_Print
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_LlojDokumenti = Par_TipDok
                    f2.Par_FID = PrintFID
                    f2.Par_llojPrint = "Faktura"
                    f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    f2.par_Emri = txt_Kup_Emri.Text
                    f2.Par_MultiOE = Par_MultiOE
                    Me.UseWaitCursor = False
                    f2.ShowDialog()
                    'Delete Promet 
                    Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    'Incriment Promet Fakturirano 
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                    End If
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' S saves and posts without any print or wait cursor, and never offers the
                ' MatEX__Tovarni_List_Par form.
                Case "S"
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    'Delete Promet 
                    Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    'Incriment Promet Fakturirano 
                    If VV_Vkupno.Value = 0 Then Exit Select
                    ' Exit Select on a zero total skips this row. That has the same effect as the
                    ' empty Then used in the other branches, because nothing follows in this Case.
                    Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                Case "PF"
                    ' Both fiscal paths call Print_Fiskall first. They go on only when
                    ' A_U_sHTYP_Fiskalna is True at that point; otherwise nothing is saved,
                    ' printed or posted and the sub moves on to restoring the settings.
                    Print_Fiskall()
                    If A_U_sHTYP_Fiskalna = False Then
                    Else
                        ' The local copy shadows the member inside this block, so the Select reads
                        ' the original mode while assignments through Me change the form's mode.
                        ' Faktura in any letter case becomes fakturaFis; every other mode becomes
                        ' insertFis. The change is made before Incizo_BTN_F9 and is not undone
                        ' when the sub ends.
                        Dim Par_llojForme As String = Me.Par_llojForme
                        Select Case Par_llojForme
                            Case "faktura"
                                Me.Par_llojForme = "fakturaFis"
                            Case Else
                                Me.Par_llojForme = "insertFis"
                        End Select
                        Incizo_BTN_F9()
                        If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                            Krijo_Nivelacija()
                        End If
                        Dim f2 As New MatEX_Prodazba_Print
                        ' The fiscal print always passes Par_Clen32 as 0 and document type FK,
                        ' ignoring chkbox_clen32 and the local type. It is the only print in this
                        ' sub that also receives Par_Pr1.
                        f2.Par_Clen32 = 0
                        f2.Par_LlojDokumenti = "FK"
                        f2.Par_FID = PrintFID
                        f2.Par_llojPrint = "FakturaFis"
                        f2.Par_Pr1 = txt_PR1_konto.Text
                        f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                        f2.Par_MultiOE = Par_MultiOE
                        f2.par_Emri = txt_Kup_Emri.Text
                        f2.ShowDialog()
                        'Delete Promet 
                        Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                        If VV_Vkupno.Value = 0 Then
                        Else
                            'Incriment Promet Fakturirano 
                            Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                            ' Fiscal paths write two rows for the same amount, one on side D and
                            ' one on side P, so they offset each other. Example: a total of 500
                            ' gives D with 500 and 0, then P with 0 and 500. Both rows are skipped
                            ' when the total is zero.
                            Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                        End If
                        If chkTovaren.Checked = True Then
                            Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                            f2_MatTovarenList.Par_llojforme = "Insert"
                            f2_MatTovarenList.ShowDialog()
                        End If
                        ' Incizo_Kasa runs after the rows are written, and the grid DG is emptied
                        ' last. The form is left without line rows once the fiscal sale is done.
                        Incizo_Kasa()
                        DG.Rows.Clear()
                    End If
                Case "F"
                    Print_Fiskall()
                    If A_U_sHTYP_Fiskalna = False Then
                    Else
                        ' F is the fiscal path without a print form. Here Par_llojForme is the
                        ' member itself, set to insertFisPaPrint before Incizo_BTN_F9 and left
                        ' that way. Incizo_Kasa runs before the MatEX__Tovarni_List_Par form, the
                        ' reverse of the order in PF.
                        Par_llojForme = "insertFisPaPrint"
                        Incizo_BTN_F9()
                        If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                            Krijo_Nivelacija()
                        End If
                        'Delete Promet 
                        Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                        If VV_Vkupno.Value = 0 Then
                        Else
                            'Incriment Promet Fakturirano 
                            Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                            Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                        End If
                        Incizo_Kasa()
                        If chkTovaren.Checked = True Then
                            Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                            f2_MatTovarenList.Par_llojforme = "Insert"
                            f2_MatTovarenList.ShowDialog()
                        End If
                        DG.Rows.Clear()
                    End If
                ' Copy only reprints: it does no save and writes no rows. It prints Par_OldFID,
                ' the earlier document, where the other print branches use PrintFID.
                Case "Copy"
                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    Dim f2 As New MatEX_Prodazba_Print
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_LlojDokumenti = Par_TipDok
                    f2.Par_FID = Par_OldFID
                    f2.Par_llojPrint = "Faktura"
                    f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    f2.par_Emri = txt_Kup_Emri.Text
                    f2.Par_MultiOE = Par_MultiOE
                    f2.ShowDialog()
                ' PD saves without Krijo_Nivelacija and prints with its own report query. It then
                ' opens MatEX_Financii_Blagajna_Par and writes rows for both the total and the
                ' amount left in _Iznos_Drugi.
                Case "PD"
                    Incizo_BTN_F9()

                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    Dim f2 As New MatEX_Prodazba_Print
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_LlojDokumenti = Par_TipDok
                    f2.Par_FID = PrintFID
                    f2.Par_llojPrint = "Faktura"
                    Dim Par_SQL As String = ""
                    ' The report query returns every mat_stavki_out row whose Mat_Stavki_Out_FID
                    ' equals PrintFID. Each row also gets the Art_ID found by matching its Sifra
                    ' to art.Art_NrIntern, and the user signature from prg_user, which comes back
                    ' NULL when none is found. Here the signature column is named potpis, while
                    ' both PP30 queries name it user_potpis.
                    Par_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, " & _
                                         "Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, " & _
                                         "Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, " & _
                                         "Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " & _
                                         "Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, " & _
                                         "Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, " & _
                                         "Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, " & _
                                         "Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, " & _
                                         "Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, " & _
                                         "Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, " & _
                                         "Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, " & _
                                         "Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, " & _
                                         "Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, " & _
                                         "Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, " & _
                                         "Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, " & _
                                         "Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, " & _
                                         "Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, " & _
                                         "Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User" & vbTab & ")) AS potpis, " & _
                                         "mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE " & _
                                         " mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    ' Par_RPT_SQL hands this query to the print form alongside Par_FID, so the
                    ' form receives the rows selected by the query together with the document id.
                    f2.Par_RPT_SQL = Par_SQL
                    f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    f2.par_Emri = txt_Kup_Emri.Text
                    f2.Par_MultiOE = Par_MultiOE
                    f2.ShowDialog()


                    'Delete Promet 
                    Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                    ' Opens in Insert mode with Par_VI set to V. It is prefilled with the invoice
                    ' date, total, customer, PR1 konto and type 663801, and its description reads
                    ' Fakt.: plus the invoice number and pl.K.
                    Dim f_SD As New MatEX_Financii_Blagajna_Par
                    f_SD.Par_VI = "V"
                    ' The point-of-sale and client lists are filled before the combo values below
                    ' are assigned, so those values are set on combos that already have their
                    ' entries.
                    f_SD.mbush_cmb_ProdaznoMesto()
                    f_SD.mbush_cmb_Klient()
                    f_SD.Par_OldFID = PrintFID
                    f_SD.cmb_data.Value = cmb_DataOD.Value
                    f_SD.t_iznos.Value = VV_Vkupno.Value
                    f_SD.cmb_Kupuvac.Value = txt_Kup_Konto.Text
                    f_SD.Par_llojforme = "Insert"
                    f_SD.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    f_SD.cmb_OE.Value = txt_PR1_konto.Text
                    f_SD.cmb_tip.Value = "663801" 'Kupuvani
                    f_SD.ShowDialog()
                    ' Stavki_Plateno is called for PrintFID only when _Iznos_Drugi exactly equals
                    ' the invoice total after the form closes. Example: a total of 1000 with 1000
                    ' in _Iznos_Drugi calls it. With 600 it is not called, yet both rows below are
                    ' still written.
                    If VV_Vkupno.Value = _Iznos_Drugi Then
                        Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                    End If

                    ' Writes two rows for PrintFID under Me.Par_TipDok, with flag D and no due
                    ' date. Side P carries _Iznos_Drugi and side D the full total. Example: a
                    ' total of 1000 with 600 in _Iznos_Drugi gives P 0/600 and D 1000/0. Unlike
                    ' the other branches, these rows are written even when the total is zero.
                    Promet_Incizo(Me.Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, _Iznos_Drugi, PrintFID, My.Settings.App_user_id, Now, Nothing, "", Kupuvac_ID)
                    Promet_Incizo(Me.Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, Nothing, "", Kupuvac_ID)
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' D runs the same steps as PD without any print: Delete_Promet_Out, the
                ' MatEX_Financii_Blagajna_Par form, the Stavki_Plateno check and the same two
                ' rows.
                Case "D"
                    Incizo_BTN_F9()

                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    'Delete Promet 
                    Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                    Dim f_SD As New MatEX_Financii_Blagajna_Par
                    f_SD.Par_VI = "V"
                    f_SD.mbush_cmb_ProdaznoMesto()
                    f_SD.mbush_cmb_Klient()
                    f_SD.Par_OldFID = PrintFID
                    f_SD.cmb_data.Value = cmb_DataOD.Value
                    f_SD.t_iznos.Value = VV_Vkupno.Value
                    f_SD.cmb_Kupuvac.Value = txt_Kup_Konto.Text
                    f_SD.Par_llojforme = "Insert"
                    f_SD.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    f_SD.cmb_OE.Value = txt_PR1_konto.Text
                    f_SD.cmb_tip.Value = "663801" 'Kupuvani
                    f_SD.ShowDialog()
                    If VV_Vkupno.Value = _Iznos_Drugi Then
                        Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                    End If

                    Promet_Incizo(Me.Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, _Iznos_Drugi, PrintFID, My.Settings.App_user_id, Now, Nothing, "", Kupuvac_ID)
                    Promet_Incizo(Me.Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, Nothing, "", Kupuvac_ID)
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' PP30 saves like X and prints the FakturaPP30 layout with fixed type FK. It
                ' removes old rows with Promet_Delete_Old and writes one D row only when the total
                ' is not zero.
                Case "PP30"
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If
                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    Dim f2 As New MatEX_Prodazba_Print
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_LlojDokumenti = "FK"
                    f2.Par_FID = PrintFID
                    f2.Par_llojPrint = "FakturaPP30"
                    Dim Par_SQL As String = ""
                    ' Uses the same row query as the PD branch except that the signature column is
                    ' named user_potpis. Each copy of this text is separate, so a column added to
                    ' one copy does not appear in the others.
                    Par_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, " & _
                                         "Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, " & _
                                         "Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, " & _
                                         "Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " & _
                                         "Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, " & _
                                         "Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, " & _
                                         "Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, " & _
                                         "Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, " & _
                                         "Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, " & _
                                         "Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, " & _
                                         "Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, " & _
                                         "Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, " & _
                                         "Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, " & _
                                         "Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, " & _
                                         "Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, " & _
                                         "Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, " & _
                                         "Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, " & _
                                         "Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User" & vbTab & ")) AS user_potpis, " & _
                                         "mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE " & _
                                         " mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    f2.Par_RPT_SQL = Par_SQL
                    f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    f2.Par_MultiOE = Par_MultiOE
                    f2.par_Emri = txt_Kup_Emri.Text
                    f2.ShowDialog()
                    'Delete Promet 
                    Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    'Incriment Promet Fakturirano 
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                    End If
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' PP30BLANCO matches PP30 step for step; only the print type FakturaPP30Blanco
                ' differs.
                Case "PP30BLANCO"
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If
                    Dim chk_Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        chk_Clen32 = 1
                    Else
                        chk_Clen32 = 0
                    End If
                    Dim f2 As New MatEX_Prodazba_Print
                    f2.Par_Clen32 = chk_Clen32
                    f2.Par_LlojDokumenti = "FK"
                    f2.Par_FID = PrintFID
                    f2.Par_llojPrint = "FakturaPP30Blanco"
                    Dim Par_SQL As String = ""
                    Par_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, " & _
                                         "Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, " & _
                                         "Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, " & _
                                         "Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " & _
                                         "Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, " & _
                                         "Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, " & _
                                         "Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, " & _
                                         "Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, " & _
                                         "Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, " & _
                                         "Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, " & _
                                         "Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, " & _
                                         "Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, " & _
                                         "Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, " & _
                                         "Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, " & _
                                         "Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, " & _
                                         "Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, " & _
                                         "Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, " & _
                                         "Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User" & vbTab & ")) AS user_potpis, " & _
                                         "mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE " & _
                                         " mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    f2.Par_RPT_SQL = Par_SQL
                    f2.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    f2.Par_MultiOE = Par_MultiOE
                    f2.par_Emri = txt_Kup_Emri.Text
                    f2.ShowDialog()
                    'Delete Promet 
                    Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    'Incriment Promet Fakturirano 
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, "", Kupuvac_ID)
                    End If
                    If chkTovaren.Checked = True Then
                        Dim f2_MatTovarenList As New MatEX__Tovarni_List_Par
                        f2_MatTovarenList.Par_llojforme = "Insert"
                        f2_MatTovarenList.ShowDialog()
                    End If
                ' close, like any Nacin_Print value with no Case, does nothing and goes on to
                ' restoring the settings.
                Case "close"
            End Select
        End If
        ' Restores the values captured before the first dialog. Every path reaches this point
        ' except the failed validation, which exits before they are captured.
        My.Settings.Prg_Nivo = oldPrivilegija
        My.Settings.App_user_id = oldUser
    End Sub


End Class
