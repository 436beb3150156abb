' Saves the shipping document shown in this form when the F9 action runs. It stamps the whole save
' with one new GUID string, one FID and one time string, and gives the document a new number in
' the insert modes. In the "insertPOS" mode with type "663660" it then writes each qualifying DG
' grid row through two insert routines. Several shared fields (PrintFID, the Nacin_Print_* values,
' _POS_U_Shtyp_Isp_Fak) are set for the printing steps that follow. Option Compare Text makes the
' string comparisons below ignore case, so "INSERTPOS" selects the same path as "insertPOS".
Option Compare Text

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

#Region "            EVENTS        BTNBTN"
    ''' <summary>
    ''' Opens a progress window for the whole run and closes it in Finally. An exception from a row
    ''' insert still reaches the caller.
    ''' </summary>
    Public Sub Incizo_BTN_F9()


        ' UniqueIFT and UniqueFID are made once and passed to every row insert, so all rows of one
        ' save share both keys.
        Dim guid As Guid = System.Guid.NewGuid()

        Dim UniqueIFT As String = guid.ToString

        Dim UniqueFID As String = Krijo_FID()

        ' PrintFID keeps the FID after this method returns, for later printing of the same batch.
        PrintFID = UniqueFID

        ' _Time1 is read once, so every row gets the same time string, while the Now() argument in
        ' each insert is read again for every call.
        Dim _Time1 As String = Format(Now, "HH:mm:ss")

        Dim progresi As New frm_progress
        progresi.Show()
        Try
        ' The progress range runs from 0 to the grid row count.
        progresi.progress(0, DG.Rows.Count)


        'combine and  cover in to datetime

        Dim _Data As String = Format(cmb_DataOD.Value, "dd.MM.yyyy")

        Dim _Vreme As String = Format(Now, "HH:mm:ss")

        ' Joins the day picked in cmb_DataOD with the current clock time. For example, the picked
        ' day and a clock of 14:07:09 become that day at 14:07:09.
        _datatime = DateTime.ParseExact(_Data & " " & _Vreme, "dd.MM.yyyy HH:mm:ss", Nothing)

        'Fakturaa
        Dim _datavalue As Date = cmb_DataOD.Value

        Dim _vrsta_na_dok As String = ""

        Select Case Par_TipDok

            Case "663660"
                _vrsta_na_dok = " I"

            Case "000111"
                _vrsta_na_dok = " PF"

            Case "663750"
                _vrsta_na_dok = " DPF"

        End Select

        ' Only the three insert modes get a new number. Any other mode keeps the number already
        ' shown in txt_Br_Dok.
        If Par_llojForme = "insert" Or Par_llojForme = "insertPOS" Or Par_llojForme = "insertPOSFis" Then

            If Par_MultiOE = 0 Then
                ' With Par_MultiOE 0 the number also depends on the header sales account. The
                ' other branch uses only the document type and the date.
                txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_DataOD.Value, Par_MultiOE)

            Else
                txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT_MultiOE(Par_TipDok, cmb_DataOD.Value)

            End If

        End If


        Dim OpisIspr As String = ""

        ' Text longer than 95 characters is cut to its first 93. For example, 120 characters
        ' become 93, while 94 or 95 characters stay as they are.
        If txt_Opis.Text.Length > 95 Then

            OpisIspr = txt_Opis.Text.Substring(0, 93)

        Else
            OpisIspr = txt_Opis.Text
        End If

        ' The shortened text goes back into the box, so the form and both inserts use the same
        ' text.
        txt_Opis.Text = OpisIspr


        Dim PR1_AktivenKonto As String = ""
        Dim JaCheck As Byte = 0


        ' JaCheck carries the checkbox state as 1 or 0 into both insert routines, at different
        ' argument positions.
        If chk_clen32.Checked = True Then
            JaCheck = 1
        Else
            JaCheck = 0
        End If

        'Funksionet Globale
        Nacin_Print_KontoKup = txt_Kup_Konto.Text
        ' These shared print values are set before any row is written, even when no row gets
        ' saved.
        Nacin_Print_Fid = PrintFID
        Nacin_Print_IspratnicaBr = txt_Br_Dok.Value

        Select Case Par_llojForme


            ' Only this mode writes rows. After the inner Select it also sets _POS_U_Shtyp_Isp_Fak
            ' to 1, whatever Par_TipDok is.
            Case "insertPOS"
                Select Case Par_TipDok

                    Case "663660"

                        ' Both branches of this setting run the same row loop with the same calls.
                        If My.Settings.Firma_EdbMK = 0 Then


                            If DG.Rows.Count > 0 Then



                                Dim jaProizvoton As Integer

                                For i As Integer = 0 To DG.Rows.Count - 1

                                    ' A row is saved only when column 4 is numeric and column 1 is
                                    ' not Nothing. Skipped rows still jump to the label that
                                    ' updates the progress.
                                    If IsNumeric(DG(4, i).Value) Then

                                        If DG(1, i).Value = Nothing Then

                                            GoTo Nexny

                                        Else
                                            ' A failing row shows the full exception, which then
                                            ' goes on to the caller, so no later row is saved. If
                                            ' the second insert fails, nothing here undoes the
                                            ' first one.
                                            Try
                                                'check
                                                If DG(14, i).Value = True Then
                                                    jaProizvoton = 1

                                                Else
                                                    jaProizvoton = 0
                                                End If

                                                ' With Par_MultiOE 1 each row brings its own account
                                                ' from column 32. Otherwise every row uses the
                                                ' header account.
                                                If Par_MultiOE = 1 Then
                                                    PR1_AktivenKonto = DG(32, i).Value
                                                Else
                                                    PR1_AktivenKonto = txt_PR1_konto.Text
                                                End If

                                                ' NotNull turns empty values in columns 23, 25, 26,
                                                ' 17 and 18 into 0, and an empty sub-customer into
                                                ' "", before they are passed on.
                                                Insert_Incizo_Stavki(PR1_AktivenKonto, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, JaCheck, DG(0, i).Value, DG(1, i).Value, DG(2, i).Value, DG(3, i).Value, DG(4, i).Value, DG(5, i).Value, DG(6, i).Value, DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value, DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, jaProizvoton, DG(15, i).Value, UniqueFID, My.Settings.App_user_id, Now(), _Time1, txt_Opis.Text, DG(22, i).Value, UniqueIFT, NotNull(DG(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG(25, i).Value, 0), NotNull(DG(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, DG(29, i).Value, DG(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0))

                                                ' The second insert also takes a leading 0, the
                                                ' service account, a 0 after Now() and the customer
                                                ' name, address and place. It takes JaCheck near the
                                                ' end instead of after the invoice number.
                                                Insert_Incizo_Stavki_Ispratnica(0, PR1_AktivenKonto, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG(0, i).Value, DG(1, i).Value, DG(2, i).Value, DG(3, i).Value, DG(4, i).Value, DG(5, i).Value, DG(6, i).Value, DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value, DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, jaProizvoton, DG(15, i).Value, UniqueFID, My.Settings.App_user_id, Now(), 0, _Time1, txt_Opis.Text, DG(22, i).Value, UniqueIFT, NotNull(DG(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG(25, i).Value, 0), NotNull(DG(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG(29, i).Value, DG(30, i).Value, Kupuvac_ID, Par_MultiOE, JaCheck, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0))

                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
Nexny:
                                    ' Progress is set to the row index, so the last value reached
                                    ' is the row count minus one.
                                    progresi.progress(i, DG.Rows.Count)
                                Next

                            End If
                        Else

                            If DG.Rows.Count > 0 Then
                                Dim jaProizvoton As Integer

                                For i As Integer = 0 To DG.Rows.Count - 1

                                    ' Same row check as in the first branch: column 4 must be
                                    ' numeric and column 1 must not be Nothing.
                                    If IsNumeric(DG(4, i).Value) Then

                                        If DG(1, i).Value = Nothing Then

                                            GoTo Nexny2

                                        Else
                                            Try
                                                'check
                                                If DG(14, i).Value = True Then
                                                    jaProizvoton = 1
                                                Else
                                                    jaProizvoton = 0
                                                End If

                                                If Par_MultiOE = 1 Then
                                                    ' Same account choice as in the first branch: column
                                                    ' 32 with Par_MultiOE 1, the header account
                                                    ' otherwise.
                                                    PR1_AktivenKonto = DG(32, i).Value
                                                Else
                                                    PR1_AktivenKonto = txt_PR1_konto.Text
                                                End If


                                                ' Same two calls, with the same arguments, as in the
                                                ' first branch.
                                                Insert_Incizo_Stavki(PR1_AktivenKonto, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, JaCheck, DG(0, i).Value, DG(1, i).Value, DG(2, i).Value, DG(3, i).Value, DG(4, i).Value, DG(5, i).Value, DG(6, i).Value, DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value, DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, jaProizvoton, DG(15, i).Value, UniqueFID, My.Settings.App_user_id, Now(), _Time1, txt_Opis.Text, DG(22, i).Value, UniqueIFT, NotNull(DG(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG(25, i).Value, 0), NotNull(DG(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, DG(29, i).Value, DG(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0)) 'Shitje

                                                Insert_Incizo_Stavki_Ispratnica(0, PR1_AktivenKonto, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG(0, i).Value, DG(1, i).Value, DG(2, i).Value, DG(3, i).Value, DG(4, i).Value, DG(5, i).Value, DG(6, i).Value, DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value, DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, jaProizvoton, DG(15, i).Value, UniqueFID, My.Settings.App_user_id, Now(), 0, _Time1, txt_Opis.Text, DG(22, i).Value, UniqueIFT, NotNull(DG(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG(25, i).Value, 0), NotNull(DG(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG(29, i).Value, DG(30, i).Value, Kupuvac_ID, Par_MultiOE, JaCheck, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0)) 'Shitje

                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
Nexny2:
                                    progresi.progress(i, DG.Rows.Count)
                                Next


                            End If
                        End If

                End Select
                'END PROCESIMI PER OE

                'mark as printed
                _POS_U_Shtyp_Isp_Fak = 1
        End Select

        Finally
            ' Runs after a normal finish and after a rethrown row error alike, so the progress
            ' window never stays open.
            progresi.Close()
        End Try

    End Sub

#End Region



End Class
