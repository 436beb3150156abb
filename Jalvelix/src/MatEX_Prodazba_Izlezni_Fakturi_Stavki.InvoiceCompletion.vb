' Finishes the document being edited on this form: it checks the entered data, saves it, prints it
' and posts its total to the turnover records. Par_llojForme picks the route. "insertPOS" and the
' two storno modes save and print straight away. Every other mode opens
' MatEX_Prodazba_Select_PrintFisk and then branches on the Nacin_Print value left after it closes.
' Each route that saves calls Incizo_BTN_F9 first, then prints through MatEX_Prodazba_Print keyed
' by PrintFID, and most then post a debit/credit pair through Promet_Incizo against Par_OldFID and
' PrintFID. Option Compare Text makes every string = and Select Case in this file
' case-insensitive.
Option Compare Text
Imports Jalvelix.Modules
Imports System.Data.OleDb
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports MySqlBackup
Imports Microsoft.Win32
Imports System.Management
Imports System.Security.Permissions

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the completion of the document. Every route that saves ends in Me.Close(). A
    ''' Nacin_Print value that no Case matches, or a fiscal print that does not set
    ''' A_U_sHTYP_Fiskalna, leaves the form open with nothing written.
    ''' </summary>
    Sub _F5()
        ' Validation gates everything. When Kontrollo() returns False, only a message is shown and
        ' the sub exits before any save, print or posting.
        If Kontrollo() = False Then
            ' The message text is chosen by _gjuha(). "mk", "sq" and "tr" each get their own text,
            ' and any other code falls through to the same text as "mk".
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци ... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Ju lutemi kontrolloni të dhënat ... ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin ... ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци ... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        ' This route saves and posts before the print dialog opens. Most routes further down print
        ' first and post afterwards.
        If Par_llojForme = "insertPOS" Then
            Dim Par_LlojDokumenti As String = ""
            Dim Print As MatEX_Prodazba_Print
            Dim Clen32 As Integer
            ' Par_llojForme is compared here inside the "insertPOS" branch, so this test follows
            ' the same string that selected the branch.
            If Par_llojForme = "Faktura" Then
                Par_LlojDokumenti = "FK"
            Else
                Par_LlojDokumenti = "FKISP"
            End If

            ' Incizo_BTN_F9 is called before anything that uses PrintFID: the postings, the print
            ' form and the Tovarni form all take PrintFID after this point.
            Incizo_BTN_F9()
            ' The Krijo_Nivelacija step runs only when the Prg_Kasa_Nivelacija setting is exactly
            ' 1. Any other value skips it.
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If

            ' _NoKnig_FinStavki is called without the Prg_Fin_Nalozi check that the storno routes
            ' apply.
            _NoKnig_FinStavki()

            ' Clen32 is the checkbox turned into 1 or 0 for the print form. The same mapping is
            ' repeated in each route that prints.
            If chkbox_clen32.Checked = True Then
                Clen32 = 1
            Else
                Clen32 = 0
            End If

            ' Posts the total as a pair of lines. For a VV_Vkupno of 1200, the "663550" line is
            ' written with side "D" and amounts (1200, 0), and the "102550" line with side "P" and
            ' amounts (0, 1200). This route has no zero check, so a total of 0 still writes a pair
            ' of zero lines.
            Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
            ' Both lines share PrintFID, the document numbers and the client values. They differ
            ' only in their first code, the side letter and which amount argument carries the
            ' total.
            Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)

            ' The print form receives its inputs as properties set before ShowDialog. This route
            ' sets no Par_ZaostanatDolg and no Par_MultiOE, which the selection-dialog routes do
            ' set.
            Print = New MatEX_Prodazba_Print
            Print.Par_Clen32 = Clen32
            Print.Par_LlojDokumenti = Par_LlojDokumenti
            Print.Par_FID = PrintFID
            Print.Par_llojPrint = "Faktura"
            Print.par_Emri = txt_Kup_Emri.Text
            ' _Kthe_Email_Klient looks the address up by txt_Kup_Konto.Text, the same value passed
            ' as the client to Promet_Incizo.
            Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            ' ShowDialog is modal, so the code below waits until the print form is closed.
            Print.ShowDialog()


            ' When chkTovaren is ticked, the Tovarni form opens in "Insert" mode after printing
            ' and before this form closes.
            If chkTovaren.Checked = True Then
                Dim _Tovarni As New MatEX__Tovarni_List_Par
                _Tovarni.Par_llojforme = "Insert"
                _Tovarni.ShowDialog()
            End If
            Me.Close()


        ElseIf Par_llojForme = "StornoUpdate" Then
            ' The cancellation posts the same pair as a sale but with the total negated, the first
            ' line under "663552" with type "Z". A total of 1200 gives (-1200, 0) and (0, -1200).
            ' The return's earlier posting gives way first, as on the Save button.
            Incizo_BTN_F9()
            ' Only StornoUpdate calls this with Par_OldFID. InsertStorno below skips it, because
            ' there is no earlier document to replace.
            Call Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
            Dim Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                Clen32 = 1
            Else
                Clen32 = 0
            End If
            ' A total of exactly 0 writes no storno pair.
            If VV_Vkupno.Value = 0 Then
            Else
                If Par_llojForme = "Mesecno" Then
                Else
                    If Par_llojForme = "StornoUpdate" Or Par_llojForme = "InsertStorno" Then
                        ' The first line takes its date from cmb_DataOD through CDate and its
                        ' record time from Now. The second line uses _datatime for both values.
                        Call Promet_Incizo("663552", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value * (-1), 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value * (-1), PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If
                End If
            End If
            ' With Prg_Fin_Nalozi = 1, a zero total removes the older document's entries through
            ' Par_OldFID, and a non-zero total calls _NoKnig_FinStavki. With any other setting
            ' neither call is made.
            If My.Settings.Prg_Fin_Nalozi = 1 Then
                If VV_Vkupno.Value = 0 Then
                    Call Delete_Nagol_Old(Par_OldFID)
                    Call Delete_Findok_OUT_Old(Par_OldFID)
                Else
                    _NoKnig_FinStavki()
                End If
            End If
            ' The storno print fixes the document kind as "StorFaktura" and the print kind as
            ' "StornoFaktura", whatever the checkbox and client values are.
            Dim Print As New MatEX_Prodazba_Print
            Print.Par_Clen32 = Clen32
            Print.Par_LlojDokumenti = "StorFaktura"
            Print.Par_FID = PrintFID
            Print.Par_llojPrint = "StornoFaktura"
            Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            Print.par_Emri = txt_Kup_Emri.Text
            Print.ShowDialog()
            Me.Close()

        ElseIf Par_llojForme = "InsertStorno" Then

            ' Same steps as StornoUpdate except that Promet_Delete_Old is not called. A storno
            ' entered fresh has nothing under Par_OldFID to clear.
            Incizo_BTN_F9()
            Dim Clen32 As Integer
            If chkbox_clen32.Checked = True Then
                Clen32 = 1
            Else
                Clen32 = 0
            End If
            ' The zero check, the negated pair and the Prg_Fin_Nalozi handling match the
            ' StornoUpdate branch. A total of 800 gives (-800, 0) under "663552" and (0, -800)
            ' under "102550".
            If VV_Vkupno.Value = 0 Then
            Else
                If Par_llojForme = "Mesecno" Then
                Else
                    If Par_llojForme = "StornoUpdate" Or Par_llojForme = "InsertStorno" Then
                        Call Promet_Incizo("663552", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value * (-1), 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value * (-1), PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If
                End If
            End If
            If My.Settings.Prg_Fin_Nalozi = 1 Then
                If VV_Vkupno.Value = 0 Then
                    Call Delete_Nagol_Old(Par_OldFID)
                    Call Delete_Findok_OUT_Old(Par_OldFID)
                Else
                    _NoKnig_FinStavki()
                End If
            End If
            Dim Print As New MatEX_Prodazba_Print
            Print.Par_Clen32 = Clen32
            Print.Par_LlojDokumenti = "StorFaktura"
            Print.Par_FID = PrintFID
            Print.Par_llojPrint = "StornoFaktura"
            Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
            Print.par_Emri = txt_Kup_Emri.Text
            Print.ShowDialog()
            Me.Close()

        Else
            ' Nacin_Print is preset to "X" because the selection dialog sets it. If the dialog
            ' closes without changing it, the plain "X" route runs.
            Nacin_Print = "X"
            Dim Form As New MatEX_Prodazba_Select_PrintFisk
            ' The dialog receives the current Par_llojForme before it opens, so it sees the same
            ' mode this form is in.
            Form.Par_llojForme = Par_llojForme
            Form.ShowDialog()

            Dim Par_LlojDokumenti As String = ""
            ' This comparison ignores case because of Option Compare Text, so "faktura" also gives
            ' "FK". Every other mode gives "FKISP".
            If Par_llojForme = "Faktura" Then
                Par_LlojDokumenti = "FK"
            Else
                Par_LlojDokumenti = "FKISP"
            End If

            Select Case Nacin_Print
                ' The order here is: save, optional level step, _NoKnig_FinStavki, print, clear
                ' the old postings, post the new pair, then the optional Tovarni form.
                Case "X"
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    _NoKnig_FinStavki()

                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = Par_LlojDokumenti
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "Faktura"
                    ' Par_ZaostanatDolg is filled from _kthe_Print_Borxhin for the client account
                    ' before the print form opens.
                    Print.Par_ZaostanatDolg = _kthe_Print_Borxhin(txt_Kup_Konto.Text)
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.Par_MultiOE = Par_MultiOE
                    Print.ShowDialog()

                    ' Promet_Delete_Old is called with Par_OldFID before the new pair is written.
                    ' When Par_OldFID is empty, the call still runs with that empty value.
                    Call Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    ' A zero total skips the pair entirely. For a total of 350, the "663550" line
                    ' gets side "D" with (350, 0) and the "102550" line gets side "P" with (0,
                    ' 350).
                    If VV_Vkupno.Value = 0 Then
                    Else
                        ' Unlike "insertPOS", the first line here uses type "Z", the date from
                        ' cmb_DataOD and the time from Now.
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If

                    Me.Close()

                ' Same steps as "X", but the old postings are cleared through Delete_Promet_Out
                ' instead of Promet_Delete_Old.
                Case "P"
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If
                    _NoKnig_FinStavki()

                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = Par_LlojDokumenti
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "Faktura"
                    Print.Par_ZaostanatDolg = _kthe_Print_Borxhin(txt_Kup_Konto.Text)
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.Par_MultiOE = Par_MultiOE
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.ShowDialog()

                    Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If

                    Me.Close()




                ' Saves and posts without opening any print form, and without the Tovarni step.
                Case "S"

                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    _NoKnig_FinStavki()
                    ' In this route the postings are cleared after _NoKnig_FinStavki, with no
                    ' print step between them.
                    Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If
                    Me.Close()


                ' The fiscal route is guarded by the Prg_Fiscal_limit setting. Only a total
                ' strictly above the limit is refused. With a limit of 90000, a total of 90000
                ' prints and 90001 is refused.
                Case "PF"
                    If VV_Vkupno.Value > My.Settings.Prg_Fiscal_limit Then
                        Dim Poraka As String = ""
                        Dim Caption As String = ""

                        If _gjuha() = "mk" Then
                            Poraka = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            Caption = "ВНИМАНИЕ !!!!"
                        ElseIf _gjuha() = "sq" Then
                            Poraka = "Sipas Ligjit financiar te RMV , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                            Caption = "KUJDES !!!!"
                        ElseIf _gjuha() = "tr" Then
                            Poraka = "RSM Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                            Caption = "ÖNLEM !!!!"
                        Else
                            Poraka = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            Caption = "ВНИМАНИЕ !!!!"
                        End If

                        ' A refused total only shows the message. Nothing is saved and the form
                        ' stays open for the user to change the document.
                        MsgBox(Poraka, MsgBoxStyle.Critical, Caption)
                    Else

                        ' Print_Fiskall runs before the save. The code below acts only when
                        ' A_U_sHTYP_Fiskalna comes back True afterwards.
                        Print_Fiskall()

                        If A_U_sHTYP_Fiskalna = True Then
                            Dim _LLojForme As String
                            _LLojForme = Par_llojForme
                            ' Par_llojForme is switched to a fiscal value before Incizo_BTN_F9
                            ' runs, so any later reading of Par_llojForme sees "fakturaFis" or
                            ' "insertFis".
                            Select Case _LLojForme
                                ' Under Option Compare Text this case also matches "Faktura".
                                ' Every other mode becomes "insertFis".
                                Case "faktura"
                                    Par_llojForme = "fakturaFis"
                                Case Else
                                    Par_llojForme = "insertFis"

                            End Select



                            Incizo_BTN_F9()
                            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                                Krijo_Nivelacija()
                            End If

                            ' The fiscal print fixes Par_Clen32 = 0 and the document kind "FK"
                            ' whatever the checkbox says, and also passes the sales-point account
                            ' in Par_Pr1.
                            Dim Print As New MatEX_Prodazba_Print
                            Print.Par_Clen32 = 0
                            Print.Par_LlojDokumenti = "FK"
                            Print.Par_FID = PrintFID
                            Print.Par_llojPrint = "FakturaFis"
                            Print.Par_Pr1 = txt_PR1_konto.Text
                            Print.Par_ZaostanatDolg = _kthe_Print_Borxhin(txt_Kup_Konto.Text)
                            Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                            Print.Par_MultiOE = Par_MultiOE
                            Print.par_Emri = txt_Kup_Emri.Text
                            Print.ShowDialog()

                            Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                            If VV_Vkupno.Value = 0 Then
                            Else
                                ' Both fiscal lines use "663550" and type "Z" with the same date
                                ' and time arguments. For a total of 700 the pair is side "D"
                                ' (700, 0) and side "P" (0, 700).
                                Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                                Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                            End If

                            If chkTovaren.Checked = True Then
                                Dim _Tovarni As New MatEX__Tovarni_List_Par
                                _Tovarni.Par_llojforme = "Insert"
                                _Tovarni.ShowDialog()
                            End If

                            ' After the fiscal save, Incizo_Kasa is called. The older item rows
                            ' under Par_OldFID are then removed, but only when Par_OldFID is not
                            ' empty.
                            Call Incizo_Kasa()
                            If Par_OldFID <> "" Then
                                Call Delete_MatStavki_Old(Par_OldFID)
                            End If
                            ' The grid rows are cleared before the form closes. The fiscal routes
                            ' are the only ones here that do so.
                            DG.Rows.Clear()
                            Me.Close()
                        End If

                    End If


                ' Same limit check as "PF", but no print form follows the fiscal print, and
                ' Par_llojForme is set to "insertFisPaPrint" whatever mode came in.
                Case "F"

                    If VV_Vkupno.Value > My.Settings.Prg_Fiscal_limit Then
                        Dim Poraka As String = ""
                        Dim Caption As String = ""

                        If _gjuha() = "mk" Then
                            Poraka = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            Caption = "ВНИМАНИЕ !!!!"
                        ElseIf _gjuha() = "sq" Then
                            Poraka = "Sipas Ligjit financiar te RMV , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                            Caption = "KUJDES !!!!"
                        ElseIf _gjuha() = "tr" Then
                            Poraka = "RSM Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                            Caption = "ÖNLEM !!!!"
                        Else
                            Poraka = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                            Caption = "ВНИМАНИЕ !!!!"
                        End If

                        MsgBox(Poraka, MsgBoxStyle.Critical, Caption)
                    Else

                        Print_Fiskall()

                        If A_U_sHTYP_Fiskalna = True Then
                            Par_llojForme = "insertFisPaPrint"

                            Incizo_BTN_F9()
                            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                                Krijo_Nivelacija()
                            End If

                            ' This route does not call _NoKnig_FinStavki. The postings are cleared
                            ' through Delete_Promet_Out and rewritten with the same two "663550"
                            ' lines as "PF".
                            Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                            If VV_Vkupno.Value = 0 Then
                            Else
                                Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                                Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                            End If
                            ' Here Incizo_Kasa runs before the Tovarni form, while in "PF" it runs
                            ' after it.
                            Call Incizo_Kasa()

                            If chkTovaren.Checked = True Then
                                Dim _Tovarni As New MatEX__Tovarni_List_Par
                                _Tovarni.Par_llojforme = "Insert"
                                _Tovarni.ShowDialog()
                            End If
                            If Par_OldFID <> "" Then
                                Call Delete_MatStavki_Old(Par_OldFID)
                            End If
                            DG.Rows.Clear()
                            Me.Close()
                        End If

                    End If

                ' Writes nothing: there is no Incizo_BTN_F9 call and no posting. It only opens the
                ' print form and closes.
                Case "Copy"
                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = Par_LlojDokumenti
                    ' Par_OldFID is used here, not PrintFID, so the print form receives the
                    ' identifier the form was opened with.
                    Print.Par_FID = Par_OldFID
                    Print.Par_llojPrint = "Faktura"
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.Par_MultiOE = Par_MultiOE
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.ShowDialog()
                    Me.Close()

                ' The document is saved and printed, and then a cash entry is taken through
                ' MatEX_Financii_Blagajna_Par before the postings are written.
                Case "PD"

                    Incizo_BTN_F9()
                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If
                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = Par_LlojDokumenti
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "Faktura"
                    ' The report rows are all mat_stavki_out rows whose FID equals PrintFID, plus
                    ' Art_ID looked up by item code and the saving user's signature. That
                    ' signature column is aliased potpis here, while the PP30 queries alias it
                    ' user_potpis.
                    Print.Par_RPT_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis, mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE  mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    Print.Par_ZaostanatDolg = _kthe_Print_Borxhin(txt_Kup_Konto.Text)
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.Par_MultiOE = Par_MultiOE
                    Print.ShowDialog()

                    ' Unlike the other print routes, the postings are cleared after printing and
                    ' before the cash dialog, so nothing for this document stays under Par_OldFID
                    ' while the dialog is open.
                    Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)

                    ' The cash form is prefilled with the document's date, total, client, sales
                    ' point and description, with PrintFID as its Par_OldFID. Both fill calls run
                    ' before the combo values are set, so those values are set on loaded lists.
                    Dim _Blg As New MatEX_Financii_Blagajna_Par
                    _Blg.Par_VI = "V"
                    _Blg.mbush_cmb_ProdaznoMesto()
                    _Blg.mbush_cmb_Klient()
                    _Blg.Par_OldFID = PrintFID
                    _Blg.cmb_data.Value = cmb_DataOD.Value
                    _Blg.t_iznos.Value = VV_Vkupno.Value
                    _Blg.cmb_Kupuvac.Value = txt_Kup_Konto.Text
                    _Blg.Par_llojforme = "Insert"
                    _Blg.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    _Blg.cmb_OE.Value = txt_PR1_konto.Text
                    ' The cash entry type is fixed to "663801" in both "PD" and "D".
                    _Blg.cmb_tip.Value = "663801"
                    _Blg.ShowDialog()


                    ' _Iznos_Drugi is read after the cash dialog closes. Items are marked through
                    ' Stavki_Plateno only when it equals the total exactly: with a total of 500,
                    ' an amount of 500 marks them and 300 does not.
                    If VV_Vkupno.Value = _Iznos_Drugi Then
                        Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                    End If

                    ' The Par_TipDok pair puts _Iznos_Drugi on the "P" side and the full total on
                    ' the "D" side. For a total of 500 with 300 taken, the two lines carry (0,
                    ' 300) and (500, 0).
                    Call Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, _Iznos_Drugi, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    Call Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    ' The third line posts the full total on the "P" side under "102550" with type
                    ' "FD". No zero check guards these three lines.
                    Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "FD", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If
                    Me.Close()

                ' Follows "PD" step for step but never opens the print form. Clen32 is computed
                ' here and is not used afterwards.
                Case "D"

                    Incizo_BTN_F9()
                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If
                    ' The postings are cleared right after the save, before the cash dialog, just
                    ' as in "PD".
                    Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    Dim _Blg As New MatEX_Financii_Blagajna_Par
                    _Blg.Par_VI = "V"
                    _Blg.mbush_cmb_ProdaznoMesto()
                    _Blg.mbush_cmb_Klient()
                    _Blg.Par_OldFID = PrintFID
                    _Blg.cmb_data.Value = cmb_DataOD.Value
                    _Blg.t_iznos.Value = VV_Vkupno.Value
                    _Blg.cmb_Kupuvac.Value = txt_Kup_Konto.Text
                    _Blg.Par_llojforme = "Insert"
                    _Blg.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    _Blg.cmb_OE.Value = txt_PR1_konto.Text
                    _Blg.cmb_tip.Value = "663801"
                    _Blg.ShowDialog()


                    If VV_Vkupno.Value = _Iznos_Drugi Then
                        Stavki_Plateno(PrintFID, txt_PR1_konto.Text)
                    End If

                    Call Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "P", 0, _Iznos_Drugi, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    Call Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "Fakt.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "FD", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If
                    Me.Close()

                ' Same order as "X" (save, _NoKnig_FinStavki, print, clear, post), with the print
                ' kind "FakturaPP30" and a report query passed in Par_RPT_SQL.
                Case "PP30"
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    _NoKnig_FinStavki()

                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    ' The document kind is fixed to "FK" here instead of the mode-based
                    ' Par_LlojDokumenti used by "X".
                    Print.Par_LlojDokumenti = "FK"
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "FakturaPP30"
                    Print.Par_RPT_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS user_potpis, mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE  mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.Par_MultiOE = Par_MultiOE
                    Print.ShowDialog()

                    ' Like "X", this route clears the postings through Promet_Delete_Old, not
                    ' Delete_Promet_Out.
                    Call Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If
                    Me.Close()

                ' Identical to "PP30" except for the print kind "FakturaPP30Blanco". The query and
                ' posting calls match line for line.
                Case "PP30BLANCO"
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    _NoKnig_FinStavki()

                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = "FK"
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "FakturaPP30Blanco"
                    Print.Par_RPT_SQL = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS user_potpis, mat_stavki_out.Mat_Stavki_Out_Opis_Faktura  FROM mat_stavki_out WHERE  mat_stavki_out.Mat_Stavki_Out_FID = '" & PrintFID & "'; "
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.Par_MultiOE = Par_MultiOE
                    Print.par_Emri = txt_Kup_Emri.Text
                    Print.ShowDialog()

                    Call Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If
                    Me.Close()

                ' Same steps as "P", with Par_Deviza = 1 passed to the print form.
                Case "SODEVIZI"
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                        Krijo_Nivelacija()
                    End If

                    _NoKnig_FinStavki()

                    Dim Clen32 As Integer
                    If chkbox_clen32.Checked = True Then
                        Clen32 = 1
                    Else
                        Clen32 = 0
                    End If

                    Dim Print As New MatEX_Prodazba_Print
                    Print.Par_Clen32 = Clen32
                    Print.Par_LlojDokumenti = Par_LlojDokumenti
                    Print.Par_FID = PrintFID
                    Print.Par_llojPrint = "Faktura"
                    Print.Par_ZaostanatDolg = _kthe_Print_Borxhin(txt_Kup_Konto.Text)
                    Print.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                    Print.par_Emri = txt_Kup_Emri.Text
                    ' Par_Deviza is set only in this route. Every other print form here is opened
                    ' without setting it.
                    Print.Par_Deviza = 1
                    Print.Par_MultiOE = Par_MultiOE
                    Print.ShowDialog()

                    Call Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                    If VV_Vkupno.Value = 0 Then
                    Else
                        Call Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", CDate(cmb_DataOD.Value), txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                        Call Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    End If

                    If chkTovaren.Checked = True Then
                        Dim _Tovarni As New MatEX__Tovarni_List_Par
                        _Tovarni.Par_llojforme = "Insert"
                        _Tovarni.ShowDialog()
                    End If

                    Me.Close()

                ' Closes the form without saving, printing or posting anything.
                Case "close"
                    Me.Close()


            End Select
        End If


    End Sub


End Class
