' Handles the point-of-sale keys that print a receipt and save the sale, void the open sale, or
' take a card payment. A receipt is built as text lines in listbox1, in a fixed order: header, one
' block per grid row, then footer. PrintDocument1 then goes to the printer named in settings. A
' Prg_Print_Madhesia of 60 selects the narrow layout. A void writes each grid line back as
' negative amounts under one timestamp and one shared link value, then resets the grid, totals and
' receipt number. Option Compare Text makes the string = tests here, such as program type and
' print-mode letters, case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Telerik.ReportViewer.WinForms
Imports BarcodeLib
Partial Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects receipt lines in print order; callers clear it after printing so lines do not carry
    ''' into the next receipt.
    ''' </summary>
    Private listbox1 As ListBox

    ''' <summary>
    ''' Declared WithEvents so its print events can be handled by Handles clauses; each print sets
    ''' PrinterName from settings first.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' F10 void through a choice dialog; the chosen letter is passed to Storno_Fiskall, and the
    ''' screen is then reset for a new sale.
    ''' </summary>
    Private Sub btn_F10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F10.Click

        ' A grid with a single row counts as empty here, so nothing is voided.
        If DG.Rows.Count - 1 = 0 Then Exit Sub

        ' Cleared before the dialog so that, if the dialog leaves it unchanged, neither branch
        ' below runs and nothing is voided.
        Variables.Nacin_Print = ""
        Dim frm As New POS_Storno_Zgjidh
        frm.ShowDialog()
        frm.Dispose()

        ' The K and C branches differ only in the letter passed; both refocus the grid and zero
        ' payment and change.
        If Variables.Nacin_Print = "K" Then

            Storno_Fiskall("K")
            DG.Select()
            DG.Focus()
            ' Puts the cursor on the first row, column 1, ready for the next item.
            DG.CurrentCell = DG.Rows(0).Cells(1)

            t_uplata.Value = 0
            t_Kusur.Value = 0

            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If

        ElseIf Variables.Nacin_Print = "C" Then

            Storno_Fiskall("C")

            DG.Select()
            DG.Focus()
            DG.CurrentCell = DG.Rows(0).Cells(1)

            t_uplata.Value = 0
            t_Kusur.Value = 0

            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If

        End If
    End Sub

    ''' <summary>
    ''' F11 void: optionally prints a storno receipt, then saves the void with F11_Storni_Snimi.
    ''' </summary>
    Private Sub btn_F11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F11.Click

        ' Only these four program types respond; F6 accepts the same list without KNIG.
        If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Or My.Settings.Prg_llojProgrami = "KNIG" Then
            If DG.Rows.Count - 1 = 0 Then Exit Sub
            ' A failure while printing is caught and ignored, so the void is still saved at
            ' F11_Storni_Snimi below.
            Try
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri     'tani me shpresu qe do qendroje printin
                    ' Cleared before building so leftover lines cannot appear on the storno
                    ' receipt.
                    listbox1.Items.Clear()
                    Print_Storno()
                    listbox1.Items.Clear()
                End If
            Catch ex As Exception

            End Try

            F11_Storni_Snimi()

            DG.Select()
            DG.Focus()
            DG.CurrentCell = DG.Rows(0).Cells(1)

            t_uplata.Value = 0
            t_Kusur.Value = 0

            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If

        End If

    End Sub

    ''' <summary>
    ''' F6 closes the sale. With the buyer controls hidden, it prints an ordinary receipt. Otherwise
    ''' a buyer must be chosen, and their name heads the receipt and is saved with it.
    ''' </summary>
    Private Sub btn_F6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F6.Click

        If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Then
            If DG.Rows.Count - 1 = 0 Then Exit Sub

            ' The classic path runs only when all three buyer controls are hidden; any visible one
            ' sends the sale to the buyer branches.
            If lbl_kupuvac.Visible = False And cmb_Kupuvac.Visible = False And btn_Kupuvac.Visible = False Then 'Klasik dmth FLIGJA NORMALE PER TE PRINTUAR FATUR POS

                '--kusuri
                Dim uplata As Double
                ' The change dialog appears only when enabled and the total reaches
                ' Prg_arka_vlera. For example, a threshold of 50 and a total of 40 zero payment
                ' and change with no dialog. When the setting is not 1, both fields keep their
                ' values.
                If My.Settings.Prg_arka_kusur = 1 Then
                    If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then
                        Dim frm As New POS_Kusur_Par
                        frm.Par_BrDOk = t_gjithsejt.Value
                        frm.ShowDialog()

                        ' Change is paid minus total: 100 paid on 72.50 gives 27.50.
                        uplata = frm.t_uplata.Value
                        t_uplata.Value = uplata
                        t_Kusur.Value = uplata - t_gjithsejt.Value

                        ' Cancel is read before Dispose. Exiting then skips printing and saving,
                        ' but the payment and change fields are already updated.
                        Dim anuluar As Boolean = (frm.DialogResult = Windows.Forms.DialogResult.Cancel)
                        frm.Dispose()
                        If anuluar Then Exit Sub

                    Else
                        t_uplata.Value = 0
                        t_Kusur.Value = 0
                    End If
                End If

                Me.PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri     'tani me shpresu qe do qendroje printin
                ' No buyer line is added on this path, so the receipt starts with the header.
                Print()
                listbox1.Items.Clear()
                ' Ordinary sales are saved with the fixed code 120999, the same code the void
                ' writes. The buyer path passes the chosen buyer's value instead.
                F9_Snimi("120999")

            ElseIf cmb_Kupuvac.Value = Nothing Then

                ' The warning text follows _gjuha; any language code other than sq or tr gets the
                ' mk text.
                If Funkcionet_Perbashketa._gjuha() = "mk" Then
                    MsgBox(" Одбери Купувач", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                    MsgBox("Zgjidh Bleresin ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                    MsgBox("Alıcı Seçin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                Else
                    MsgBox("Одбери Купувач ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If

            Else
                'FLIGJA E PRINTIMIT TE PRINTUAR FATURE PER C.C. ( DEBITIM SIPAS KLIENTIT)

                Me.PrintDocument1.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri     'tani me shpresu qe do qendroje printin
                Dim bl_Name As String = cmb_Kupuvac.Text

                ' Caps the buyer name at 33 characters.
                If bl_Name.Length >= 33 Then
                    bl_Name = bl_Name.Substring(0, 33)
                End If
                ' Added before Print, so the buyer name is the first receipt line, above the
                ' header.
                listbox1.Items.Add(bl_Name)

                Print()
                listbox1.Items.Clear()
                F9_Snimi(cmb_Kupuvac.Value)  'e vendosur buyer_id ne inser qe pergatit per mik-cc 

                ' Hiding the buyer controls and clearing the value returns the next sale to the
                ' classic path.
                lbl_kupuvac.Visible = False
                cmb_Kupuvac.Value = Nothing
                cmb_Kupuvac.Visible = False
                btn_Kupuvac.Visible = False

            End If

            ' Refocuses the first row whichever branch ran, including after the missing-buyer
            ' warning.
            DG.Select()
            DG.Focus()
            DG.CurrentCell = DG.Rows(0).Cells(1)

            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Delete_art_Tablet()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Saves the open sale as a void: one negated line per grid row, then a negated header, then
    ''' resets the screen. Lines and header share timestamp D and the _FID value.
    ''' </summary>
    Public Sub F11_Storni_Snimi()

        ' One timestamp is taken so every line and the header carry the same date and time.
        Dim D As DateTime = Now
        ' The number comes from Krijo_BrojDok with 1 as second argument, as the printed header
        ' uses. The displayed next number below uses 0.
        Dim NDok_Arka As Integer = Krijo_BrojDok("663102", 1, t_nrarkes.Text) 'nr i dokumentit per daten ne fjale.

        Dim _FID As String = Krijo_FID()    'Me krjua nje vleres Uniqe qe e alokon daten per te lidhur pronmetin - tabelen inerdate me inersave.
        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                ' Rows with an empty or DBNull column 1 are skipped and not voided.
                If DG(1, i).Value = Nothing Or IsDBNull(DG(1, i)) Then Continue For

                ' A void is stored as the negative of each grid line. Unit gross is column 5
                ' divided by the quantity in column 3, and net strips the rate in column 6. For
                ' example, a total of 240, quantity 2 and rate 20 give unit gross 120, unit net
                ' 100 and line net 200. These are written with a minus sign, along with quantity
                ' -2 and total -240. Column 3 must not be zero. A line that fails to save stops the
                ' void here, and the grid keeps its rows.
                If Not incizo_DB(t_ProdMesto.Text, "120999", "663102", My.Settings.Firma_Arka, DG(17, i).Value, NDok_Arka, D,
                          DG(0, i).Value, DG(12, i).Value, DG(2, i).Value, DG(10, i).Value, DG(3, i).Value * (-1), ((DG(5, i).Value / DG(3, i).Value) / ((DG(6, i).Value / 100) + 1)) * (-1), (DG(5, i).Value / DG(3, i).Value) * (-1), (DG(5, i).Value / ((DG(6, i).Value / 100) + 1)) * (-1), DG(5, i).Value * (-1), DG(8, i).Value, DG(6, i).Value, 1, D, 1, DG(9, i).Value, 0, DG(14, i).Value, DG(15, i).Value, _FID, Klient_IDja, Funkcionet_Perbashketa.NotNull(DG(19, i).Value, "")) Then Exit Sub

            Next

            ' The header is written once, after every line saved, with the grid total negated and
            ' the same _FID.
            Funkcionet_Perbashketa.incizo_Promet_Out("663102", t_ProdMesto.Text, "120999", "SD", D, NDok_Arka, "Сторно Благајна / Storno Arka    " & My.Settings.Firma_Arka, "P", 0, t_gjithsejt.Value * (-1), _FID, My.Settings.App_user_id, D, Klient_IDja)
        End If

        ' The buyer id returns to 1 after every void, even when the grid had no rows.
        Klient_IDja = 1

        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        ' t_prethodna keeps the voided total. t_gjithsejt is zeroed only when Prg_Kasa_0 is 1;
        ' otherwise it stays shown in dark red.
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If

        t_gjithsejt.Appearance.ForeColor = Color.DarkRed

        ' Year, then the padded sales point, then the day of month without padding; on the 5th the
        ' text ends in 5.
        UltraStatusBar1.Panels(2).Text = Now.Year.ToString & mbush_VetemSave(t_ProdMesto.Text) & Now.Day() 'nr vjetor i dokumentit

        ' The grid is cleared only after saving, since the save loop reads every row.
        DG.Rows.Clear()

        t_rabat_komplet.Value = 0

        DG.Select()
        DG.Focus()
        ' Needs the grid to still hold a row after Clear.
        DG.CurrentCell = DG.Rows(0).Cells(1)

        ' Called last, once the grid and totals are reset.
        _Fshi_temp()
    End Sub

    ''' <summary>
    ''' F8 card payment. It runs for every program type and with any grid, and clears the tablet
    ''' display whether or not the dialog was confirmed.
    ''' </summary>
    Private Sub btn_F8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F8.Click

        '------------Para ne DORE
        Dim DOR_Delivered, DOR_Creditcard As Double
        Dim frm As New POS_CC_Par
        frm.Par_BrDOk = t_gjithsejt.Value
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Print_CreditnaC gets the dialog's t_cc value first and t_pari second; nothing prints
            ' unless the dialog returns OK.
            DOR_Delivered = (frm.t_cc.Value)
            DOR_Creditcard = (frm.t_pari.Value)
            Print_CreditnaC(DOR_Delivered, DOR_Creditcard)     'ANGLISHTE

        End If
        frm.Dispose()

        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()
        End If

    End Sub

    ''' <summary>
    ''' Builds the full receipt into listbox1 and prints it; callers clear listbox1 afterwards.
    ''' </summary>
    Sub Print()

        ' 60 selects the narrow layout; any other value uses the 34-column layout.
        If My.Settings.Prg_Print_Madhesia = 60 Then
            print_pos_file_head60()     'sa kolona logo - print 
            print_pos_file_item60()
            print_pos_file_foot60()
        Else
            print_pos_file_head()     'sa kolona logo - print 
            print_pos_file_item()
            print_pos_file_foot()
        End If

        ' StandardPrintController prints without the status dialog that WinForms shows by default.
        Dim StdPrintController As New System.Drawing.Printing.StandardPrintController

        PrintDocument1.PrintController = StdPrintController
        PrintDocument1.Print()  'And finally, Print the collected string using the PrintDocument Object
    End Sub

    ''' <summary>
    ''' Same as Print but with the storno header; item and footer steps are shared with ordinary
    ''' receipts.
    ''' </summary>
    Sub Print_Storno()

        If My.Settings.Prg_Print_Madhesia = 60 Then
            print_pos_file_head_Storno60()     'sa kolona logo - print 
            print_pos_file_item60()
            print_pos_file_foot60()
        Else
            print_pos_file_head_Storno()     'sa kolona logo - print 
            print_pos_file_item()
            print_pos_file_foot()
        End If

        Dim StdPrintController As New System.Drawing.Printing.StandardPrintController

        PrintDocument1.PrintController = StdPrintController
        PrintDocument1.Print()  'And finally, Print the collected string using the PrintDocument Object
    End Sub

    ''' <summary>
    ''' Builds the header for the 34-column receipt: titles, number and date, user and time, then
    ''' column headings between two rules.
    ''' </summary>
    Sub print_pos_file_head()      'print head Fatur 
        Dim llog_titulli1, llog_titulli2 As String
        Dim Teke1, Teke2 As String
        Dim Lognr As String
        llog_titulli1 = My.Settings.llog_titulli1
        llog_titulli2 = My.Settings.llog_titulli2

        Dim T3 As String
        Dim Llog_perdoruesi As String
        Dim App_User_Login As String
        Dim Koka9 As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Lognr = My.Settings.llog_lognr
        Dim Llog_data As String = My.Settings.llog_data


        ' Caps the label at 10 characters so it fits its left-aligned 10-wide field.
        If Lognr.Length >= 10 Then
            Lognr.Trim()
            Lognr = Lognr.Substring(0, 10)
        End If
        ' Widths are 10, 1, at least 1, 9, 1 and 10. A one-digit Koka9 gives 32 characters, and a
        ' three-digit one fills the 34-dash rule exactly.
        Dim format1 As String = "{0,-10}{1,1}{2,1}{3,9}{4,1}{5,10}"
        Teke1 = String.Format(format1, Lognr, " ", Koka9, Llog_data, " ", Format(Today, "dd.MM.yyyy"))

        Llog_perdoruesi = My.Settings.llog_perdoruesi
        App_User_Login = My.Settings.App_User_login


        If Llog_perdoruesi.Length >= 10 Then
            Llog_perdoruesi.Trim()
            Llog_perdoruesi = Llog_perdoruesi.Substring(0, 10)
        End If
        If App_User_Login.Length >= 10 Then
            App_User_Login.Trim()
            App_User_Login = App_User_Login.Substring(0, 10)
        End If

        Dim STime As Date
        STime = Now
        Dim format2 As String = "{0,-10}{1,2}{2,-10}{3,2}{4,10}"
        ' 10 + 2 + 10 + 2 + 10 gives exactly 34 characters, matching the rule.
        Teke2 = String.Format(format2, Llog_perdoruesi, " ", App_User_Login, " ", Format(STime, "HH:mm"))

        Dim Teke As String = "----------------------------------"

        Dim Sasia, Cmimi, Shuma As String
        Dim Sh_Sasia = My.Settings.llog_sasia
        Dim Sh_Cmimi = My.Settings.llog_cmimi
        Dim Sh_Shuma = My.Settings.llog_shuma

        ' The caps of 6, 8 and 9 match the field widths below, so a long label cannot push later
        ' headings out of line.
        If Sh_Sasia.Length >= 6 Then
            Sh_Sasia.Trim()
            Sh_Sasia = Sh_Sasia.Substring(0, 6)
        End If
        If Sh_Cmimi.Length >= 8 Then
            Sh_Cmimi.Trim()
            Sh_Cmimi = Sh_Cmimi.Substring(0, 8)
        End If
        If Sh_Shuma.Length >= 9 Then
            Sh_Shuma.Trim()
            Sh_Shuma = Sh_Shuma.Substring(0, 9)
        End If

        ' 8 + 4 + 6 + 5 + 9 + 2 = 34, the same format as item rows, so headings sit over their
        ' values.
        Dim format4 As String = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        T3 = String.Format(format4, Sh_Cmimi, " ", Sh_Sasia, " ", Sh_Shuma, " ")

        ' Print the lines using a listbox

        listbox1.Items.Add(llog_titulli1)
        listbox1.Items.Add(llog_titulli2)
        ' Lines go in print order: two titles, number line, user line, rule, headings, rule.
        listbox1.Items.Add(Teke1)

        listbox1.Items.Add(Teke2)
        listbox1.Items.Add(Teke)
        listbox1.Items.Add(T3)
        listbox1.Items.Add(Teke)

    End Sub
    ''' <summary>
    ''' Builds the header for the narrow layout, with a 25-dash rule and no user line.
    ''' </summary>
    Sub print_pos_file_head60()      'print head
        Dim llog_titulli1, llog_titulli2 As String
        Dim Teke1, Teke2 As String
        Dim Lognr As String

        llog_titulli1 = My.Settings.llog_titulli1
        llog_titulli2 = My.Settings.llog_titulli2

        Dim T3, T4 As String

        Dim Llog_data As String

        Dim Koka9 As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Lognr = My.Settings.llog_lognr
        Llog_data = My.Settings.llog_data


        If Lognr.Length >= 10 Then
            Lognr.Trim()
            Lognr = Lognr.Substring(0, 10)
        End If

        Teke1 = ""
        ' 10 + 13 gives 23 characters, inside the 25-dash rule.
        Teke1 = String.Format("{0,-10}{1,13}", Lognr, Koka9)

        Teke2 = ""
        ' The date and time are 16 characters; Llog_data is not capped, so one longer than 7
        ' widens the line.
        Teke2 = String.Format("{0,-7}{1,16}", Llog_data, Format(Now, "dd.MM.yyyy HH:mm"))

        Dim Teke As String = ""
        Teke = "-------------------------"


        Dim Artikulli, Sasia, Cmimi, Shuma As String
        Artikulli = My.Settings.llog_artikulli
        Sasia = My.Settings.llog_sasia
        Cmimi = My.Settings.llog_cmimi
        Shuma = My.Settings.llog_shuma


        If Artikulli.Length >= 12 Then
            Artikulli.Trim()
            Artikulli = Artikulli.Substring(0, 12)
        End If
        ' Caps of 9, 6 and 7 match format3's fields.
        If Sasia.Length >= 9 Then
            Sasia.Trim()
            Sasia = Sasia.Substring(0, 9)
        End If
        If Cmimi.Length >= 6 Then
            Cmimi.Trim()
            Cmimi = Cmimi.Substring(0, 6)
        End If
        If Shuma.Length >= 7 Then
            Shuma.Trim()
            Shuma = Shuma.Substring(0, 7)
        End If

        T3 = ""
        ' 9 + 1 + 6 + 1 + 7 = 24 columns, with quantity first, unlike the wide layout where price
        ' comes first.
        Dim format3 As String = "{0,-9}{1,1}{2,6}{3,1}{4,7}"
        T3 = String.Format(format3, Sasia, " ", Cmimi, " ", Shuma)

        ' Print the lines using a listbox

        listbox1.Items.Add(llog_titulli1)
        listbox1.Items.Add(llog_titulli2)
        listbox1.Items.Add(Teke1)
        listbox1.Items.Add(Teke2)
        listbox1.Items.Add(Teke)
        listbox1.Items.Add(T3)
        listbox1.Items.Add(Teke)

    End Sub
    ''' <summary>
    ''' Storno header for the 34-column layout: the ordinary header with a STORNO banner after the
    ''' titles.
    ''' </summary>
    Sub print_pos_file_head_Storno()      'print head

        Dim llog_titulli1, llog_titulli2 As String
        Dim Teke1, Teke2 As String
        Dim Lognr, Teke3 As String

        llog_titulli1 = My.Settings.llog_titulli1
        llog_titulli2 = My.Settings.llog_titulli2
        Teke3 = "    - - - - S T O R N O  - - - - "

        Dim T4, T5 As String

        Dim Llog_perdoruesi, App_User_Login As String
        Dim Koka9 As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
        Lognr = My.Settings.llog_lognr
        Dim Llog_data As String = My.Settings.llog_data


        If Lognr.Length >= 10 Then
            Lognr.Trim()
            Lognr = Lognr.Substring(0, 10)
        End If

        Teke1 = ""
        Dim format1 As String = "{0,-10}{1,1}{2,1}{3,9}{4,1}{5,10}"
        Teke1 = String.Format(format1, Lognr, " ", Koka9, Llog_data, " ", Format(Today, "dd.MM.yyyy"))

        Llog_perdoruesi = My.Settings.llog_perdoruesi
        App_User_Login = My.Settings.App_User_login


        If Llog_perdoruesi.Length >= 10 Then
            Llog_perdoruesi.Trim()
            Llog_perdoruesi = Llog_perdoruesi.Substring(0, 10)
        End If
        If App_User_Login.Length >= 10 Then
            App_User_Login.Trim()
            App_User_Login = App_User_Login.Substring(0, 10)
        End If

        Dim STime As Date
        STime = Now
        Teke2 = ""

        Dim format2 As String = "{0,-10}{1,2}{2,-10}{3,2}{4,10}"
        Teke2 = String.Format(format2, Llog_perdoruesi, " ", App_User_Login, " ", Format(STime, "HH:mm"))


        Dim Teke As String = ""

        Teke = "----------------------------------"

        Dim Sasia, Cmimi, Shuma As String
        Dim Sh_Sasia = My.Settings.llog_sasia
        Dim Sh_Cmimi = My.Settings.llog_cmimi
        Dim Sh_Shuma = My.Settings.llog_shuma

        If Sh_Sasia.Length >= 6 Then
            Sh_Sasia.Trim()
            Sh_Sasia = Sh_Sasia.Substring(0, 6)
        End If
        If Sh_Cmimi.Length >= 8 Then
            Sh_Cmimi.Trim()
            Sh_Cmimi = Sh_Cmimi.Substring(0, 8)
        End If
        If Sh_Shuma.Length >= 9 Then
            Sh_Shuma.Trim()
            Sh_Shuma = Sh_Shuma.Substring(0, 9)
        End If

        Dim format4 As String = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        T4 = String.Format(format4, Sh_Cmimi, " ", Sh_Sasia, " ", Sh_Shuma, " ")

        T5 = ""
        T5 = "----------------------------------"

        listbox1.Items.Add(llog_titulli1)
        listbox1.Items.Add(llog_titulli2)
        ' The banner comes right after the titles, before the number line.
        listbox1.Items.Add(Teke3)
        listbox1.Items.Add(Teke1)
        listbox1.Items.Add(Teke2)
        listbox1.Items.Add(Teke)
        listbox1.Items.Add(T4)
        listbox1.Items.Add(T5)

    End Sub
    ''' <summary>
    ''' Storno header for the narrow layout. Any error shows the exception text, and printing then
    ''' goes on with whatever lines were added.
    ''' </summary>
    Sub print_pos_file_head_Storno60()      'print head
        Try
            Dim llog_titulli1, llog_titulli2 As String
            Dim Teke1, Teke2, Teke3 As String
            Dim Lognr As String

            llog_titulli1 = My.Settings.llog_titulli1
            llog_titulli2 = My.Settings.llog_titulli2
            Teke3 = "- - - S T O R N O - - -  "

            Dim T3, T4 As String

            Dim Llog_data As String
            Dim Koka9 As String = Krijo_BrojDok("663102", 1, t_nrarkes.Text)
            Lognr = My.Settings.llog_lognr
            Llog_data = My.Settings.llog_data


            If Lognr.Length >= 10 Then
                Lognr.Trim()
                Lognr = Lognr.Substring(0, 10)
            End If

            Teke1 = ""
            Teke1 = String.Format("{0,-10}{1,13}", Lognr, Koka9)

            Teke2 = ""
            ' The date gets 17 columns here against 16 in the ordinary narrow header, so it sits
            ' one column further right.
            Teke2 = String.Format("{0,-7}{1,17}", Llog_data, Format(Now, "dd.MM.yyyy HH:mm"))
            Dim Teke As String = ""
            Teke = "-------------------------"

            Dim Artikulli, Sasia, Cmimi, Shuma As String
            Dim Teke4 As String

            Artikulli = My.Settings.llog_artikulli

            Sasia = My.Settings.llog_sasia
            Cmimi = My.Settings.llog_cmimi
            Shuma = My.Settings.llog_shuma


            If Artikulli.Length >= 12 Then
                Artikulli.Trim()
                Artikulli = Artikulli.Substring(0, 12)
            End If
            If Sasia.Length >= 9 Then
                Sasia.Trim()
                Sasia = Sasia.Substring(0, 9)
            End If
            If Cmimi.Length >= 6 Then
                Cmimi.Trim()
                Cmimi = Cmimi.Substring(0, 6)
            End If
            If Shuma.Length >= 7 Then
                Shuma.Trim()
                Shuma = Shuma.Substring(0, 7)
            End If

            Teke4 = ""
            Dim format3 As String = "{0,-9}{1,1}{2,6}{3,1}{4,7}"
            Teke4 = String.Format(format3, Sasia, " ", Cmimi, " ", Shuma)

            ' Print the lines using a listbox

            listbox1.Items.Add(llog_titulli1)
            listbox1.Items.Add(llog_titulli2)
            listbox1.Items.Add(Teke3)
            listbox1.Items.Add(Teke1)
            listbox1.Items.Add(Teke2)
            listbox1.Items.Add(Teke)
            listbox1.Items.Add(Teke4)
            listbox1.Items.Add(Teke)
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Adds each grid row as a name line, an optional column 19 line, and an amounts line in the
    ''' 34-column format.
    ''' </summary>
    Sub print_pos_file_item()           'printo art dhe shuma
        Dim T4 As String
        Dim barcod1 As String
        T4 = ""
        Dim format As String = "{0,8}{1,4}{2,6}{3,5}{4,9}{5,2}"
        Dim i As Integer = 0
        Dim Emri_Art As String
        'Printimi i artikujve
        For i = 0 To DG.RowCount - 1               'Do treguar shumen totale perfundimtare

            ' Rows with an empty column 1 are skipped, matching the rows the void loop skips.
            If DG(1, i).Value = Nothing Then Continue For
            Dim shuma, kasa_P, cmimet As Double

            Emri_Art = DG(2, i).Value
            ' 34 matches the width of the rule lines.
            If Emri_Art.Length >= 34 Then
                Emri_Art = Emri_Art.Substring(0, 34)
            End If
            listbox1.Items.Add(Emri_Art)

            'emri i artikullit suplementit
            barcod1 = Funkcionet_Perbashketa.NotNull(DG(19, i).Value, "")
            ' The column 19 line is added only when non-empty and is capped at 34 characters.
            If barcod1 = "" Then
            ElseIf barcod1.Length >= 34 Then
                barcod1 = barcod1.Substring(0, 34)
                listbox1.Items.Add(barcod1)
            Else
                listbox1.Items.Add(barcod1)
            End If
            'fund i shtimi i barkod-it

            shuma = DG(3, i).Value
            ' Column 4 goes under the price heading, column 3 under quantity and column 5 under
            ' total.
            kasa_P = DG(4, i).Value
            cmimet = DG(5, i).Value

            ' Values use N2 in the current culture. Price 120, quantity 2 and total 240 give two
            ' spaces and 120.00, four spaces, two spaces and 2.00, five spaces, three spaces and
            ' 240.00, then two spaces: 34 characters. A value wider than its field is not cut and
            ' widens the line.
            listbox1.Items.Add(String.Format(format, kasa_P.ToString("N2"), " ", shuma.ToString("N2"), " ", cmimet.ToString("N2"), " "))
        Next
        'Printimi i artikujve ne fund
    End Sub

End Class
