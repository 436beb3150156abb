' Handles clicks on the main ribbon form's buttons for the financial, material and payroll
' modules. Each handler creates a fresh instance of the matching form and displays it. Most use
' ShowDialog, which blocks the ribbon until that form closes. A few use Show and return at once,
' so repeated clicks open several independent windows. Two handlers chain steps: one runs the
' company-change routine and then calls lexodb, the other shows a restricted closing-sheet dialog
' followed by a year-transfer form, and one handler starts an external executable and closes this
' form.
Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

#Region " Moduli Financovo "

    ''' <summary>
    ''' Each click builds a new form instance, so this class keeps nothing from an earlier opening
    ''' of the same form.
    ''' </summary>
    Private Sub RadButtonElement76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement76.Click
        Dim Fin_KontenPlan_Sint As New Jalvelix.Fin_KontenPlan_Sint
        Fin_KontenPlan_Sint.ShowDialog()
    End Sub

    Private Sub RadButtonElement10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement10.Click
        Dim Fin_KontenPlan_Anal As New Jalvelix.Fin_KontenPlan_Anal
        Fin_KontenPlan_Anal.ShowDialog()
    End Sub

    Private Sub RadButtonElement77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement77.Click
        Dim Fin_KontenPlan_Klasa As New Jalvelix.Fin_KontenPlan_Klasa
        Fin_KontenPlan_Klasa.ShowDialog()
    End Sub

    Private Sub RadButtonElement78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement78.Click
        Dim Tip_Nalog As New Jalvelix.Fin_Tip_Nalog
        Tip_Nalog.ShowDialog()
    End Sub


    Private Sub RadButtonElement44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement44.Click
        Dim Fin_NewLook_Nov_Par As New Jalvelix.Fin_NewLook_Nov_Par
        Fin_NewLook_Nov_Par.ShowDialog()
    End Sub

    Private Sub RadButtonElement45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement45.Click
        Dim Fin_NewLook_ispravka_par As New Jalvelix.Fin_NewLook_ispravka_par
        Fin_NewLook_ispravka_par.ShowDialog()
    End Sub


    ''' <summary>
    ''' The local variable carries a Fin_ name, but the form actually shown is
    ''' Saldo_NewLook_Konti_par.
    ''' </summary>
    Private Sub RadButtonElement49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement49.Click
        Dim Fin_NewLook_Konti_par As New Jalvelix.Saldo_NewLook_Konti_par
        Fin_NewLook_Konti_par.ShowDialog()
    End Sub

    Private Sub RadButtonElement54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement54.Click
        Dim Fin_Preneseni_salda_Stavki As New Jalvelix.Fin_Preneseni_salda_Stavki
        Fin_Preneseni_salda_Stavki.ShowDialog()
    End Sub

    Private Sub RadButtonElement43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement43.Click
        Dim Fin_Glavna_Kniga As New Jalvelix.Fin_Glavna_Kniga
        Fin_Glavna_Kniga.ShowDialog()
    End Sub

    Private Sub RadButtonElement46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement46.Click
        Dim Fin_NewLook_Nebalansirani_Nalozi_Browse As New Jalvelix.Fin_NewLook_Nebalansirani_Nalozi_Browse
        Fin_NewLook_Nebalansirani_Nalozi_Browse.ShowDialog()
    End Sub


    ''' <summary>
    ''' Opens Fin_Zaklucen_List_par with its controls in their default state, unlike the handler
    ''' further down that disables two of them first.
    ''' </summary>
    Private Sub RadButtonElement51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement51.Click
        Dim Zakluci_Konti As New Jalvelix.Fin_Zaklucen_List_par
        Zakluci_Konti.ShowDialog()
    End Sub

    Private Sub RadButtonElement79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement79.Click
        Dim Firma As New Jalvelix.Firma
        Firma.ShowDialog()
    End Sub

    Private Sub RadButtonElement98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement98.Click
        Dim OsnSred As New Jalvelix.Fin_Osn_sredstva
        OsnSred.ShowDialog()
    End Sub

    Private Sub RadButtonElement99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement99.Click
        Dim OsnSredPres As New Jalvelix.Fin_Osn_Presmetka_amort_Par
        OsnSredPres.ShowDialog()
    End Sub

    ''' <summary>
    ''' _Promena_Firme returns only after its dialog closes, so lexodb runs after any company
    ''' change; lexodb is still called when the setting makes _Promena_Firme skip the dialog.
    ''' </summary>
    Private Sub RadButtonElement81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement81.Click
        _Promena_Firme()
        Call lexodb()
    End Sub



    Sub _Promena_Firme()

        ' The dialog and the combo reload run only when Prg_OnLine_Server is 0; for any other
        ' value this routine does nothing.
        If My.Settings.Prg_OnLine_Server = 0 Then
            Dim Forma_Promena_Firme As New Par_Promena_Firme
            Forma_Promena_Firme.ShowDialog()
            ' Runs after ShowDialog returns, so the reload sees whatever the company-change form
            ' left behind.
            mbush_cmb_ProdaznoMesto()

        End If
    End Sub

    Private Sub RadButtonElement83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement83.Click
        Dim Forma_Program_par As New Par_Program_Par
        ' Show is modeless: the handler returns immediately and each click opens another
        ' independent window.
        Forma_Program_par.Show()
    End Sub

    Private Sub RadButtonElement50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement50.Click
        Dim Kartica_par As New Jalvelix.Fin_Kartica_Par
        ' Also modeless, so several card parameter windows can be open at the same time.
        Kartica_par.Show()
    End Sub

    Private Sub RadButtonElement55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement55.Click
        Dim Zaklucen_List_par As New Fin_Zaklucen_List_par
        ' Both controls are disabled before ShowDialog, so the user cannot change those two
        ' options in this use of the form.
        Zaklucen_List_par.opt_klasa.Enabled = False
        Zaklucen_List_par.t_subanal.Enabled = False
        Zaklucen_List_par.ShowDialog()
        ' The year-transfer form appears only after the closing-sheet dialog closes, and it
        ' appears however that dialog was closed, because its DialogResult is not checked.
        Dim Forma_Prenos_Godina As New Jalvelix.Fin_Prenos_Godina
        Forma_Prenos_Godina.ShowDialog()

    End Sub

