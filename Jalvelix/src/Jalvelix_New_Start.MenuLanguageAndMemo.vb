' Sets the captions of the three sidebar menus (LBMat, LBRest and LBFin) for the current language,
' opens a dialog for each of many ribbon buttons, and keeps the memo list RLV2 in step with the
' prg_memo MySQL table. Mbush_Memo reloads RLV2 from prg_memo, newest first. MemoPlus inserts a
' row and then reloads. A left click on RLV2 stores the clicked memo's key in _RLVIndex, and
' MemoMinus deletes that row and reloads. timer_memo_refresh reloads whenever
' _kontrolo_Server_Work returns True. Every memo path picks its connection string the same way
' from Prg_llojProgrami, and Option Compare Text makes all the string tests here case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Data
Imports Telerik.WinControls.Data
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.Misc
Imports System.Drawing.Printing
Imports System.Drawing
Imports Telerik
Imports Telerik.WinControls.Primitives

Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    ''' <summary>
    ''' Overwrites the captions of groups and items that already exist, addressing each one by
    ''' position. Each panel must already hold at least the indexes used: four groups in LBMat and
    ''' LBFin, two in LBRest. An index beyond a collection raises an exception. Only Text properties
    ''' are assigned. For any language code other than mk, sq or tr, no branch runs and every
    ''' caption keeps the text it had before the call.
    ''' </summary>
    Sub _GjuhaMenuMajt()
        ' _gjuha is read once and reused for all branch tests. Because of Option Compare Text, a
        ' code of "MK" or "Mk" takes the same branch as "mk".
        Dim gj As String = _gjuha()

        ' Group and item indexes line up across the three branches. A caption added at a new index
        ' in one language must also be set in the others, or switching language leaves that item
        ' showing the earlier language's text.
        If gj = "mk" Then

            ' LBMat has four groups holding 6, 5, 5 and 4 items. Groups 2 and 3 carry the same
            ' captions that LBRest uses for its groups 0 and 1, so a change to one must be copied
            ' to the other.
            With Me.LBMat
                .Groups.Item(0).Text = "Материјално"
                .Groups.Item(0).Items.Item(0).Text = "К А С А"
                .Groups.Item(0).Items.Item(1).Text = "ПЛТ Калкулации"
                .Groups.Item(0).Items.Item(2).Text = "Фактура"
                .Groups.Item(0).Items.Item(3).Text = "Испратница"
                .Groups.Item(0).Items.Item(4).Text = "Повратница Доб."
                .Groups.Item(0).Items.Item(5).Text = "Девизна Калкулација"
                .Groups.Item(1).Text = "Рапорти"
                .Groups.Item(1).Items.Item(0).Text = "Трговска Книга ЕТ"
                .Groups.Item(1).Items.Item(1).Text = "Залиха"
                .Groups.Item(1).Items.Item(2).Text = "Дневен Промет"
                .Groups.Item(1).Items.Item(3).Text = "Материјална Картица"
                .Groups.Item(1).Items.Item(4).Text = "Промет"
                .Groups.Item(2).Text = "Фискална"
                .Groups.Item(2).Items.Item(0).Text = "Дневен Извештај"
                .Groups.Item(2).Items.Item(1).Text = "Службен Внес на пари"
                .Groups.Item(2).Items.Item(2).Text = "Краток Извештај од Фискална"
                .Groups.Item(2).Items.Item(3).Text = "Детален Извештај од Фискална"
                .Groups.Item(2).Items.Item(4).Text = "Затварање на Дневен Промет"
                .Groups.Item(3).Text = "Параметри"
                .Groups.Item(3).Items.Item(0).Text = "Податоци на Фирма"
                .Groups.Item(3).Items.Item(1).Text = "Промена на Фирма"
                ' The Update and Teamviewer captions are identical in every language branch.
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"
            End With

            ' LBRest has only two groups. Group 0 mirrors LBMat group 2 item for item, and group 1
            ' mirrors LBMat group 3.
            With Me.LBRest
                .Groups.Item(0).Text = "Фискална"
                .Groups.Item(0).Items.Item(0).Text = "Дневен Извештај"
                .Groups.Item(0).Items.Item(1).Text = "Службен Внес на пари"
                .Groups.Item(0).Items.Item(2).Text = "Краток Извештај од Фискална"
                .Groups.Item(0).Items.Item(3).Text = "Детален Извештај од Фискална"
                .Groups.Item(0).Items.Item(4).Text = "Затварање на Дневен Промет"

                .Groups.Item(1).Text = "Параметри"
                .Groups.Item(1).Items.Item(0).Text = "Податоци на Фирма"
                .Groups.Item(1).Items.Item(1).Text = "Промена на Фирма"
                .Groups.Item(1).Items.Item(2).Text = "Update"
                .Groups.Item(1).Items.Item(3).Text = "Teamviewer"


            End With

            ' LBFin has four groups holding 6, 5, 5 and 4 items. The last item of groups 0 to 2
            ' and item 1 of group 3 all share one caption within each language.
            With Me.LBFin


                .Groups.Item(0).Text = "МАТЕРИЈАЛНО"
                .Groups.Item(0).Items.Item(0).Text = "ПЛТ - Калкулации"
                .Groups.Item(0).Items.Item(1).Text = "Девизни Калкулации"
                .Groups.Item(0).Items.Item(2).Text = "Приемници"
                .Groups.Item(0).Items.Item(3).Text = "Влезни Трошоци"
                .Groups.Item(0).Items.Item(4).Text = "Излезни Фактури"
                .Groups.Item(0).Items.Item(5).Text = "Промена на Субјект"

                .Groups.Item(1).Text = "ФИНАНСИСКО"
                .Groups.Item(1).Items.Item(0).Text = "Нов Налог"
                .Groups.Item(1).Items.Item(1).Text = "Исправка на налог"
                .Groups.Item(1).Items.Item(2).Text = "Салдо Конто"
                .Groups.Item(1).Items.Item(3).Text = "Заклучен лист"
                .Groups.Item(1).Items.Item(4).Text = "Промена на Субјект"

                .Groups.Item(2).Text = "ПЛАТА"
                .Groups.Item(2).Items.Item(0).Text = "Податоци за Месец"
                .Groups.Item(2).Items.Item(1).Text = "Пресметка на Плата"
                .Groups.Item(2).Items.Item(2).Text = "Вработени"
                .Groups.Item(2).Items.Item(3).Text = "Субјекти"
                .Groups.Item(2).Items.Item(4).Text = "Промена на Субјект"

                .Groups.Item(3).Text = "ПАРАМЕТРИ"
                .Groups.Item(3).Items.Item(0).Text = "Податоци за Субјектот"
                .Groups.Item(3).Items.Item(1).Text = "Промена на Субјект"
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"

            End With

        ElseIf gj = "sq" Then

            ' The sq branch follows the same group and item layout as mk, index for index.
            With Me.LBMat
                .Groups.Item(0).Text = "Evidenca Materiale"
                .Groups.Item(0).Items.Item(0).Text = "A R K A"
                .Groups.Item(0).Items.Item(1).Text = "Kalkulimet hyrëse"
                .Groups.Item(0).Items.Item(2).Text = "Fatura"
                .Groups.Item(0).Items.Item(3).Text = "Fletdërgesë"
                .Groups.Item(0).Items.Item(4).Text = "Kthim Malli"
                .Groups.Item(0).Items.Item(5).Text = "Kalkulim Devizor"
                .Groups.Item(1).Text = "Raporte"
                .Groups.Item(1).Items.Item(0).Text = "Libri Tregtar"
                .Groups.Item(1).Items.Item(1).Text = "Rezervat"
                .Groups.Item(1).Items.Item(2).Text = "Qarkullimi ditor"
                .Groups.Item(1).Items.Item(3).Text = "Kartela materiale"
                .Groups.Item(1).Items.Item(4).Text = "Qarkullimi"
                .Groups.Item(2).Text = "Aparati Fiskal"
                .Groups.Item(2).Items.Item(0).Text = "Raport Ditor"
                .Groups.Item(2).Items.Item(1).Text = "Vendosja e parave zyrtare"
                .Groups.Item(2).Items.Item(2).Text = "Raport i shkurtër fiskal"
                .Groups.Item(2).Items.Item(3).Text = "Raport detal fiskal"
                .Groups.Item(2).Items.Item(4).Text = "Mbyllja e qarkullimit ditor"
                .Groups.Item(3).Text = "Parametrat"
                .Groups.Item(3).Items.Item(0).Text = "Të dhënat për ndërmarjen"
                .Groups.Item(3).Items.Item(1).Text = "Ndrimi i ndërmarjes"
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"

            End With

            ' Same two-group layout as the mk LBRest block, mirroring LBMat groups 2 and 3 of this
            ' branch.
            With Me.LBRest
                .Groups.Item(0).Text = "Aparati Fiskal"
                .Groups.Item(0).Items.Item(0).Text = "Raport Ditor"
                .Groups.Item(0).Items.Item(1).Text = "Vendosja e parave zyrtare"
                .Groups.Item(0).Items.Item(2).Text = "Raport i shkurtër fiskal"
                .Groups.Item(0).Items.Item(3).Text = "Raport detal fiskal"
                .Groups.Item(0).Items.Item(4).Text = "Mbyllja e qarkullimit ditor"

                .Groups.Item(1).Text = "Parametrat"
                .Groups.Item(1).Items.Item(0).Text = "Të dhënat për ndërmarjen"
                .Groups.Item(1).Items.Item(1).Text = "Ndrimi i ndërmarjes"
                .Groups.Item(1).Items.Item(2).Text = "Update"
                .Groups.Item(1).Items.Item(3).Text = "Teamviewer"

            End With

            ' Same four-group layout as the mk LBFin block.
            With Me.LBFin

                .Groups.Item(0).Text = "MATERIALE"
                .Groups.Item(0).Items.Item(0).Text = "PLT - Kalkulime"
                .Groups.Item(0).Items.Item(1).Text = "Kalkulime devizore"
                .Groups.Item(0).Items.Item(2).Text = "Fletpranime"
                .Groups.Item(0).Items.Item(3).Text = "Shpenzime hyrëse"
                .Groups.Item(0).Items.Item(4).Text = "Fatura"
                .Groups.Item(0).Items.Item(5).Text = "Ndrim Subjekti"

                .Groups.Item(1).Text = "FINANCA"
                .Groups.Item(1).Items.Item(0).Text = "Urdhëresë e re"
                .Groups.Item(1).Items.Item(1).Text = "Ndrim urdhëres"
                .Groups.Item(1).Items.Item(2).Text = "Saldo konto"
                .Groups.Item(1).Items.Item(3).Text = "Lista përmbyllëse"
                .Groups.Item(1).Items.Item(4).Text = "Ndrim Subjekti"

                .Groups.Item(2).Text = "RROGA"
                .Groups.Item(2).Items.Item(0).Text = "Të dhënat për muajin"
                .Groups.Item(2).Items.Item(1).Text = "Përllogaritja e rrogës"
                .Groups.Item(2).Items.Item(2).Text = "Të punësuarit"
                .Groups.Item(2).Items.Item(3).Text = "Ndërmarjet"
                .Groups.Item(2).Items.Item(4).Text = "Ndrim Subjekti"

                .Groups.Item(3).Text = "PARAMETRAT"
                .Groups.Item(3).Items.Item(0).Text = "Të dhënat për Ndërmarjen"
                .Groups.Item(3).Items.Item(1).Text = "Ndrim Subjekti"
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"

            End With

        ElseIf gj = "tr" Then

            ' The tr branch keeps the same index layout as mk and sq for all three panels.
            With Me.LBMat
                .Groups.Item(0).Text = "Maddi"
                .Groups.Item(0).Items.Item(0).Text = "K A S A"
                .Groups.Item(0).Items.Item(1).Text = "Ticaret giriş belgesi"
                .Groups.Item(0).Items.Item(2).Text = "Fatura"
                .Groups.Item(0).Items.Item(3).Text = "Sevk"
                .Groups.Item(0).Items.Item(4).Text = "Alıcılardan dönüş"
                .Groups.Item(0).Items.Item(5).Text = "Döviz giriş belgesi"
                .Groups.Item(1).Text = "Рапорти"
                .Groups.Item(1).Items.Item(0).Text = "Ticaret kitabı (ET)"
                .Groups.Item(1).Items.Item(1).Text = "Stok"
                .Groups.Item(1).Items.Item(2).Text = "Günlük rapor"
                .Groups.Item(1).Items.Item(3).Text = "Ürün tutarı"
                .Groups.Item(1).Items.Item(4).Text = "Tutar"
                .Groups.Item(2).Text = "Fiskal"
                .Groups.Item(2).Items.Item(0).Text = "Günlük, hacizsiz"
                .Groups.Item(2).Items.Item(1).Text = "Resmi Para Girişi"
                .Groups.Item(2).Items.Item(2).Text = "Kısa rapor"
                .Groups.Item(2).Items.Item(3).Text = "Detaylı rapor"
                .Groups.Item(2).Items.Item(4).Text = "Günlük kapanış"
                .Groups.Item(3).Text = "Ayarlar"
                .Groups.Item(3).Items.Item(0).Text = "Şirket bilgileri"
                .Groups.Item(3).Items.Item(1).Text = "Şirket değişikliği"
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"

            End With

            With Me.LBRest
                .Groups.Item(0).Text = "Fiskal"
                .Groups.Item(0).Items.Item(0).Text = "Günlük, hacizsiz"
                .Groups.Item(0).Items.Item(1).Text = "Resmi Para Girişi"
                .Groups.Item(0).Items.Item(2).Text = "Kısa rapor"
                .Groups.Item(0).Items.Item(3).Text = "Detaylı rapor"
                .Groups.Item(0).Items.Item(4).Text = "Günlük kapanış"
                .Groups.Item(1).Text = "Ayarlar"
                .Groups.Item(1).Items.Item(0).Text = "Şirket bilgileri"
                .Groups.Item(1).Items.Item(1).Text = "Şirket değişikliği"
                .Groups.Item(1).Items.Item(2).Text = "Update"
                .Groups.Item(1).Items.Item(3).Text = "Teamviewer"

            End With

            With Me.LBFin


                .Groups.Item(0).Text = "МАТЕРИЈАЛНО"
                .Groups.Item(0).Items.Item(0).Text = "ПЛТ - Калкулации"
                .Groups.Item(0).Items.Item(1).Text = "Девизни Калкулации"
                .Groups.Item(0).Items.Item(2).Text = "Приемници"
                .Groups.Item(0).Items.Item(3).Text = "Влезни Трошоци"
                .Groups.Item(0).Items.Item(4).Text = "Излезни Фактури"
                .Groups.Item(0).Items.Item(5).Text = "Промена на Субјект"

                .Groups.Item(1).Text = "ФИНАНСИСКО"
                .Groups.Item(1).Items.Item(0).Text = "Нов Налог"
                .Groups.Item(1).Items.Item(1).Text = "Исправка на налог"
                .Groups.Item(1).Items.Item(2).Text = "Салдо Конто"
                .Groups.Item(1).Items.Item(3).Text = "Заклучен лист"
                .Groups.Item(1).Items.Item(4).Text = "Промена на Субјект"

                .Groups.Item(2).Text = "ПЛАТА"
                .Groups.Item(2).Items.Item(0).Text = "Податоци за Месец"
                .Groups.Item(2).Items.Item(1).Text = "Пресметка на Плата"
                .Groups.Item(2).Items.Item(2).Text = "Вработени"
                .Groups.Item(2).Items.Item(3).Text = "Субјекти"
                .Groups.Item(2).Items.Item(4).Text = "Промена на Субјект"

                .Groups.Item(3).Text = "ПАРАМЕТРИ"
                .Groups.Item(3).Items.Item(0).Text = "Податоци за Субјектот"
                .Groups.Item(3).Items.Item(1).Text = "Промена на Субјект"
                .Groups.Item(3).Items.Item(2).Text = "Update"
                .Groups.Item(3).Items.Item(3).Text = "Teamviewer"


            End With

        End If

    End Sub


    ''' <summary>
    ''' Each ribbon handler creates a new dialog on every click and shows it modally with
    ''' ShowDialog. The main form is blocked until the dialog closes, and the instance is held only
    ''' in a local variable.
    ''' </summary>
    Private Sub RadButtonElement122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement122.Click

        Dim dlg As New Plt_Buxhet_Kat_Koef
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement124.Click

        Dim dlg As New MatEX_Promet_Par
        ' These properties are assigned before ShowDialog, so they are already set when the
        ' dialog's Load event runs.
        dlg.Par_LlojForme = "МАТ"
        ' Hiding cmb_Nacin and clearing its TabStop removes it from both view and keyboard
        ' navigation. UltraLabel2 is hidden along with it.
        dlg.cmb_Nacin.TabStop = False
        dlg.cmb_Nacin.Visible = False
        dlg.UltraLabel2.Visible = False
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement112.Click

        Dim dlg As New MatEX_Izlezna_Popratnica_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement125.Click

        Dim dlg As New plt_Presmetka_Par()
        ' Passes "D" through Par_subjekt before the dialog opens. Other callers of
        ' plt_Presmetka_Par may pass other values.
        dlg.Par_subjekt = "D"
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement126.Click

        Dim dlg As New Mat_Kat_Kupuvac
        ' Opens the Mat_Kat_Kupuvac catalogue with Par_llojForme set to "SubAnal".
        dlg.Par_llojForme = "SubAnal"
        dlg.ShowDialog()

    End Sub


    Private Sub RadButtonElement128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement128.Click

        ' Holding Ctrl while clicking always opens MatEX__Priemnici_Browse, whatever the program
        ' type. For example, with Prg_llojProgrami "KNIG", a click with Ctrl opens the MatEX form
        ' and a plain click opens Mat_Vlezni_Priemnici_Browse.
        If My.Computer.Keyboard.CtrlKeyDown Then

            Dim dlg As New MatEX__Priemnici_Browse
            dlg.ShowDialog()

        Else

            ' Without Ctrl, only the KNIG program type gets Mat_Vlezni_Priemnici_Browse; every
            ' other type falls through to the MatEX form.
            If My.Settings.Prg_llojProgrami = "KNIG" Then

                Dim dlg As New Mat_Vlezni_Priemnici_Browse
                dlg.ShowDialog()

            Else

                Dim dlg As New MatEX__Priemnici_Browse
                dlg.ShowDialog()

            End If

        End If

    End Sub


    Private Sub RadButtonElement129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement129.Click

        Dim dlg As New MatEX__Proizvod_Presm_Browse
        ' The same browse form is also opened by RadButtonElement141 with "Kolicina".
        ' Par_llojformeProiz is the only difference between the two buttons.
        dlg.Par_llojformeProiz = "Normativ"
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement127.Click

        Dim dlg As New MatEX__Povrat_Kupuvaci_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement130.Click

        Dim dlg As New MatEX_DeviznaFakturi_Browse
        dlg.ShowDialog()

    End Sub


    Private Sub RadButtonElement133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement133.Click

        Dim dlg As New MatEX__Tovarni_List_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement134.Click

        Dim dlg As New MatEX__Torvarni_Transporteri
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement5.Click

        Dim dlg As New Mat_Kat_Dobavuvac
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement42.Click

        Dim dlg As New MatEX_Fiscal_DataOra
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim dlg As New Par_Import_Old_Plata
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement140_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement140.Click

        Dim dlg As New Plt_Buxhet_Odbitoci_Browse
        dlg.Lloj_Forme = ""
        ' Lloj_Firma receives the active firm stored in My.Settings.Prg_SystemAktivFirma at the
        ' moment of the click.
        dlg.Lloj_Firma = My.Settings.Prg_SystemAktivFirma
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement141.Click

        Dim dlg As New MatEX__Proizvod_Presm_Browse
        ' Same browse form as RadButtonElement129, opened with "Kolicina" instead of "Normativ".
        dlg.Par_llojformeProiz = "Kolicina"
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement142.Click

        Dim dlg As New Mat_trebuvanje_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement143.Click

        Dim dlg As New MatEX_PrenosOnline_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement136.Click

        Dim dlg As New MatEX_Financii_Blagajna_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement137.Click

        Dim dlg As New MatEX_Financii_ZSmetka_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement138.Click

        Dim dlg As New MatEX_Financii_Kupuvaci_Browse
        ' Show is modeless, unlike the other handlers. The handler returns at once, the main form
        ' stays usable, and each further click opens another window.
        dlg.Show()

    End Sub

    Private Sub RadButtonElement139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement139.Click

        Dim dlg As New MatEX_Financii_Dobavuvaci_Browse
        dlg.ShowDialog()

    End Sub


    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)

    End Sub


    Private Sub RadButtonElement145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement145.Click

        Dim dlg As New Mat_EX_Mesecna_Faktura_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement147.Click

        Dim dlg As New Fin_Kat_OsnSred
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement148.Click

        Dim dlg As New Mat_Kat_Komercialist
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement150.Click

        Dim dlg As New Par_WebAccess
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement35.Click

        Dim dlg As New Mat_EX_Kontrolen_Popis_Browse
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement149.Click

    End Sub

    Private Sub RadButtonElement151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement151.Click

        ' RadButtonElement27 opens this same dialog.
        Dim dlg As New plt_EPDD_Par_Firma
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement27.Click

        Dim dlg As New plt_EPDD_Par_Firma
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement28.Click

        Dim dlg As New par_Export_Import
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement58.Click

        Dim dlg As New Plt_PDDGI_Par
        dlg.ShowDialog()

    End Sub

    Private Sub RadButtonElement95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement95.Click

        Dim dlg As New MatEX_Prodazba_Raboten_Nalog_Browse
        dlg.ShowDialog()

    End Sub

    ''' <summary>
    ''' Rebuilds RLV2 from every row of prg_memo. MemoPlus, MemoMinus and the refresh timer call it
    ''' after their own work. The list is cleared first, so an empty table or a failed query leaves
    ''' RLV2 empty rather than showing stale memos.
    ''' </summary>
    Public Sub Mbush_Memo()

        RLV2.Items.Clear()

        Dim i As Integer
        ' Rows come back with the highest memo_ID first, so the list shows memos in descending key
        ' order.
        Dim sSQL As String = " SELECT memo_ID, memo_memo FROM prg_memo ORDER BY prg_memo.memo_ID DESC ;"

        Dim dtPar As New DataTable

        Try
            ' This choice of connection string must match the one in MemoPlus and MemoMinus. If it
            ' did not, the list would read from a different database than the one those handlers
            ' write to. With Option Compare Text, "dicx" also matches here.
            If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "RES" Then

                Using conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()

                Dim cmd As New MySqlCommand

                dtPar.Clear()
                Dim da As New MySqlDataAdapter(sSQL, conn)
                da.Fill(dtPar)
                conn.Close()
                End Using

            Else

                Using cn As New MySqlConnection(konstr)
                cn.Open()
                Dim cmd As New MySqlCommand

                dtPar.Clear()
                Dim da As New MySqlDataAdapter(sSQL, cn)
                da.Fill(dtPar)
                cn.Close()
                End Using

            End If
        Catch ex As Exception
            ' The full exception text is shown in a message box. Execution then continues to the
            ' row check below with whatever rows dtPar received.
            MsgBox(ex.ToString)
        End Try

        ' ItemSize is set only when there is at least one row. With no rows, the list is left
        ' cleared and unchanged otherwise.
        If dtPar.Rows.Count > 0 Then

            With RLV2
                ' Each memo gets a fixed slot 340 pixels wide and 50 high, with its text anchored
                ' to the top left on the line below.
                .ItemSize = New Size(340, 50)
            End With

            ' Items.Item(i) refers to the item just added only because the list was cleared at the
            ' start, so list index i matches row i. For example, rows with memo_ID 7, 5 and 2
            ' become items 0, 1 and 2 with keys "7", "5" and "2".
            For i = 0 To dtPar.Rows.Count - 1
                RLV2.Items.Add(dtPar.Rows(i).Item(1).ToString)
                ' The key holds the row's memo_ID as text. RLV2_MouseClick copies it into
                ' _RLVIndex, and MemoMinus deletes by that value.
                RLV2.Items.Item(i).Key = dtPar.Rows(i).Item(0).ToString
                RLV2.Items.Item(i).TextAlignment = ContentAlignment.TopLeft
            Next

        End If

    End Sub


    ''' <summary>
    ''' Asks the user for a memo text in a captioned input dialog, inserts it into prg_memo, and
    ''' reloads the list so the new row appears with its key.
    ''' </summary>
    Private Sub MemoPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoPlus.Click
        Dim Memo As String = ""

        Dim dlg As New Par_Input_Custom
        Dim lbl1 As String
        Dim inputText As String

        ' Prompt captions are chosen by language code. Any code other than mk, sq or tr uses the
        ' same captions as mk.
        If _gjuha() = "mk" Then
            lbl1 = "МЕМО"
            inputText = "Внесете мемо"


        ElseIf _gjuha() = "sq" Then
            lbl1 = "MEMO"
            inputText = "Girmek memo"

        ElseIf _gjuha() = "tr" Then
            lbl1 = "MEMO"
            inputText = "Vendosni memo"

        Else
            lbl1 = "МЕМО"
            inputText = "Внесете мемо"

        End If

        ' Cancel returns before any database work. On any other result, Memo is inserted exactly
        ' as the dialog left it, with no length or content check here.
        If dlg.ShowDialog(lbl1, inputText, _
                                  "", Memo, False) = Windows.Forms.DialogResult.Cancel Then Return


        ' Any exception from the insert or the following reload is shown to the user.
        Try

            ' DIC, DICX and RES insert through DBConnStr, where Mbush_Memo reads them; every other
            ' program type goes through konstr. memo_ID is not supplied, so its value comes from the
            ' prg_memo column definition.
            If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "RES" Then
                Using con As New MySqlConnection(My.Settings.DBConnStr)
                Dim cmd As New MySqlCommand
                Dim sSQL As String = "INSERT INTO prg_memo ( memo_memo  )  VALUES ( @memo_memo  ); "

                con.Open()
                With cmd
                    .CommandText = sSQL
                    .Connection = con
                    .Parameters.AddWithValue("@memo_memo", Memo)
                    .ExecuteNonQuery()
                End With
                con.Close()
                End Using
            Else
                Using cn As New MySqlConnection(konstr)
                Dim cmd As New MySqlCommand

                Dim sSQL As String = "INSERT INTO prg_memo ( memo_memo  )  VALUES ( @memo_memo  ); "

                cn.Open()
                With cmd
                    .CommandText = sSQL
                    .Connection = cn
                    .Parameters.AddWithValue("@memo_memo", Memo)
                    .ExecuteNonQuery()
                End With
                cn.Close()
                End Using

            End If


            ' Reloading inside the Try lets the new memo show up with its generated memo_ID key,
            ' which it needs before it can be selected and deleted. A failure here is reported by
            ' the same Catch as the insert.
            Mbush_Memo()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Records which memo the user left-clicked so that MemoMinus knows which row to delete. Other
    ''' mouse buttons are ignored.
    ''' </summary>
    Private Sub RLV2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RLV2.MouseClick

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' TryCast yields Nothing when the element under the pointer is not itself a
            ' BaseListViewVisualItem, such as an empty area of the list. In that case the previous
            ' _RLVIndex is kept.
            Dim itemUnderPoint = TryCast(Me.RLV2.ElementTree.GetElementAtPoint(e.Location), BaseListViewVisualItem)
            If (itemUnderPoint IsNot Nothing) Then

                ' The visual item's Data is the list's data item. Selecting it makes
                ' SelectedItem.Key on the next line the clicked memo's memo_ID text.
                Me.RLV2.SelectedItem = itemUnderPoint.Data
                _RLVIndex = RLV2.SelectedItem.Key

            End If

        End If

    End Sub

    ''' <summary>
    ''' Deletes the memo whose key was last stored in _RLVIndex, then reloads. A value of 0 counts
    ''' as no selection, so a click with nothing chosen does nothing.
    ''' </summary>
    Private Sub MemoMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoMinus.Click

        ' Example: clicking the memo with key "7" sets _RLVIndex to 7, this check passes, and the
        ' row with memo_ID 7 is deleted. A memo whose memo_ID is 0 cannot be removed through this
        ' path.
        If _RLVIndex <> 0 Then
            Try
                ' DICX, DIC and RES write through DBConnStr here, where Mbush_Memo reads them; every
                ' other program type goes through konstr.
                If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "RES" Then
                    Using con As New MySqlConnection(My.Settings.DBConnStr)

                    Dim cmd As New MySqlCommand

                    Dim sSQL As String = "DELETE FROM prg_memo WHERE memo_ID=@memo_ID; "

                    con.Open()
                    With cmd
                        .CommandText = sSQL
                        .Connection = con
                        .Parameters.AddWithValue("@memo_ID", _RLVIndex)
                        .ExecuteNonQuery()
                    End With

                    con.Close()
                    End Using

                    ' Resetting to 0 after a successful delete means a second click does nothing
                    ' until another memo is clicked. If ExecuteNonQuery throws, this line is
                    ' skipped and _RLVIndex keeps its value.
                    _RLVIndex = 0

                Else
                    Using cn As New MySqlConnection(konstr)
                    Dim cmd As New MySqlCommand
                    Dim sSQL As String = "DELETE FROM prg_memo WHERE memo_ID=@memo_ID; "

                    cn.Open()
                    With cmd
                        .CommandText = sSQL
                        .Connection = cn
                        .Parameters.AddWithValue("@memo_ID", _RLVIndex)
                        .ExecuteNonQuery()
                    End With
                    cn.Close()
                    End Using

                    ' Same reset as in the other branch, so both connection paths leave _RLVIndex
                    ' at 0 after a delete.
                    _RLVIndex = 0

                End If


                ' The reload clears RLV2, so the deleted memo disappears from view and no item
                ' stays selected.
                Mbush_Memo()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If

    End Sub

    Private Sub RadButtonElement96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement96.Click

        ' KNIG opens Mat_Vlezni_Trosoci_Browse; every other program type opens MatEX_Naracka from
        ' the same button.
        If My.Settings.Prg_llojProgrami = "KNIG" Then

            Dim dlg As New Mat_Vlezni_Trosoci_Browse
            dlg.ShowDialog()
        Else
            Dim dlg As New MatEX_Naracka
            dlg.ShowDialog()

        End If

    End Sub

    ''' <summary>
    ''' Keeps RLV2 in step with changes to prg_memo made outside this form.
    ''' </summary>
    Private Sub timer_memo_refresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_memo_refresh.Tick

        ' The reload runs only when _kontrolo_Server_Work returns True; otherwise the list keeps
        ' its current items. A reload clears the list but not _RLVIndex, so MemoMinus can still
        ' delete the memo clicked before the refresh.
        If _kontrolo_Server_Work() Then
            Mbush_Memo()
        End If

    End Sub

    ''' <summary>
    ''' Opens the same browse form as RadButtonElement35.
    ''' </summary>
    Private Sub RadButtonElement2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement2.Click
        Dim dlg As New Mat_EX_Kontrolen_Popis_Browse
        dlg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the Mat_Kat_VidDok catalogue modally, like the other ribbon handlers.
    ''' </summary>
    Private Sub RadButtonElement8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement8.Click
        Dim dlg As New Mat_Kat_VidDok
        dlg.ShowDialog()
    End Sub
End Class
