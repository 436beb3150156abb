' Saves the rows of the grid DG as a document of type "663102", then resets the form for the next
' entry. All three save routines follow the same order. They get the date, document number and
' FID, write each non-empty row through incizo_DB, and post the amount through incizo_Promet_Out.
' They then reset the customer fields, show the next document number and clear the grid. They
' differ in the posting code ("D", "G" or "K"), whose customer is used and which status panel is
' refreshed. Option Compare Text makes string comparisons such as Nacin_Print = "IF" and the
' _gjuha() checks case-insensitive.
Option Compare Text

Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_nrllog As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_nrarkes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    ''' <summary>
    ''' Receives the total of the document just saved, copied from t_gjithsejt before any reset.
    ''' </summary>
    Friend WithEvents t_prethodna As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_rabat_komplet As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_KlientEmri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_rabat_Vkupno As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Passed to every row write and every posting, and set back to 1 at the end of each of the
    ''' three save routines, so a value set for one document does not carry into the next.
    ''' </summary>
    Dim Klient_IDja As Int32

    ''' <summary>
    ''' Posts with code "D" and takes the customer from the Kupuvac argument rather than from
    ''' txt_KlientID. Unlike F5 and F8, it makes no PRG_Incizo_Mat_Knig_ETU call.
    ''' </summary>
    Sub F9_Snimi(ByVal Kupuvac As String)
        If Kontrollo() = False Then
            MsgBox("ka gabim")
        End If

        Dim DataDok As Date = Now
        ' Krijo numër dokumenti Malli
        Dim NRDok_Malli As Integer
        ' Uses 1 as the second argument, where F5 and F8 use 0. The number shown on the form
        ' afterwards is always requested with 0.
        NRDok_Malli = Krijo_BrojDok("663102", 1, Me.t_nrarkes.Text)
        ' A single FID is shared by all row writes and the posting of this document, which ties
        ' them together.
        Dim FID As String = Krijo_FID()
        ' Shkruaj Mallin në DB
        ' Inserto artikujt e zgjedhur në bazë të dhënash
        If DG.Rows.Count > 0 Then
            Dim j As Integer = 0
            For j = 0 To DG.Rows.Count - 1
                ' Nëse gjendem në rresht bosh atëherë kaloj në tjetrin

                If IsDBNull(DG.Item(1, j).Value) OrElse DG.Item(1, j).Value = Nothing Then
                    ' Rows whose column 1 is DBNull or Nothing, such as a blank entry row, are
                    ' left out of both the row writes and nothing else depends on them.
                    Continue For
                End If

                ' Column 5 is treated as the gross line amount, column 3 as the divisor for
                ' per-unit values and column 6 as a percentage. For example, 118, 2 and 18 give
                ' 118/2/1.18 = 50, 118/2 = 59, 118/1.18 = 100 and 118, in that order. Column 3
                ' must be nonzero. The constant after column 6 is 1 here and 0 in F5 and F8.
                Call incizo_DB(Me.t_ProdMesto.Text, Kupuvac, "663102", My.Settings.Firma_Arka, Me.DG.Item(17, j).Value, NRDok_Malli, DataDok, _
                               DG.Item(0, j).Value, DG.Item(12, j).Value, DG.Item(2, j).Value, DG.Item(10, j).Value, DG.Item(3, j).Value, _
                               DG.Item(5, j).Value / DG.Item(3, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value / DG.Item(3, j).Value, DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value, DG.Item(8, j).Value, _
                               DG.Item(6, j).Value, 1, DataDok, 0, DG.Item(9, j).Value, 0, DG.Item(14, j).Value, DG.Item(15, j).Value, FID, Klient_IDja, NotNull(DG.Item(19, j).Value, ""))
            Next j

            ' Shkruaj qarkullimin në llogarinë e arkës
            Call incizo_Promet_Out("663102", Me.t_ProdMesto.Text, Kupuvac, "D", DataDok, NRDok_Malli, "Благајна / Arka    " & My.Settings.Firma_Arka, "P", 0, Me.t_gjithsejt.Value, FID, My.Settings.App_user_id, Now, Klient_IDja)
        End If
        ' The posting for the whole document uses t_gjithsejt, not a sum of the grid rows, so that
        ' total must already match the grid before saving.
        Klient_IDja = 1
        ' Shfaq në formë Nr të ardhshëm të dokumentit
        Me.t_nrllog.Text = Krijo_BrojDok("663102", 0, Me.t_nrarkes.Text)
        Me.t_prethodna.Value = Me.t_gjithsejt.Value
        ' When Prg_Kasa_0 is 1 the total is cleared. Otherwise the last total stays on screen
        ' until the next entry changes it.
        If My.Settings.Prg_Kasa_0 = 1 Then Me.t_gjithsejt.Value = 0
        Me.t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        ' Azhornimi i panelit në StatusBar
        CType(UltraStatusBar1.Panels(2), Infragistics.Win.UltraWinStatusBar.UltraStatusPanel).Text = Now.Year.ToString & mbush_VetemSave(Me.t_ProdMesto.Text) & Now.Day
        Me.txt_KlientEmri.Text = ""
        ' Puts back the default customer ID. F5 and F8 read this field as the customer for the
        ' next save.
        Me.txt_KlientID.Text = "120999"
        Me.txt_rabat_Vkupno.Value = 0
        ' Pastro DG
        Me.t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        Me.t_rabat_komplet.Value = 0
        'fokuso te Barkodi
        DG.Select()
        DG.Focus()
        ' Rows(0) must still exist after Rows.Clear, so the grid has to keep a blank entry row.
        ' Otherwise this line fails.
        DG.CurrentCell = DG.Rows(0).Cells(1)
        Call _Fshi_temp()
    End Sub

    Function Kontrollo() As Boolean
        Dim OK_Gjithcka As Boolean = True

        Return OK_Gjithcka

    End Function

    ''' <summary>
    ''' Posts with code "G" and takes the customer from txt_KlientID. If Kontrollo fails, it shows a
    ''' message in the language from _gjuha(), falling back to the "mk" text, and stops before
    ''' anything is written.
    ''' </summary>
    Sub F5_Snimi()
        If Kontrollo() = False Then
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If

        Dim DataDok As Date = Now
        ' Krijo numër dokumenti Malli
        Dim NRDok_Malli As Integer
        ' The document number is taken before the loop so that every row and the posting share it.
        NRDok_Malli = Krijo_BrojDok("663102", 0, Me.t_nrarkes.Text)
        Dim FID As String = Krijo_FID()
        ' Shkruaj Mallin në DB
        ' Inserto artikujt e zgjedhur në bazë të dhënash
        If DG.Rows.Count > 0 Then
            Dim j As Integer = 0
            For j = 0 To DG.Rows.Count - 1
                ' Nëse gjendem në rresht bosh atëherë kaloj në tjetrin

                If IsDBNull(DG.Item(1, j).Value) OrElse DG.Item(1, j).Value = Nothing Then
                    Continue For
                End If
                ' Rows whose column 8 is 1 get an extra entry split into net, tax and gross. For
                ' example, 118 at 18 gives 118/1.18 = 100 net, 118 - 100 = 18 tax and 118 gross.
                If DG.Item(8, j).Value = 1 Then
                    PRG_Incizo_Mat_Knig_ETU(Me.t_ProdMesto.Text, DataDok, "663102", NRDok_Malli, "Kasa: " & NRDok_Malli, DataDok, 0, 0, 0, Me.DG.Item(2, j).Value, Me.DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1), Me.DG.Item(5, j).Value - (Me.DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1)), Me.DG.Item(5, j).Value, FID, 1)
                End If
                Call incizo_DB(Me.t_ProdMesto.Text, txt_KlientID.Text, "663102", My.Settings.Firma_Arka, Me.DG.Item(17, j).Value, NRDok_Malli, DataDok, _
                               DG.Item(0, j).Value, DG.Item(12, j).Value, DG.Item(2, j).Value, DG.Item(10, j).Value, DG.Item(3, j).Value, _
                               DG.Item(5, j).Value / DG.Item(3, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value / DG.Item(3, j).Value, DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value, DG.Item(8, j).Value, _
                               DG.Item(6, j).Value, 0, DataDok, 0, DG.Item(9, j).Value, 0, DG.Item(14, j).Value, DG.Item(15, j).Value, FID, Klient_IDja, NotNull(DG.Item(19, j).Value, ""))
            Next j

            ' Shkruaj qarkullimin në llogarinë e arkës
            If Nacin_Print = "IF" Then
                ' In "IF" mode the posting goes to the Nacin_Print_KontoKup account under
                ' Nacin_Print_IspratnicaBr and Nacin_Print_Fid. The rows above still carry this
                ' routine's own number and FID.
                Call incizo_Promet_Out("663102", Me.t_ProdMesto.Text, Nacin_Print_KontoKup, "G", DataDok, Nacin_Print_IspratnicaBr, "Благајна Ис./ Arka Fl.   " & My.Settings.Firma_Arka, "P", 0, Me.t_gjithsejt.Value, Nacin_Print_Fid, My.Settings.App_user_id, Now, Klient_IDja)

            Else
                ' In every other mode the posting uses the customer, number and FID of this
                ' document.
                Call incizo_Promet_Out("663102", Me.t_ProdMesto.Text, Me.txt_KlientID.Text, "G", DataDok, NRDok_Malli, "Благајна / Arka    " & My.Settings.Firma_Arka, "P", 0, Me.t_gjithsejt.Value, FID, My.Settings.App_user_id, Now, Klient_IDja)

            End If
        End If
        Klient_IDja = 1
        ' Shfaq në formë Nr të ardhshëm të dokumentit
        Me.t_nrllog.Text = Krijo_BrojDok("663102", 0, Me.t_nrarkes.Text)
        Me.t_prethodna.Value = Me.t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then Me.t_gjithsejt.Value = 0
        Me.t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        ' Azhornimi i panelit në StatusBar
        CType(UltraStatusBar1.Panels(4), Infragistics.Win.UltraWinStatusBar.UltraStatusPanel).Text = Now.Year.ToString & mbush_VetemFisk(Me.t_ProdMesto.Text) & Now.Day
        Me.txt_KlientEmri.Text = ""
        Me.txt_KlientID.Text = "120999"
        Me.txt_rabat_Vkupno.Value = 0
        ' Pastro DG
        Me.t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        Me.t_rabat_komplet.Value = 0
        ' Only F5 hides and clears the customer picker controls. F9 and F8 leave them as they are.
        lbl_kupuvac.Visible = False
        Me.cmb_Kupuvac.Value = Nothing
        cmb_Kupuvac.Visible = False
        Me.btn_Kupuvac.Visible = False

        'fokuso te Barkodi
        DG.Select()
        DG.Focus()
        DG.CurrentCell = DG.Rows(0).Cells(1)
        Call _Fshi_temp()
    End Sub

    ''' <summary>
    ''' Splits the payment into two postings. cc_vlera always goes in with code "K", and pare_vlera
    ''' adds a "G" posting only when it is above zero. Neither posting reads t_gjithsejt, so the two
    ''' arguments carry the amounts.
    ''' </summary>
    Sub F8_Snimi(ByVal cc_vlera As Double, ByVal pare_vlera As Double)
        If Kontrollo() = False Then
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            Exit Sub
        End If

        Dim DataDok As Date = Now
        ' Krijo numër dokumenti Malli
        Dim NRDok_Malli As Integer
        NRDok_Malli = Krijo_BrojDok("663102", 0, Me.t_nrarkes.Text)
        Dim FID As String = Krijo_FID()
        ' Shkruaj Mallin në DB
        ' Inserto artikujt e zgjedhur në bazë të dhënash
        If DG.Rows.Count > 0 Then
            Dim j As Integer = 0
            For j = 0 To DG.Rows.Count - 1
                ' Nëse gjendem në rresht bosh atëherë kaloj në tjetrin

                If IsDBNull(DG.Item(1, j).Value) OrElse DG.Item(1, j).Value = Nothing Then
                    Continue For
                End If
                If DG.Item(8, j).Value = 1 Then
                    PRG_Incizo_Mat_Knig_ETU(Me.t_ProdMesto.Text, DataDok, "663102", NRDok_Malli, "Kasa: " & NRDok_Malli, DataDok, 0, 0, 0, Me.DG.Item(2, j).Value, Me.DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1), Me.DG.Item(5, j).Value - (Me.DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1)), Me.DG.Item(5, j).Value, FID, 1)
                End If
                Call incizo_DB(Me.t_ProdMesto.Text, txt_KlientID.Text, "663102", My.Settings.Firma_Arka, Me.DG.Item(17, j).Value, NRDok_Malli, DataDok, _
                               DG.Item(0, j).Value, DG.Item(12, j).Value, DG.Item(2, j).Value, DG.Item(10, j).Value, DG.Item(3, j).Value, _
                               DG.Item(5, j).Value / DG.Item(3, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value / DG.Item(3, j).Value, DG.Item(5, j).Value / ((DG.Item(6, j).Value / 100) + 1), DG.Item(5, j).Value, DG.Item(8, j).Value, _
                               DG.Item(6, j).Value, 0, DataDok, 0, DG.Item(9, j).Value, 0, DG.Item(14, j).Value, DG.Item(15, j).Value, FID, Klient_IDja, NotNull(DG.Item(19, j).Value, ""))
            Next j

            ' Shkruaj qarkullimin në llogarinë e arkës
            Call incizo_Promet_Out("663102", Me.t_ProdMesto.Text, txt_KlientID.Text, "K", DataDok, NRDok_Malli, "Благајна / Arka    " & My.Settings.Firma_Arka, "P", 0, cc_vlera, FID, My.Settings.App_user_id, Now, Klient_IDja)
            ' A zero or negative pare_vlera writes no "G" entry, so a payment made wholly with "K"
            ' leaves a single posting.
            If pare_vlera > 0 Then
                Call incizo_Promet_Out("663102", Me.t_ProdMesto.Text, txt_KlientID.Text, "G", DataDok, NRDok_Malli, "Благајна / Arka    " & My.Settings.Firma_Arka, "P", 0, pare_vlera, FID, My.Settings.App_user_id, Now, Klient_IDja)
            End If
        End If
        Klient_IDja = 1
        ' Shfaq në formë Nr të ardhshëm të dokumentit
        Me.t_nrllog.Text = Krijo_BrojDok("663102", 0, Me.t_nrarkes.Text)
        Me.t_prethodna.Value = Me.t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then Me.t_gjithsejt.Value = 0
        Me.t_gjithsejt.Appearance.ForeColor = Color.DarkRed
        ' Azhornimi i panelit në StatusBar
        CType(UltraStatusBar1.Panels(4), Infragistics.Win.UltraWinStatusBar.UltraStatusPanel).Text = Now.Year.ToString & mbush_VetemFisk(Me.t_ProdMesto.Text) & Now.Day
        Me.txt_KlientEmri.Text = ""
        Me.txt_KlientID.Text = "120999"
        Me.txt_rabat_Vkupno.Value = 0
        ' Pastro DG
        Me.t_rabat_komplet.Value = 0
        DG.Rows.Clear()
        Me.t_rabat_komplet.Value = 0
        'fokuso te Barkodi
        DG.Select()
        DG.Focus()
        DG.CurrentCell = DG.Rows(0).Cells(1)

        ' Called last in all three routines, after the grid and customer fields have been reset.
        Call _Fshi_temp()

    End Sub

End Class