#End Region

#Region " Moduli Matsov "

    Private Sub RadButtonElement1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Kalkulacija As New Jalvelix.Mat_Kalkulacija
        ' Opened modelessly, unlike the other material forms in this region.
        Kalkulacija.Show()
    End Sub

    Private Sub RadButtonElement3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TrLista As New Jalvelix.Mat_Vlezni_Trosoci_Browse
        TrLista.ShowDialog()

    End Sub

    Private Sub RadButtonElement7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MatPrim As New Jalvelix.Mat_Vlezni_Priemnici_Browse
        MatPrim.ShowDialog()

    End Sub
    Private Sub RadButtonElement2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MatKalDev As New Jalvelix.Vlezni_Devizni_Kal_Browse
        MatKalDev.ShowDialog()
    End Sub

    Private Sub RadButtonElement22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement22.Click
        Dim MatKalDev2 As New Jalvelix.Vlezni_Devizni_Kal_Browse
        MatKalDev2.ShowDialog()
    End Sub

    Private Sub RadButtonElement74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement74.Click
        Dim MatArt As New Jalvelix.Mat_Kat_art
        MatArt.ShowDialog()
    End Sub

    Private Sub RadButtonElement84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement84.Click
        ' The path is AppStartup with "\DownUpdate.exe" appended, and that executable starts as a
        ' separate process. If Process.Start throws, for example because the file is not there,
        ' the Close below is not reached.
        Call Process.Start(AppStartup & "\DownUpdate.exe")
        ' Closing this form happens after the updater has been launched, so the two run briefly
        ' side by side.
        Me.Close()
    End Sub

    Private Sub RadButtonElement6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement6.Click
        Dim MatKupuvac As New Jalvelix.Mat_Kat_Kupuvac
        MatKupuvac.ShowDialog()
    End Sub

    Private Sub RadButtonElement80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement80.Click
        Dim MatOrgEd As New Jalvelix.Mat_Kat_OrgEdinica
        MatOrgEd.ShowDialog()
    End Sub

    Private Sub RadButtonElement29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement29.Click
        Dim MatZal As New Jalvelix.Mat_Zal_Par
        MatZal.ShowDialog()

    End Sub

    Private Sub RadButtonElement30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement30.Click
        Dim MatMaterijalnaKartica As New Mat_Materijalna_Kartica
        MatMaterijalnaKartica.ShowDialog()

    End Sub

    Private Sub RadButtonElement11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement11.Click
        Dim MatEx_Trgovska_kniga_par As New MatEX_Trgovska_Kniga_Par
        MatEx_Trgovska_kniga_par.ShowDialog()
    End Sub

#End Region

#Region " Moduli PLATI "

    ''' <summary>
    ''' The payroll company form is shown modally, blocking the ribbon until it closes.
    ''' </summary>
    Private Sub RadButtonElement47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement47.Click
        Dim PltFirma As New Plt_Firma
        PltFirma.ShowDialog()

    End Sub

#End Region

End Class
