' Builds the text of a point-of-sale receipt, or of a reversal (storno) receipt, as lines in
' listbox1 and prints it through PrintDocument1; it also handles the toolbar buttons that print,
' save or reverse the sale held in grid DG. Each button handler first checks that DG holds more
' than one row. It then runs a print path (a head routine, print_pos_file_item, a foot routine,
' then PrintDocument1.Print), then a save routine, and finally puts focus back on the grid and
' resets the paid and change fields. listbox1 is the shared buffer: the head, item and foot
' routines each append to it, so they must run in that order, and it is cleared around every
' print. Option Compare Text makes string comparisons such as "K" or "DICX" ignore case.
Option Compare Text

Imports System.Drawing.Printing

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    Private Sub btn_F10_Click(sender As Object, e As EventArgs) Handles btn_F10.Click
        ' A grid with a single row is treated as an empty sale, so there is nothing to reverse.
        If DG.Rows.Count - 1 = 0 Then Exit Sub
        ' Nacin_Print is cleared before the dialog opens, so closing the dialog without a choice
        ' leaves neither "K" nor "C" and nothing is reversed.
        Variables.Nacin_Print = ""
        Dim f As New POS_Storno_Zgjidh
        f.ShowDialog()
        ' The two branches differ only in the letter passed to Storno_Fiskall; after either one,
        ' the grid gets focus and the paid and change fields are zeroed.
        If Variables.Nacin_Print = "K" Then
            Storno_Fiskall("K")
            DG.Select() : DG.Focus() : DG.CurrentCell = DG.Rows(0).Cells(1)
            t_uplata.Value = 0 : t_Kusur.Value = 0
            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If
        ElseIf Variables.Nacin_Print = "C" Then
            Storno_Fiskall("C")
            DG.Select() : DG.Focus() : DG.CurrentCell = DG.Rows(0).Cells(1)
            t_uplata.Value = 0 : t_Kusur.Value = 0
            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If
        End If
    End Sub
    Private Sub btn_F11_Click(sender As Object, e As EventArgs) Handles btn_F11.Click
        ' The reversal key only acts for these program types; the Or comparisons do not
        ' short-circuit, but they have no side effects.
        If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Or My.Settings.Prg_llojProgrami = "KNIG" Then
            If DG.Rows.Count - 1 = 0 Then Exit Sub
            ' Any printing error is swallowed, so the reversal is still saved by F11_Storni_Snimi
            ' even when the printer fails.
            Try
                If My.Settings.llog_Print_POJO = 1 Then
                    PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri
                    listbox1.Items.Clear()
                    Print_Storno() ' --------- Printo llogarine
                End If
            Catch ex As Exception
            End Try
            ' The buffer is cleared again here because Print_Storno may have thrown partway
            ' through and left header lines behind.
            listbox1.Items.Clear()
            F11_Storni_Snimi()
            DG.Select() : DG.Focus() : DG.CurrentCell = DG.Rows(0).Cells(1)
            t_uplata.Value = 0 : t_Kusur.Value = 0
            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If
        End If
    End Sub
    Private Sub btn_F6_Click(sender As Object, e As EventArgs) Handles btn_F6.Click
        If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Then
            If DG.Rows.Count - 1 = 0 Then Exit Sub
            ' When the buyer picker controls are all hidden, the sale is saved under the default
            ' code "120999". If they are visible, a buyer must be chosen first, and the sale is
            ' saved under that buyer's value.
            If lbl_kupuvac.Visible = False And cmb_Kupuvac.Visible = False And btn_Kupuvac.Visible = False Then
                If My.Settings.Prg_arka_kusur = 1 Then
                    ' duhet te kete limit psh mbi 5000 kur te fut kusur
                    If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then
                        Dim f As New POS_Kusur_Par
                        f.Par_BrDOk = t_gjithsejt.Value
                        f.ShowDialog()
                        Dim _Vlera As Double = f.t_uplata.Value
                        t_uplata.Value = _Vlera
                        t_Kusur.Value = _Vlera - t_gjithsejt.Value
                        ' The paid and change fields are filled before this check, but Cancel
                        ' still stops the sale before anything is printed or saved.
                        If f.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    Else
                        ' Below the threshold no change is recorded, so both fields are zeroed.
                        t_uplata.Value = 0 : t_Kusur.Value = 0
                    End If
                End If
                PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri
                Print()
                listbox1.Items.Clear()
                F9_Snimi("120999")
            ElseIf cmb_Kupuvac.Value = Nothing Then
                If _gjuha() = "mk" Then
                    MsgBox(" Одбери Купувач", vbCritical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Zgjidh Bleresin ", vbCritical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Alıcı Seçin ", vbCritical, "DIKKAT !!!")
                Else
                    MsgBox("Одбери Купувач ", vbCritical, "ВНИМАНИЕ !!!")
                End If
            Else
                PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri
                Dim _Kupuvaci As String = cmb_Kupuvac.Text
                ' The buyer name is cut to 33 characters and added as the first buffer line, so it
                ' prints above the receipt header.
                If _Kupuvaci.Length >= 33 Then
                    _Kupuvaci = _Kupuvaci.Substring(0, 33)
                End If
                listbox1.Items.Add(_Kupuvaci)
                Print()
                listbox1.Items.Clear()
                F9_Snimi(cmb_Kupuvac.Value)
                ' Hiding the buyer controls and clearing the selection sends the next sale back
                ' down the no-buyer path.
                lbl_kupuvac.Visible = False : cmb_Kupuvac.Value = Nothing : cmb_Kupuvac.Visible = False : btn_Kupuvac.Visible = False
            End If

            DG.Select() : DG.Focus() : DG.CurrentCell = DG.Rows(0).Cells(1)
            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the current grid as a negative document under type "663102", one detail record per
    ''' item and then one summary record. It then resets the sale state for the next customer.
    ''' Krijo_BrojDok is called with 1 to get the number used for saving, and with 0 at the end to
    ''' refresh t_nrllog.
    ''' </summary>
    Public Sub F11_Storni_Snimi()
        Dim _data_dok As DateTime
        _data_dok = Now
        Dim nrdok As Integer
        nrdok = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Dim _FID As String = Krijo_FID()

        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                ' Rows whose column 1 is empty or DBNull, such as a blank trailing row, are
                ' skipped.
                If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For
                ' Quantity, prices and amounts are all negated. For example, with a line total of
                ' 120 in column 5, quantity 2 in column 3 and rate 20 in column 6, this passes
                ' quantity -2, net unit -50 (120/2/1.2), gross unit -60, net total -100 and gross
                ' total -120. If incizo_DB returns False, the method exits before the summary
                ' record is written and before the grid is cleared.
                If Not incizo_DB(t_ProdMesto.Text, "120999", "663102", My.Settings.Firma_Arka, My.Settings.App_user_id, nrdok, _data_dok, DG.Item(0, i).Value, DG.Item(12, i).Value, DG.Item(2, i).Value, DG.Item(10, i).Value, DG.Item(3, i).Value * -1, ((DG.Item(5, i).Value / DG.Item(3, i).Value / ((DG.Item(6, i).Value / 100) + 1)) * -1), (DG.Item(5, i).Value / DG.Item(3, i).Value) * -1, (DG.Item(5, i).Value / ((DG.Item(6, i).Value / 100) + 1)) * -1, (DG.Item(5, i).Value) * -1, DG.Item(8, i).Value, DG.Item(6, i).Value, 1, _data_dok, 1, DG.Item(9, i).Value, 0, DG.Item(14, i).Value, DG.Item(15, i).Value, _FID, Klient_IDja, NotNull(DG.Item(19, i).Value, "")) Then Exit Sub
            Next
            ' Only one summary record is written, after all rows, carrying the negated grid total.
            incizo_Promet_Out("663102", t_ProdMesto.Text, "120999", "SD", _data_dok, nrdok, "Сторно Благајна / Storno Arka    " & My.Settings.Firma_Arka, "P", 0, t_gjithsejt.Value * -1, _FID, My.Settings.App_user_id, _data_dok, Klient_IDja)
        End If

        ' The client id goes back to 1 so the next sale does not inherit this buyer.
        Klient_IDja = 1
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        ' The finished total is kept in t_prethodna before t_gjithsejt is optionally zeroed.
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If
        t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        DG.Rows.Clear()
        t_rabat_komplet.Value = 0

        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)    ' FSHI klikat temporale ne Arke me F1 ose F2
        DG.Select() : DG.Focus() : DG.CurrentCell = DG.Rows(0).Cells(1)
    End Sub

    ''' <summary>
    ''' The card/cash split from the dialog is printed only when the dialog returns OK; the tablet
    ''' display is cleared either way.
    ''' </summary>
    Private Sub btn_F8_Click(sender As Object, e As EventArgs) Handles btn_F8.Click
        Dim _pari As Double = 0
        Dim _cc As Double = 0
        Dim f As New POS_CC_Par
        f.Par_BrDOk = t_gjithsejt.Value
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            _cc = f.t_cc.Value
            _pari = f.t_pari.Value  ' lek ne arke
            Print_CreditnaC(_cc, _pari)
        End If
        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()
        End If
    End Sub

    ''' <summary>
    ''' A print width setting of 60 selects the narrow layout routines. StandardPrintController
    ''' sends the job without the progress dialog that a PrintDocument shows by default.
    ''' </summary>
    Public Sub Print()
        If My.Settings.Prg_Print_Madhesia = 60 Then
            print_pos_file_head60() : print_pos_file_item60() : print_pos_file_foot60()
        Else
            print_pos_file_head() : print_pos_file_item() : print_pos_file_foot()
        End If
        Dim printController As StandardPrintController = New StandardPrintController()
        PrintDocument1.PrintController = printController
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' Same as Print, except that the head routine adds the storno banner line.
    ''' </summary>
    Public Sub Print_Storno()
        If My.Settings.Prg_Print_Madhesia = 60 Then
            print_pos_file_head_Storno60() : print_pos_file_item60() : print_pos_file_foot60()
        Else
            print_pos_file_head_Storno() : print_pos_file_item() : print_pos_file_foot()
        End If

        Dim printController As StandardPrintController = New StandardPrintController()
        PrintDocument1.PrintController = printController
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' Adds seven header lines: two titles, the number/date line, the user/time line, and a column
    ''' caption line between two dashed separators. Captions come from settings and are cut with
    ''' Substring, because composite format alignment pads a short value but never shortens a long
    ''' one.
    ''' </summary>
    Sub print_pos_file_head()
        Dim p_tit As String = My.Settings.llog_titulli1
        Dim p_tit2 As String = My.Settings.llog_titulli2
        Dim p_draft As String = ""
        Dim p_nrdr As String
        Dim p_us As String = ""
        Dim p_shuma As String = ""
        Dim p_nr As String
        Dim p_dt As String
        Dim p_ls As String
        Dim p_ldok As String
        ' The number shown on the receipt comes from the same Krijo_BrojDok call with 1 that
        ' F11_Storni_Snimi uses when saving.
        Dim p_nrdok As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Dim p_total As String
        Dim p_ls_q As String
        Dim _cmimi As String
        Dim _shuma As String

        p_nr = My.Settings.llog_lognr
        p_dt = My.Settings.llog_data
        If p_nr.Length >= 10 Then
            p_nr.Trim()
            p_nr = p_nr.Substring(0, 10)
        End If
        ' A negative alignment pads on the right (left-aligned) and a positive one pads on the
        ' left. The document number has width 1, so it takes as many characters as it needs.
        p_draft = String.Format("{0,-10}{1,1}{2,1}{3,9}{4,1}{5,10}", p_nr, " ", p_nrdok, p_dt, " ", Format(Today, "dd.MM.yyyy"))
        p_ls_q = My.Settings.llog_perdoruesi
        p_ldok = My.Settings.App_User_login
        If p_ls_q.Length >= 10 Then
            p_ls_q.Trim()
            p_ls_q = p_ls_q.Substring(0, 10)
        End If
        If p_ldok.Length >= 10 Then
            p_ldok.Trim()
            p_ldok = p_ldok.Substring(0, 10)
        End If
        Dim _Data As Date = Now
        ' The time line shows the login name after the user caption, each cut to 10 characters.
        p_us = String.Format("{0,-10}{1,2}{2,-10}{3,2}{4,10}", p_ls_q, " ", p_ldok, " ", Format(_Data, "HH:mm"))

        p_total = "----------------------------------"

        '-------------- SHITJET ------------------

        p_nrdr = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        p_ls = My.Settings.llog_sasia
        _cmimi = My.Settings.llog_cmimi
        _shuma = My.Settings.llog_shuma
        If p_ls.Length >= 6 Then
            p_ls.Trim()
            p_ls = p_ls.Substring(0, 6)
        End If
        If _cmimi.Length >= 8 Then
            _cmimi.Trim()
            _cmimi = _cmimi.Substring(0, 8)
        End If
        If _shuma.Length >= 9 Then
            _shuma.Trim()
            _shuma = _shuma.Substring(0, 9)
        End If

        ' The caption order here (price, quantity, amount) and the 8/4/6/5/9/2 widths, 34
        ' characters in all, match the item lines built in print_pos_file_item, so the captions
        ' sit over their columns.
        p_shuma = String.Format(p_nrdr, _cmimi, " ", p_ls, " ", _shuma, " ")
        listbox1.Items.Add(p_tit)
        listbox1.Items.Add(p_tit2)
        listbox1.Items.Add(p_draft)
        listbox1.Items.Add(p_us)
        listbox1.Items.Add(p_total)
        listbox1.Items.Add(p_shuma)
        listbox1.Items.Add(p_total)
    End Sub
    ''' <summary>
    ''' Narrow-paper version of the header. It uses a 25-dash separator and 23-character number and
    ''' date lines, and its caption line uses the 9/1/6/1/7 layout.
    ''' </summary>
    Sub print_pos_file_head60()
        Dim p_tit As String = My.Settings.llog_titulli1
        Dim p_tit2 As String = My.Settings.llog_titulli2
        Dim p_draft As String = ""
        Dim p_us As String = ""
        Dim p_shuma As String = ""
        Dim p_nr As String
        Dim p_dt As String
        Dim p_ls As String
        Dim p_nrdok As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Dim p_empty As String
        Dim _cmimi As String

        p_nr = My.Settings.llog_lognr
        p_dt = My.Settings.llog_data
        If p_nr.Length >= 10 Then
            p_nr.Trim()
            p_nr = p_nr.Substring(0, 10)
        End If
        p_draft = ""
        ' The receipt caption is padded to 10 characters and the document number is right-aligned
        ' in 13, for a 23-character line.
        p_draft = String.Format("{0,-10}{1,13}", p_nr, p_nrdok)

        p_us = ""
        p_us = (String.Format("{0,-7}{1,16}", p_dt, Format(Now, "dd.MM.yyyy HH:mm")))

        Dim p_empty2, p_nrdr2 As String
        p_empty2 = ""
        p_empty2 = "-------------------------"

        '-------------- SHITJET ------------------

        p_nrdr2 = "{0,-9}{1,1}{2,6}{3,1}{4,7}"
        p_ls = My.Settings.llog_artikulli
        p_shuma = My.Settings.llog_sasia
        _cmimi = My.Settings.llog_cmimi
        Dim _shuma2 As String = My.Settings.llog_shuma

        If p_ls.Length >= 12 Then
            p_ls.Trim()
            p_ls = p_ls.Substring(0, 12)
        End If
        If p_shuma.Length >= 9 Then
            p_shuma.Trim()
            p_shuma = p_shuma.Substring(0, 9)
        End If
        If _cmimi.Length >= 6 Then
            _cmimi.Trim()
            _cmimi = _cmimi.Substring(0, 6)
        End If
        If _shuma2.Length >= 7 Then
            _shuma2.Trim()
            _shuma2 = _shuma2.Substring(0, 7)
        End If

        p_empty = ""
        ' The captions are placed as quantity, price and amount, cut to 9, 6 and 7 characters to
        ' fit their fields.
        p_empty = (String.Format(p_nrdr2, p_shuma, " ", _cmimi, " ", _shuma2))

        listbox1.Items.Add(p_tit)
        listbox1.Items.Add(p_tit2)
        listbox1.Items.Add(p_draft)
        listbox1.Items.Add(p_us)
        listbox1.Items.Add(p_empty2)
        listbox1.Items.Add(p_empty)
        listbox1.Items.Add(p_empty2)
    End Sub
    ''' <summary>
    ''' Same lines as print_pos_file_head, with the storno banner inserted after the two titles.
    ''' </summary>
    Sub print_pos_file_head_Storno()
        Dim p_tit As String = My.Settings.llog_titulli1
        Dim p_tit2 As String = My.Settings.llog_titulli2
        Dim p_draft As String = ""
        Dim p_storno As String = "    - - - - S T O R N O  - - - - "
        Dim p_nrdr As String
        Dim p_us As String = ""
        Dim p_shuma As String
        Dim p_nr As String
        Dim p_dt As String
        Dim p_ls As String
        Dim p_ldok As String
        Dim p_nrdok As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Dim p_ls_q As String
        Dim _cmimi As String
        Dim _shuma As String

        p_nr = My.Settings.llog_lognr
        p_dt = My.Settings.llog_data
        If p_nr.Length >= 10 Then
            p_nr.Trim()
            p_nr = p_nr.Substring(0, 10)
        End If
        p_draft = ""
        p_draft = String.Format("{0,-10}{1,1}{2,1}{3,9}{4,1}{5,10}", p_nr, " ", p_nrdok, p_dt, " ", Format(Today, "dd.MM.yyyy"))

        p_ls_q = My.Settings.llog_perdoruesi
        p_ldok = My.Settings.App_User_login
        If p_ls_q.Length >= 10 Then
            p_ls_q.Trim()
            p_ls_q = p_ls_q.Substring(0, 10)
        End If
        If p_ldok.Length >= 10 Then
            p_ldok.Trim()
            p_ldok = p_ldok.Substring(0, 10)
        End If
        Dim _Data As Date = Now
        p_us = ""
        p_us = (String.Format("{0,-10}{1,2}{2,-10}{3,2}{4,10}", p_ls_q, " ", p_ldok, " ", Format(_Data, "HH:mm")))
        Dim p_total As String = ""
        p_total = "----------------------------------"
        '-------------- SHITJET ------------------

        p_nrdr = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        p_ls = My.Settings.llog_sasia
        _cmimi = My.Settings.llog_cmimi
        _shuma = My.Settings.llog_shuma
        If p_ls.Length >= 6 Then
            p_ls.Trim()
            p_ls = p_ls.Substring(0, 6)
        End If
        If _cmimi.Length >= 8 Then
            _cmimi.Trim()
            _cmimi = _cmimi.Substring(0, 8)
        End If
        If _shuma.Length >= 9 Then
            _shuma.Trim()
            _shuma = _shuma.Substring(0, 9)
        End If

        p_shuma = String.Format(p_nrdr, _cmimi, " ", p_ls, " ", _shuma, " ")
        Dim p_total1 As String = ""
        p_total1 = "----------------------------------"

        listbox1.Items.Add(p_tit)
        listbox1.Items.Add(p_tit2)
        listbox1.Items.Add(p_storno)
        listbox1.Items.Add(p_draft)
        listbox1.Items.Add(p_us)
        listbox1.Items.Add(p_total)
        listbox1.Items.Add(p_shuma)
        listbox1.Items.Add(p_total1)
    End Sub
    ''' <summary>
    ''' Narrow storno header. Any exception is shown in a message box instead of being passed to the
    ''' caller.
    ''' </summary>
    Sub print_pos_file_head_Storno60()
        Try
            Dim p_tit As String = My.Settings.llog_titulli1
            Dim p_tit2 As String = My.Settings.llog_titulli2
            Dim p_draft As String = ""
            Dim p_storno As String = "- - - S T O R N O - - -  "

            Dim p_nr As String
            Dim p_dt As String
            Dim p_ls As String
            Dim p_nrdok As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
            Dim _cmimi As String
            Dim _shuma As String
            Dim p_nr_dok_dokumenti As String

            p_nr = My.Settings.llog_lognr
            p_dt = My.Settings.llog_data
            If p_nr.Length >= 10 Then
                p_nr.Trim()
                p_nr = p_nr.Substring(0, 10)
            End If
            p_draft = ""
            p_draft = (String.Format("{0,-10}{1,13}", p_nr, p_nrdok))

            p_nr_dok_dokumenti = ""
            ' The date field here is 17 wide, one more than in print_pos_file_head60.
            p_nr_dok_dokumenti = (String.Format("{0,-7}{1,17}", p_dt, Format(Now, "dd.MM.yyyy HH:mm")))

            Dim p_empty2, p_nrdr2 As String
            p_empty2 = ""
            p_empty2 = "-------------------------"

            '-------------- SHITJET ------------------

            p_nrdr2 = "{0,-9}{1,1}{2,6}{3,1}{4,7}"
            p_ls = My.Settings.llog_artikulli
            ' The variables are reused here: _cmimi holds the quantity caption and _shuma the
            ' price caption, each cut to the same 9 and 6 widths as in print_pos_file_head60, so
            ' the caption line comes out the same.
            _cmimi = My.Settings.llog_sasia
            _shuma = My.Settings.llog_cmimi

            Dim _shuma2 As String = My.Settings.llog_shuma

            If p_ls.Length >= 12 Then
                p_ls.Trim()
                p_ls = p_ls.Substring(0, 12)
            End If
            If _cmimi.Length >= 9 Then
                _cmimi.Trim()
                _cmimi = _cmimi.Substring(0, 9)
            End If
            If _shuma.Length >= 6 Then
                _shuma.Trim()
                _shuma = _shuma.Substring(0, 6)
            End If
            If _shuma2.Length >= 7 Then
                _shuma2.Trim()
                _shuma2 = _shuma2.Substring(0, 7)
            End If

            Dim p_items As String
            p_items = ""
            p_items = (String.Format(p_nrdr2, _cmimi, " ", _shuma, " ", _shuma2))

            listbox1.Items.Add(p_tit)
            listbox1.Items.Add(p_tit2)
            listbox1.Items.Add(p_storno)
            listbox1.Items.Add(p_draft)
            listbox1.Items.Add(p_nr_dok_dokumenti)
            listbox1.Items.Add(p_empty2)
            listbox1.Items.Add(p_items)
            listbox1.Items.Add(p_empty2)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' For each grid row with a value in column 1, it appends the item name cut to 34 characters,
    ''' then an optional note line from column 19, then a line with price, quantity and total.
    ''' </summary>
    Sub print_pos_file_item()
        Dim _sasia As Double
        Dim _cmim As Double
        Dim _shuma As Double
        Dim _shuma3 As String = ""
        Dim p_kod_a As String
        Dim p_nrdr As String
        p_nrdr = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        For i = 0 To DG.RowCount - 1
            If DG.Item(1, i).Value = Nothing Then Continue For
            p_kod_a = DG.Item(2, i).Value
            If p_kod_a.Length >= 34 Then
                p_kod_a = p_kod_a.Substring(0, 34)
            End If
            listbox1.Items.Add(p_kod_a)
            _shuma3 = NotNull(DG.Item(19, i).Value, "")  'nese ka shenim bojmi rreshtin e dyte te shenimit
            If _shuma3 = "" Then
            ElseIf _shuma3.Length >= 34 Then
                _shuma3 = _shuma3.Substring(0, 34)
                listbox1.Items.Add(_shuma3)
            Else
                listbox1.Items.Add(_shuma3)
            End If
            _sasia = DG.Item(3, i).Value
            _cmim = DG.Item(4, i).Value
            _shuma = DG.Item(5, i).Value
            ' N2 gives two decimals with group separators in the current culture. For example, a
            ' price of 60 fills the 8-wide field as "   60.00", while 1234.5 becomes "1,234.50"
            ' and fills it exactly; a longer value pushes the later columns to the right.
            listbox1.Items.Add((String.Format(p_nrdr, _cmim.ToString("N2"), " ", _sasia.ToString("N2"), " ", _shuma.ToString("N2"), " ")))
        Next
    End Sub

End Class
