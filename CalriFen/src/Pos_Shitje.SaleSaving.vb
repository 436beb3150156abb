' Saves the sale held in the grid DG as one document in one of three ways (F5, F8 and the F9
' path). Each way writes every filled grid row through incizo_DB and then one or two summary
' records through incizo_Promet_Out, all under the same document number, timestamp and Krijo_FID
' identifier. _Buttoni_F9 is the F9 entry point: it may first ask for the amount paid, then runs
' Krijo_Nivelacija before F9_Snimi. After writing, every save ends with the same reset: the next
' document number is shown, the last total is kept in t_prethodna, the customer returns to 120999,
' discounts and the grid are cleared, and _Fshi_temp runs for the current sales point and
' register. Klient_IDja is shared form state that goes into every record and is set back to 1
' after each save.
Option Compare Text

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the DICX, KONX and BUTIK program types save here; for any other value the key does
    ''' nothing once Kontrollo passes. When the buyer controls are hidden, the sale goes to the
    ''' customer in txt_KlientID; otherwise a buyer must be picked in cmb_Kupuvac first.
    ''' </summary>
    Sub _Buttoni_F9()
        If Not Kontrollo() Then
            ' "mk" and any unrecognised language both show the same Macedonian message.
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Then

                ' All three buyer controls must be hidden for the plain path; if any one of them
                ' shows, the buyer branch below is taken.
                If lbl_kupuvac.Visible = False And cmb_Kupuvac.Visible = False And btn_Kupuvac.Visible = False Then
                    If My.Settings.Prg_arka_kusur = 1 Then
                        ' The payment dialog opens only when the total reaches Prg_arka_vlera. For
                        ' example, with a threshold of 1000, a total of 999 skips it and sets paid
                        ' and change to 0.
                        If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then
                            Dim f = New POS_Kusur_Par
                            f.Par_BrDOk = CDbl(t_gjithsejt.Value)
                            f.ShowDialog()
                            ' Paid and change are filled in before the Cancel check, so a
                            ' cancelled dialog leaves them set but returns without saving.
                            ' Example: total 870 and paid 1000 give change 130.
                            Dim ddd As Double = CDbl(f.t_uplata.Value)
                            t_uplata.Value = ddd
                            t_Kusur.Value = ddd - t_gjithsejt.Value
                            If f.DialogResult = Windows.Forms.DialogResult.Cancel Then
                                Exit Sub
                            End If
                        Else
                            t_uplata.Value = 0
                            t_Kusur.Value = 0
                        End If
                    End If

                    If My.Settings.Prg_Client_Tablet_Display = 1 Then
                        ' In this branch the tablet display is cleared before the save; in the
                        ' buyer branch it is cleared after the save.
                        _Delete_art_Tablet()
                    End If
                    ' Krijo_Nivelacija runs before F9_Snimi in both branches, while the grid rows
                    ' still exist, because F9_Snimi clears the grid.
                    Krijo_Nivelacija()
                    F9_Snimi(txt_KlientID.Text)
                Else
                    If cmb_Kupuvac.Value = Nothing Then
                        MsgBox("Zgjidh Bleresin / Одбери Купувач", MsgBoxStyle.Critical, "KUJDES !!!! ВНИМАНИЕ !!!!")
                    Else
                        Krijo_Nivelacija()
                        F9_Snimi(cmb_Kupuvac.Value)
                        ' The buyer controls are reset and hidden after saving, so the next sale
                        ' starts on the plain path unless they are shown again.
                        lbl_kupuvac.Visible = False
                        cmb_Kupuvac.Value = Nothing
                        cmb_Kupuvac.Visible = False
                        btn_Kupuvac.Visible = False
                        If My.Settings.Prg_Client_Tablet_Display = 1 Then
                            _Delete_art_Tablet()
                        End If
                    End If
                End If

            End If

        End If
    End Sub
    Sub F9_Snimi(ByVal Kupuvac As String)
        If Kontrollo() = False Then
            MsgBox("ka gabim")
        End If
        ' One timestamp serves every row and the summary record, both as the document time and as
        ' the later date argument, so all parts of the document carry the same moment.
        Dim kohaSot As Date = Now
        ' Passes 1 as the second argument, whereas F5, F8 and the refresh after saving pass 0. The
        ' number returned is shared by every row and the summary record.
        Dim brDok As Integer = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        ' The same FID goes to every row and to the summary record, which links them as one
        ' document.
        Dim FID As String = Krijo_FID()
        'lruaj tabelin
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                ' Rows whose column 1 is empty, such as a blank entry row, are not saved.
                If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                    Continue For
                End If
                ' Column 5 is divided by the quantity in column 3 and by the factor (column 6 /
                ' 100 + 1). Example: 118, 2 and 18 give 50, 59, 100 and 118 for the four amounts.
                ' F9 passes 1 in the argument after column 6, while F5 and F8 pass 0.
                incizo_DB(t_ProdMesto.Text, Kupuvac, "663102", _
                          My.Settings.Firma_Arka, CInt(My.Settings.App_user_id), brDok, kohaSot, _
                          CDbl(DG.Item(0, i).Value), CStr(DG.Item(12, i).Value), CStr(DG.Item(2, i).Value), CStr(DG.Item(10, i).Value), CDbl(DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value), CByte(DG.Item(8, i).Value), CDbl(DG.Item(6, i).Value), 1, kohaSot, _
                          0, CByte(DG.Item(9, i).Value), 0, CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), FID, Klient_IDja, NotNull(DG.Item(19, i).Value, ""))

            Next
            ' One summary record of kind "D" carries the whole t_gjithsejt total. It is written
            ' whenever the grid has rows, even if every row was skipped above.
            incizo_Promet_Out("663102", t_ProdMesto.Text, Kupuvac, "D", kohaSot, brDok, _
                              "Благајна / Arka    " & My.Settings.Firma_Arka, "P", _
                              0, CDbl(t_gjithsejt.Value), FID, CInt(My.Settings.App_user_id), Now, Klient_IDja)

        End If
        ' Everything from here runs even when the grid was empty and nothing was written.
        Klient_IDja = 1
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        ' The total just saved is kept in t_prethodna; t_gjithsejt is zeroed only when Prg_Kasa_0
        ' is 1.
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If
        t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        txt_KlientEmri.Text = ""
        ' Puts the default customer ID back so the next sale does not inherit this buyer.
        txt_KlientID.Text = "120999"
        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        t_rabat_komplet.Value = 0
        ' Clears the temporary data for this sales point and register, matching the grid cleared
        ' above.
        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
        DG.Select()
        DG.Focus()
        ' Row 0 must still exist after Clear for the cursor to land in column 1, the column that
        ' marks a row as filled.
        DG.CurrentCell = DG.Rows.Item(0).Cells(1)


    End Sub

    ''' <summary>
    ''' Returns True without checking anything. Every save path waits on this result, so any test
    ''' added here blocks F5, F8 and F9 saves.
    ''' </summary>
    Function Kontrollo() As Boolean
        Dim rezultati As Boolean = True

        Return rezultati
    End Function

    ''' <summary>
    ''' Stops with a message if Kontrollo fails. It always saves to the customer in txt_KlientID,
    ''' even when a buyer is picked in cmb_Kupuvac, and writes one summary record of kind "G".
    ''' </summary>
    Sub F5_Snimi()
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            Exit Sub
        End If
        Dim kohaSot As Date = Now
        Dim brDok As Integer = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        Dim FID As String = Krijo_FID()
        'lruaj tabelin
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                    Continue For
                End If
                incizo_DB(t_ProdMesto.Text, txt_KlientID.Text, "663102", _
                          My.Settings.Firma_Arka, CInt(My.Settings.App_user_id), brDok, kohaSot, _
                          CDbl(DG.Item(0, i).Value), CStr(DG.Item(12, i).Value), CStr(DG.Item(2, i).Value), CStr(DG.Item(10, i).Value), CDbl(DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value), CByte(DG.Item(8, i).Value), CDbl(DG.Item(6, i).Value), 0, kohaSot, _
                          0, CByte(DG.Item(9, i).Value), 0, CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), FID, Klient_IDja, NotNull(DG.Item(19, i).Value, ""))

            Next
            'lruaj edhe arkenE
            If Variables.Nacin_Print = "IF" Then

                ' In "IF" print mode, the summary takes its account, number and FID from the
                ' Variables values rather than from this document. The rows still use brDok and
                ' the new FID.
                incizo_Promet_Out("663102", t_ProdMesto.Text, Variables.Nacin_Print_KontoKup, "G", kohaSot, Variables.Nacin_Print_IspratnicaBr, _
                                  "Благајна Ис./ Arka Fl.   " & My.Settings.Firma_Arka, "P", _
                                  0, CDbl(t_gjithsejt.Value), Variables.Nacin_Print_Fid, CInt(My.Settings.App_user_id), Now, Klient_IDja)
            Else
                incizo_Promet_Out("663102", t_ProdMesto.Text, txt_KlientID.Text, "G", kohaSot, brDok, _
                                  "Благајна / Arka    " & My.Settings.Firma_Arka, "P", _
                                  0, CDbl(t_gjithsejt.Value), FID, CInt(My.Settings.App_user_id), Now, Klient_IDja)

            End If

        End If
        Klient_IDja = 1
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If
        t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        txt_KlientEmri.Text = ""
        txt_KlientID.Text = "120999"
        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        t_rabat_komplet.Value = 0
        ' F5 also hides the buyer controls, which F8 leaves as they are.
        lbl_kupuvac.Visible = False
        cmb_Kupuvac.Value = Nothing
        cmb_Kupuvac.Visible = False
        btn_Kupuvac.Visible = False

        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
        DG.Select()
        DG.Focus()
        DG.CurrentCell = DG.Rows.Item(0).Cells(1)


    End Sub

    ''' <summary>
    ''' The total is split between two summary records: cc_vlera always goes into a "K" record, and
    ''' pare_vlera gets a "G" record only when it is positive.
    ''' </summary>
    Sub F8_Snimi(ByVal cc_vlera As Double, ByVal pare_vlera As Double)
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        Dim kohaSot As Date = Now
        Dim brDok As Integer = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        Dim FID As String = Krijo_FID()
        'lruaj tabelin
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                    Continue For
                End If
                incizo_DB(t_ProdMesto.Text, txt_KlientID.Text, "663102", _
                          My.Settings.Firma_Arka, CInt(My.Settings.App_user_id), brDok, kohaSot, _
                          CDbl(DG.Item(0, i).Value), CStr(DG.Item(12, i).Value), CStr(DG.Item(2, i).Value), CStr(DG.Item(10, i).Value), CDbl(DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value / DG.Item(3, i).Value), _
                          CDbl(DG.Item(5, i).Value / (DG.Item(6, i).Value / 100 + 1)), _
                          CDbl(DG.Item(5, i).Value), CByte(DG.Item(8, i).Value), CDbl(DG.Item(6, i).Value), 0, kohaSot, _
                          0, CByte(DG.Item(9, i).Value), 0, CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), FID, Klient_IDja, NotNull(DG.Item(19, i).Value, ""))

            Next
            ' Example: a total of 100 with cc_vlera 60 and pare_vlera 40 writes "K" 60 and "G" 40
            ' under the same number and FID. With pare_vlera 0, only the "K" record is written.
            incizo_Promet_Out("663102", t_ProdMesto.Text, txt_KlientID.Text, "K", kohaSot, brDok, _
                              "Благајна / Arka    " & My.Settings.Firma_Arka, "P", _
                              0, cc_vlera, FID, CInt(My.Settings.App_user_id), Now, Klient_IDja)
            If pare_vlera > 0 Then
                incizo_Promet_Out("663102", t_ProdMesto.Text, txt_KlientID.Text, "G", kohaSot, brDok, _
                                  "Благајна / Arka    " & My.Settings.Firma_Arka, "P", _
                                  0, pare_vlera, FID, CInt(My.Settings.App_user_id), Now, Klient_IDja)
            End If

        End If
        Klient_IDja = 1
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If
        t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        txt_KlientEmri.Text = ""
        txt_KlientID.Text = "120999"
        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        t_rabat_komplet.Value = 0
        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
        DG.Select()
        DG.Focus()
        DG.CurrentCell = DG.Rows.Item(0).Cells(1)


    End Sub
End Class
