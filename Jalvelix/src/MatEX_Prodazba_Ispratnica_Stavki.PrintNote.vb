' Handles the closing step of the note form: once Kontrollo passes, either a fixed mode
' (insertPOS, insertPOSFis) or the mode picked in MatEX_Prodazba_Select_PrintFisk decides which
' steps run and in what order. That mode is read back through Nacin_Print, and the steps are
' Incizo_BTN_F9, the fiscal steps, the print window, the cash form, the ledger postings through
' Funkcionet_Perbashketa and the transport list. Form state carries the data: PrintFID names the
' note for printing and for new postings, Par_OldFID names the entries to delete and the copy to
' reprint, VV_Vkupno holds the total, and txt_PR1_konto and txt_Kup_Konto hold the unit and
' customer accounts. Option Compare Text makes every string test here case-insensitive, including
' the Select Case on Nacin_Print. Most paths end in Me.Close. The form stays open after a
' fiscal-limit stop, a failed fiscal step in PF, the PD and D modes under Par_MultiOE = 1, or a
' Nacin_Print value that matches no Case.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Runtime.InteropServices
Imports System.Management
Imports BarcodeLib
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinMaskedEdit
Imports CoreScanner
Imports System.Security.Cryptography
Imports DunaComputers.Fiscal.Razvigorec

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves and prints the note; if Kontrollo fails nothing is saved, printed or posted. The
    ''' insertPOS and insertPOSFis modes skip the mode dialog; every other mode asks for the print
    ''' mode and branches on Nacin_Print.
    ''' </summary>
    Sub _print()
        ' Kontrollo runs before the mode is known, so while it returns False even the Copy and
        ' close choices cannot be reached.
        If Not Kontrollo() Then
            ' This is one fixed message in three languages, not switched on _gjuha as the
            ' fiscal-limit messages further down are.
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        '=====================================================================================================================================
        If Par_llojForme = "insertPOS" Then
            ' This mode posts the ledger pair for any Par_TipDok, while the selection modes below
            ' post only for 663660.
            UseWaitCursor = True

            ' It runs before the print window is filled in, so whatever it leaves in PrintFID or
            ' the form fields is what both the print and the postings below read.
            Incizo_BTN_F9()

            ' Each mode builds a fresh print window and sets its Par_ properties before
            ' ShowDialog. Nothing is read back from it afterwards.
            Dim frm As New MatEX_Prodazba_Print
            ' insertPOS prints as Ispratnica whatever Par_TipDok holds, while the selection modes
            ' map the document type to a print name.
            frm.Par_llojPrint = "Ispratnica"

            ' Zero for both is the standard setting. BEZCENI differs by setting Par_PrintCeniIsp
            ' to 1, and SODEVIZI and PP30BLANCO differ by setting Par_Deviza to 1.
            frm.Par_PrintCeniIsp = 0
            frm.Par_Deviza = 0
            ' Printing uses PrintFID, not Par_OldFID, so the printout follows the note as just
            ' saved. Only the Copy mode prints under Par_OldFID.
            frm.Par_FID = PrintFID
            frm.Par_Pr1 = Par_ProdaznoMesto
            ' Evaluated before this note's ledger entries are deleted and reposted, so moving it
            ' after the postings can change the amount passed to the print.
            frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
            ' The checkbox becomes the integer 1 or 0. Every print window built in this routine
            ' uses the same mapping, so a change here belongs in all of them.
            If chk_clen32.Checked = True Then
                frm.Par_Clen32 = 1
            Else
                frm.Par_Clen32 = 0
            End If
            ' ShowDialog blocks, so the postings below run only after the print window is closed.
            frm.ShowDialog()

            ' Entries keyed on Par_OldFID are deleted before the new ones are posted under
            ' PrintFID; every branch keeps the delete ahead of the postings.
            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

            ' A balanced pair: the customer account is debited with the total under Par_TipDok,
            ' and the same total is credited under 102660. For a total of 1200 the first row
            ' carries 1200 and 0, the second 0 and 1200.
            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

            ' This row repeats the unit, customer, document number, user and salesperson of the
            ' row above. Only the type 102660, the flag I, the label without pl.K, the side P and
            ' the amount column that holds the total change.
            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

            ' The transport list opens only after the print dialog has closed.
            If chkTovaren.Checked = True Then
                ' Only Par_llojforme is set on the transport list form. No note number, FID or
                ' customer is handed to it here.
                Dim ff As New MatEX__Tovarni_List_Par
                ff.Par_llojforme = "Insert"
                ff.ShowDialog()
            End If


            ' The close is the last statement, so an exception in any posting above stops the
            ' routine before it and leaves the form open.
            Me.Close()
            '=====================================================================================================================================
        ElseIf Par_llojForme = "insertPOSFis" Then
            ' It stays True until the form closes, because this routine never sets it back.
            UseWaitCursor = True

            Incizo_BTN_F9()

            Dim frm As New MatEX_Prodazba_Print
            ' insertPOSFis passes the displayed customer name to the print. insertPOS leaves
            ' par_Emri and Par_Datum unset, so the print form keeps whatever it holds for them.
            frm.par_Emri = cmb_Kupuvac.Text
            frm.Par_llojPrint = "Ispratnica"

            frm.Par_PrintCeniIsp = 0
            frm.Par_Deviza = 0
            frm.Par_FID = PrintFID
            frm.Par_Pr1 = Par_ProdaznoMesto
            frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
            If chk_clen32.Checked = True Then
                frm.Par_Clen32 = 1
            Else
                frm.Par_Clen32 = 0
            End If
            frm.ShowDialog()

            ' Neither fixed mode looks at Par_MultiOE, so both always pass txt_PR1_konto. The
            ' selection modes pass an empty account when Par_MultiOE = 1.
            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

            ' Fiscal variant of the pair: both rows use Par_TipDok and "Z", with the debit marked
            ' pl.K and the credit marked pl.Fisk, instead of crediting 102660 as insertPOS does.
            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

            ' The two rows differ only in label, side and which amount column holds the total. For
            ' a total of 1200 they are written as 1200/0 and then 0/1200, both under Par_TipDok
            ' with Z.
            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.Fisk", "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

            If chkTovaren.Checked = True Then
                Dim ff As New MatEX__Tovarni_List_Par
                ff.Par_llojforme = "Insert"
                ff.ShowDialog()
            End If

            Me.Close()
            '=====================================================================================================================================
        Else
            ' The mode dialog is modal, so Nacin_Print is read only after it closes.
            Dim ff As New MatEX_Prodazba_Select_PrintFisk
            ' The chosen mode is read from Nacin_Print, not from ff. Whatever sets Nacin_Print
            ' while the dialog is open therefore decides the branch taken below.
            ff.Par_llojForme = Par_llojForme
            ' Reset to "X" before the dialog so that, if nothing changes it while the dialog is
            ' open, the standard print path runs instead of a mode left over from an earlier call.
            Nacin_Print = "X"
            ff.Par_llojdokumenti = Par_TipDok
            ' Option Compare Text also governs the Select Case below, so "copy" or "CLOSE" still
            ' match their Case. A value that matches no Case ends the routine with nothing saved
            ' and the form still open.
            ff.ShowDialog()
            '=====================================================================================================================================
            Select Case Nacin_Print
                '==================================================================================================
                Case "X"
                    UseWaitCursor = True

                    Incizo_BTN_F9()

                    Dim frm As New MatEX_Prodazba_Print
                    ' Par_TipDok values other than these three leave Par_llojPrint unset here.
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    ElseIf Par_TipDok = "663750" Then
                        frm.Par_llojPrint = "DevProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text

                    frm.Par_PrintCeniIsp = 0
                    frm.Par_Deviza = 0
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    ' Every selection mode passes cmb_DataOD to the print as the date, while the
                    ' X-style postings are dated with _datatime. The printed date and the ledger
                    ' date come from different sources.
                    frm.Par_Datum = cmb_DataOD.Value

                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()
                    '-------------------------------------------------------------------------

                    If chkTovaren.Checked = True Then
                        ' In the selection modes the transport list is offered before the ledger
                        ' postings, the reverse of insertPOS and insertPOSFis, where it follows
                        ' them.
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If

                    ' Only the dispatch note type 663660 posts ledger entries in this mode; the
                    ' pro-forma types are saved and printed without postings.
                    If Par_TipDok = "663660" Then
                        ' With Par_MultiOE = 1 the unit account is passed as an empty string to
                        ' both the delete and the postings. Keep the delete and the postings on
                        ' the same account argument when changing either.
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            ' Apart from the empty second argument, these two calls match the Else
                            ' branch argument for argument. For a total of 1200 both branches
                            ' write a 1200 debit and a 1200 credit.
                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)



                        End If

                    End If
                    ' For 000111 and 663750 the form closes straight after the print and the
                    ' transport list, with Incizo_BTN_F9 the only step besides printing.
                    Me.Close()
                    '==================================================================================================
                Case "P"
                    ' Runs the same steps as "X".
                    UseWaitCursor = True

                    ' Compared with X, only the order of the Par_Datum and Par_ZaostanatDolg
                    ' assignments differs. A change to either branch has to be mirrored in the
                    ' other.
                    Incizo_BTN_F9()

                    Dim frm As New MatEX_Prodazba_Print
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    ElseIf Par_TipDok = "663750" Then
                        frm.Par_llojPrint = "DevProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text

                    frm.Par_PrintCeniIsp = 0
                    frm.Par_Deviza = 0
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_Datum = cmb_DataOD.Value
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()
                    '-------------------------------------------------------------------------

                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If

                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                     txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        End If

                    End If
                    Me.Close()
                    '==================================================================================================
                Case "S"
                    ' Saves and posts without printing and without offering the transport list.
                    Incizo_BTN_F9()

                    ' For 663660 this posts the same pair as X. For any other type, S only runs
                    ' Incizo_BTN_F9 and then closes.
                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else

                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                     txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                        End If

                    End If
                    Me.Close()
                    '==================================================================================================
                Case "PF"
                    ' Checked before anything is saved, so a note over the limit leaves the form
                    ' open with nothing written. The test is strictly greater, so a total equal to
                    ' Prg_Fiscal_limit still goes to the fiscal printer.
                    If VV_Vkupno.Value > My.Settings.Prg_Fiscal_limit Then
                        ' Both texts are built from My.Settings.Prg_Fiscal_limit when the message
                        ' is shown, so the limit named to the user is the one just tested.
                        Dim mesg1 As String = ""
                        Dim mesg2 As String = ""


                        ' Any language other than sq or tr falls back to the Macedonian text.
                        If Funkcionet_Perbashketa._gjuha = "mk" Then
                            mesg1 = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            mesg2 = "ВНИМАНИЕ !!!!"
                        ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                            mesg1 = "Sipas Ligjit financiar te RMV , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                            mesg2 = "KUJDES !!!!"
                        ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                            mesg1 = "RSM Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                            mesg2 = "ÖNLEM !!!!"
                        Else
                            mesg1 = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            mesg2 = "ВНИМАНИЕ !!!!"
                        End If

                        ' Exit Sub is used rather than Me.Close, so the note stays open for
                        ' another attempt or another mode.
                        MsgBox(mesg1, MsgBoxStyle.Critical, mesg2)
                        Exit Sub
                    End If

                    ' If a_U_Shtyp_Fiskalna is false after Print_Fiskall, the routine leaves
                    ' before the save, Krijo_Nivelacija, the print and the postings.
                    Print_Fiskall()
                    '----------------------------ovde proverka dali vistinski ima fiskalna 
                    If Not a_U_Shtyp_Fiskalna Then Exit Sub
                    '===================================================================
                    Par_llojForme = "insertPOSFis"
                    ' Order in this mode: save, Krijo_Nivelacija, print, Incizo_Kasa, then the
                    ' ledger postings and the transport list.
                    Incizo_BTN_F9()
                    ' In PF the switch to insertPOSFis comes after the a_U_Shtyp_Fiskalna test, so
                    ' a failed fiscal step leaves Par_llojForme as it was.
                    Krijo_Nivelacija()
                    Dim frm As New MatEX_Prodazba_Print
                    ' PF maps only 663660 and 000111. For 663750, Par_llojPrint stays unset here,
                    ' whereas X and P map it to DevProFaktura.
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text
                    frm.Par_PrintCeniIsp = 0
                    frm.Par_Deviza = 0
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    frm.Par_Datum = cmb_DataOD.Value
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()

                    ' Runs after the print dialog closes and before the postings. In "F" the same
                    ' call follows Krijo_Nivelacija directly, with no printout.
                    Incizo_Kasa()


                    ' The fiscal modes write no 102660 row. Both rows go under Par_TipDok with Z,
                    ' so a total of 1200 appears once as a credit and once as a debit.
                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then

                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            ' Credit pl.Fisk first, then debit pl.F, both under Par_TipDok with
                            ' "Z". The two rows carry the same total, so they offset on the
                            ' customer account.
                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "Z", _datatime,
                                                   txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.Fisk", "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "Z", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.F", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                   txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.Fisk", "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.F", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                        End If

                    End If
                    ' In PF the transport list comes after the postings, the reverse of X, P,
                    ' BEZCENI, SODEVIZI and PP30BLANCO.
                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If
                    Me.Close()
                    '==================================================================================================
                Case "F"

                    ' Same limit check as "PF", but this mode saves and posts without printing the
                    ' note.
                    If VV_Vkupno.Value > My.Settings.Prg_Fiscal_limit Then
                        Dim mesg1 As String = ""
                        Dim mesg2 As String = ""


                        If Funkcionet_Perbashketa._gjuha = "mk" Then
                            mesg1 = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            mesg2 = "ВНИМАНИЕ !!!!"
                        ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                            mesg1 = "Sipas Ligjit financiar te RMV , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                            mesg2 = "KUJDES !!!!"
                        ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                            mesg1 = "RSM Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                            mesg2 = "ÖNLEM !!!!"
                        Else
                            mesg1 = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            mesg2 = "ВНИМАНИЕ !!!!"
                        End If

                        MsgBox(mesg1, MsgBoxStyle.Critical, mesg2)
                        Exit Sub

                    End If

                    ' In F the mode is switched before Print_Fiskall. When the fiscal step fails,
                    ' the form stays open already in insertPOSFis, so a second call goes straight
                    ' to that branch without the mode dialog or the fiscal step.
                    Par_llojForme = "insertPOSFis"
                    ' a_U_Shtyp_Fiskalna decides whether anything is saved or posted; the
                    ' transport list below is offered in either case.
                    Print_Fiskall()

                    '----------------------------ovde proverka dali vistinski ima fiskalna 
                    If a_U_Shtyp_Fiskalna Then
                        '===================================================================
                        Incizo_BTN_F9()
                        Krijo_Nivelacija()
                        Incizo_Kasa()

                        If Par_TipDok = "663660" Then
                            If Par_MultiOE = 1 Then

                                '======
                                Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                                Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "Z", _datatime,
                                                       txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.Fisk", "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                                ' Same offsetting pair as in "PF", with the debit labelled pl.K
                                ' here instead of pl.F.
                                Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "Z", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                            Else

                                '======
                                Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                                Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                       txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.Fisk", "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                                Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                            End If

                        End If
                        ' Close is requested inside the success block, and the transport list
                        ' check below still runs afterwards whether or not the fiscal step
                        ' succeeded.
                        Me.Close()
                    End If
                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If
                    '==================================================================================================
                Case "Copy"

                    ' Reprint of the already saved note: nothing is saved or posted, and the print
                    ' uses Par_OldFID instead of PrintFID.
                    Dim frm As New MatEX_Prodazba_Print
                    ' Copy, like PF, PD, BEZCENI and SODEVIZI, maps only 663660 and 000111. A
                    ' 663750 note reprints with Par_llojPrint unset.
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text

                    frm.Par_PrintCeniIsp = 0
                    frm.Par_Deviza = 0
                    frm.Par_FID = Par_OldFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_Datum = cmb_DataOD.Value
                    ' The outstanding debt is computed at the time of the reprint, not carried
                    ' over from the first print.
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()

                    Me.Close()
                    '==================================================================================================
                Case "PD"
                    ' Cash payment mode. With Par_MultiOE = 1 nothing happens here and the form
                    ' stays open.
                    If Par_MultiOE <> 1 Then
                        Incizo_BTN_F9()

                        ' The delete runs before the cash form opens, so it has already happened
                        ' even if the cash form is closed without a payment.
                        Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                        ' Prefilled with the total, customer, date and unit.
                        ' Variables._Iznos_Drugi and Variables._Datum are read after it closes and
                        ' feed the payment posting below.
                        Dim frm As New MatEX_Financii_Blagajna_Par
                        frm.Par_VI = "V"
                        ' The cash form receives PrintFID through its Par_OldFID property, which
                        ' ties the payment to the note just saved rather than to this form's
                        ' Par_OldFID.
                        frm.Par_OldFID = PrintFID
                        frm.cmb_data.Value = cmb_DataOD.Value
                        ' Only a starting value. The amount used afterwards comes back through
                        ' Variables._Iznos_Drugi, not from t_iznos.
                        frm.t_iznos.Value = VV_Vkupno.Value
                        frm.cmb_Kupuvac.Value = Kupuvac_ID
                        frm.Par_llojforme = "Insert"
                        frm.t_opis.Text = "Ispr.: " & txt_Faktura_BR.Text & " pl.K"
                        frm.cmb_OE.Value = txt_PR1_konto.Text
                        ' 663800 goes only to the cash form. The note's own postings below still
                        ' use Par_TipDok and 102660.
                        frm.cmb_tip.Value = "663800"
                        ' The postings below read Variables._Iznos_Drugi and Variables._Datum
                        ' whatever happened in the cash form. If it closes without setting them,
                        ' those shared variables still hold their earlier values and those are
                        ' used.
                        frm.ShowDialog()

                        ' Both sides go through rumb before comparing, so amounts that differ only
                        ' before rounding count as paid in full. A partial payment skips
                        ' Stavki_Plateno.
                        If rumb(VV_Vkupno.Value) = rumb(Variables._Iznos_Drugi) Then
                            Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                        End If


                        ' Three postings: the paid amount credited with Variables._Datum, the
                        ' total debited with _datatime, and the total credited under 102660 with
                        ' "ID". If the cash form recorded 500 of a 1200 total, the customer side
                        ' shows a 1200 debit and a 500 credit.
                        Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", Variables._Datum,
                                             txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, Funkcionet_Perbashketa.rumb(Variables._Iznos_Drugi), PrintFID, My.Settings.App_user_id, Variables._Datum, 0, cmb_komercialist.Value, Kupuvac_ID)

                        ' The debit row takes _datatime for both of its dates, while the payment
                        ' credit and the 102660 row take Variables._Datum. The two sides of one
                        ' note can therefore carry different dates.
                        Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                            txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", rumb(VV_Vkupno.Value), 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                        Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "ID", Variables._Datum,
                                            txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, Funkcionet_Perbashketa.rumb(VV_Vkupno.Value), PrintFID, My.Settings.App_user_id, Variables._Datum, 0, cmb_komercialist.Value, Kupuvac_ID)

                        ' In PD the printout comes after the payment and the three postings, so it
                        ' is the last step before the transport list.
                        Dim frm1 As New MatEX_Prodazba_Print
                        If Par_TipDok = "663660" Then
                            frm1.Par_llojPrint = "Ispratnica"
                        ElseIf Par_TipDok = "000111" Then
                            frm1.Par_llojPrint = "ProFaktura"
                        End If
                        frm1.par_Emri = cmb_Kupuvac.Text
                        ' The printout receives the paid amount from the cash form, not the note
                        ' total.
                        frm1.Par_PrVrednost = Variables._Iznos_Drugi
                        ' The standard price and currency flags, as in X. Only Par_PrVrednost is
                        ' added, and it is added only here.
                        frm1.Par_PrintCeniIsp = 0
                        frm1.Par_Deviza = 0
                        frm1.Par_FID = PrintFID
                        frm1.Par_Pr1 = Par_ProdaznoMesto
                        frm1.Par_Datum = cmb_DataOD.Value
                        ' This is the only print in the routine whose debt is evaluated after the
                        ' delete and the postings for this note.
                        frm1.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                        If chk_clen32.Checked = True Then
                            frm1.Par_Clen32 = 1
                        Else
                            frm1.Par_Clen32 = 0
                        End If
                        frm1.ShowDialog()

                        If chkTovaren.Checked = True Then
                            Dim ff1 As New MatEX__Tovarni_List_Par
                            ff1.Par_llojforme = "Insert"
                            ff1.ShowDialog()
                        End If
                        '-------------------------------------------------------------------------
                        Me.Close()
                    End If
                    '==================================================================================================

                Case "D"

                    ' Same steps as "PD" but without printing the note.
                    If Par_MultiOE <> 1 Then
                        ' Same order as PD without the print: save, delete, cash form,
                        ' Stavki_Plateno on a full payment, three postings, then the transport
                        ' list.
                        Incizo_BTN_F9()

                        Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                        Dim frm As New MatEX_Financii_Blagajna_Par
                        frm.Par_VI = "V"
                        frm.Par_OldFID = PrintFID
                        frm.cmb_data.Value = cmb_DataOD.Value
                        frm.t_iznos.Value = VV_Vkupno.Value
                        frm.cmb_Kupuvac.Value = Kupuvac_ID
                        frm.Par_llojforme = "Insert"
                        frm.t_opis.Text = "Ispr.: " & txt_Faktura_BR.Text & " pl.K"
                        frm.cmb_OE.Value = txt_PR1_konto.Text
                        frm.cmb_tip.Value = "663800"
                        frm.ShowDialog()

                        ' For a total of 1200 and a payment of 1200 both sides round alike and
                        ' Stavki_Plateno runs. For a payment of 1000 it is skipped, but all three
                        ' postings below are still written.
                        If rumb(VV_Vkupno.Value) = rumb(Variables._Iznos_Drugi) Then
                            Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                        End If


                        Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", Variables._Datum,
                                             txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, Funkcionet_Perbashketa.rumb(Variables._Iznos_Drugi), PrintFID, My.Settings.App_user_id, Variables._Datum, 0, cmb_komercialist.Value, Kupuvac_ID)

                        Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                            txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", Funkcionet_Perbashketa.rumb(VV_Vkupno.Value), 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                        Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "ID", Variables._Datum,
                                            txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, Funkcionet_Perbashketa.rumb(VV_Vkupno.Value), PrintFID, My.Settings.App_user_id, Variables._Datum, 0, cmb_komercialist.Value, Kupuvac_ID)

                        ' Without a printout, D offers the transport list right after the postings
                        ' and then closes.
                        If chkTovaren.Checked = True Then
                            Dim ff1 As New MatEX__Tovarni_List_Par
                            ff1.Par_llojforme = "Insert"
                            ff1.ShowDialog()
                        End If
                        '-------------------------------------------------------------------------
                        Me.Close()
                    End If

                    '==================================================================================================
                Case "BEZCENI"

                    Incizo_BTN_F9()

                    Dim frm As New MatEX_Prodazba_Print
                    ' BEZCENI saves before printing and posts after the transport list, in the
                    ' same order as X, so only the print window sees a difference.
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text

                    ' Set to 1 here; this is the only print setting that differs from the standard
                    ' mode.
                    frm.Par_PrintCeniIsp = 1
                    frm.Par_Deviza = 0
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_Datum = cmb_DataOD.Value
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()

                    '-------------------------------------------------------------------------

                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If

                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        End If

                    End If

                    Me.Close()
                    '==================================================================================================
                Case "SODEVIZI"
                    Incizo_BTN_F9()

                    Dim frm As New MatEX_Prodazba_Print
                    If Par_TipDok = "663660" Then
                        frm.Par_llojPrint = "Ispratnica"
                    ElseIf Par_TipDok = "000111" Then
                        frm.Par_llojPrint = "ProFaktura"
                    End If
                    frm.par_Emri = cmb_Kupuvac.Text

                    ' The price flag stays at the standard 0. This mode differs from X in the
                    ' currency flag and in the narrower type mapping above.
                    frm.Par_PrintCeniIsp = 0
                    ' Par_Deviza = 1 is what sets this mode apart from the standard print.
                    frm.Par_Deviza = 1
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_Datum = cmb_DataOD.Value
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()

                    '-------------------------------------------------------------------------

                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If

                    ' The postings do not depend on Par_Deviza. A SODEVIZI note is posted in the
                    ' same amounts as one printed in the standard mode.
                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            ' This credit row passes Now as its second date, where the matching
                            ' row in X passes _datatime, so its two dates can differ.
                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '========
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        End If

                    End If

                    Me.Close()
                    '==================================================================================================
                Case "PP30BLANCO"
                    Incizo_BTN_F9()
                    '-------------------------------------------------------------------------
                    Dim frm As New MatEX_Prodazba_Print
                    ' Uses its own print type regardless of Par_TipDok, and also passes Par_Deviza
                    ' = 1.
                    frm.Par_llojPrint = "IspratnicaBezPopust"


                    ' Par_llojPrint is fixed, so a pro-forma type still prints as
                    ' IspratnicaBezPopust, while the postings below run only for 663660.
                    frm.Par_PrintCeniIsp = 0
                    frm.Par_Deviza = 1
                    frm.Par_FID = PrintFID
                    frm.Par_Pr1 = Par_ProdaznoMesto
                    frm.Par_Datum = cmb_DataOD.Value
                    frm.Par_ZaostanatDolg = Funkcionet_Perbashketa._kthe_Print_Borxhin(txt_Kup_Konto.Value)
                    frm.par_Emri = cmb_Kupuvac.Text
                    If chk_clen32.Checked = True Then
                        frm.Par_Clen32 = 1
                    Else
                        frm.Par_Clen32 = 0
                    End If
                    frm.ShowDialog()
                    '-------------------------------------------------------------------------

                    If chkTovaren.Checked = True Then
                        Dim ff1 As New MatEX__Tovarni_List_Par
                        ff1.Par_llojforme = "Insert"
                        ff1.ShowDialog()
                    End If

                    If Par_TipDok = "663660" Then
                        If Par_MultiOE = 1 Then
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, "")

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime,
                                                 txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            ' As in SODEVIZI, the Par_MultiOE = 1 credit row passes Now as its
                            ' second date instead of _datatime.
                            Funkcionet_Perbashketa.Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, 0, cmb_komercialist.Value, Kupuvac_ID)
                        Else
                            '======
                            Funkcionet_Perbashketa.Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                            Funkcionet_Perbashketa.Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime,
                                                  txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)

                            Funkcionet_Perbashketa.Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime,
                                                      txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, 0, cmb_komercialist.Value, Kupuvac_ID)
                        End If

                    End If
                    Me.Close()
                ' Closes without saving, printing or posting.
                Case "close"
                    ' Nothing is saved, printed or posted for "close", although Kontrollo has
                    ' already been required to pass before this point is reached.
                    Me.Close()
            End Select
        End If
    End Sub
End Class
