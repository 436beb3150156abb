' Writes the lines of the note shown in grid DG to the database in one pass, under a new FID and
' one GUID, and then rebuilds TovarenList_Artikli from the same grid. Incizo_BTN_F9 first fixes
' the values that every row shares: FID, the document number, the shortened description and the
' clock-stamped date _datatime. It then chooses delete and insert steps by Par_llojForme and
' Par_TipDok and runs them row by row while frm_progress is shown. PrintFID and _datatime stay set
' on the form, and _Sinimi in the other partial calls this method before it posts turnover under
' those two values.
Option Compare Text

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves every usable grid row of the current document under one new FID and one shared GUID.
    ''' The target records are chosen by Par_llojForme (insert, update, insertPOS, insertPOSFis,
    ''' ispgrup) and then by Par_TipDok. A Par_TipDok value with no Case under the chosen mode saves
    ''' no rows, but the method still closes the progress form and rebuilds TovarenList_Artikli.
    ''' Because Option Compare Text is in force, both Select Case blocks and the If test on
    ''' Par_llojForme compare strings without regard to case.
    ''' </summary>
    Sub Incizo_BTN_F9()

        ' Created once per save, so every row written below carries the same GUID_new.
        Dim GUID As System.Guid = System.Guid.NewGuid()

        'Ke go zacuvam ovoj Guid zosto moze da se promeni 
        Dim GUID_new As String = GUID.ToString()

        'Ovde go kreiravam FID 
        Dim FID As String = Krijo_FID()
        ' PrintFID is set before any row is saved, so it holds the FID shared by all rows of this
        ' document, also by the rows saved before a failed one.
        Me.PrintFID = FID

        ' Taken once, so all rows share the same time string. The Now passed to each insert is
        ' read again for every row.
        Dim stavkaTime As String = Format(Now, "HH:mm:ss")
        ' The progress form is created and shown before the Try, so the Finally below always has a
        ' form to close. Show returns at once, and the row loops then run on the same thread while
        ' the form is displayed.
        Dim f As New frm_progress
        f.Show()
        ' This Try has no Catch. An error in the setup steps, or a row error rethrown below,
        ' passes through the Finally to the caller. In _Sinimi, its Catch shows the error a second
        ' time and clears the busy flag. The code after End Try, which rebuilds
        ' TovarenList_Artikli, is then skipped, so the list keeps whatever it held before.
        Try
        ' The first report uses index 0. Every later call passes the same DG.Rows.Count as the
        ' total, so rows that are skipped do not change the total.
        f.progress(0, DG.Rows.Count)

        ' Only the date part of cmb_DataOD is kept here, in day.month.year form. Any time of day
        ' held by the picker is dropped before the current clock time is attached.
        Dim DataDatum1 As String = Format(cmb_DataOD.Value, "dd.MM.yyyy")
        ' Now is read here separately from stavkaTime above. If the clock ticks between the two
        ' reads, the strings can differ by a second, and _datatime takes this one.
        Dim TimeDatum1 As String = Format(Now, "HH:mm:ss")
        ' Joins the date chosen in cmb_DataOD with the current clock time. Format and ParseExact
        ' use the same pattern and the current culture, so the string round-trips; the ':' is read
        ' as the culture time separator in both.
        _datatime = DateTime.ParseExact(DataDatum1 + " " + TimeDatum1, "dd.MM.yyyy HH:mm:ss", System.Globalization.CultureInfo.CurrentCulture)
        Dim Datum1 As Date = cmb_DataOD.Value


        Dim Trud As String = ""

        Select Case Par_TipDok
            Case "663660" 'Isprat_nica za Oddelenie
                Trud = " I"
            Case "000111" 'Profaktura
                Trud = " PF"
            Case "663750" 'DOBAVUVACKA PROFAKTURA
                Trud = " DPF"
        End Select

        ' Only the three insert modes request a fresh document number; update and ispgrup keep the
        ' one already in txt_Br_Dok. The number has to be set here, before
        ' Nacin_Print_IspratnicaBr copies it and before any row is written, because every row
        ' stores txt_Br_Dok.Value. With Par_MultiOE 0 the request passes the header warehouse
        ' konto, the date and Par_MultiOE. With 1 it passes only the type and the date.
        If Par_llojForme = "insert" Or Par_llojForme = "insertPOS" Or Par_llojForme = "insertPOSFis" Then
            ' Only a value of 0 takes the numbering that uses the warehouse konto. Any other
            ' value, not only 1, takes the MultiOE numbering. The row loops below read column 32
            ' only when Par_MultiOE is exactly 1, so a value of 2 is numbered as MultiOE while its
            ' rows use the header konto.
            If Par_MultiOE = 0 Then
                ' The returned number replaces whatever txt_Br_Dok showed before. In the three
                ' insert modes, a number that was typed in or loaded earlier is therefore dropped
                ' before any row is written.
                txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_DataOD.Value, Par_MultiOE)
            Else
                ' No konto is passed to this request. With Par_MultiOE 1, the rows below take
                ' their warehouse konto from column 32 instead of from the header.
                txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT_MultiOE(Par_TipDok, cmb_DataOD.Value)
            End If
        End If

        ' Holds the description that every row will store. It is built from txt_Opis before the
        ' first insert runs.
        Dim OpisDokument As String = ""
        ' Text longer than 95 characters is cut to its first 93; text of 94 or 95 characters is
        ' left whole. A 100-character description is saved as 93 characters. The shortened text is
        ' written back to txt_Opis so that every row below, which reads txt_Opis.Text, gets the
        ' same value.
        If txt_Opis.Text.Length > 95 Then
            ' Substring(0, 93) keeps characters 0 through 92. A 96-character text therefore loses
            ' its last 3 characters, and 95 characters is the longest text that is kept whole.
            OpisDokument = txt_Opis.Text.Substring(0, 93)
        Else
            OpisDokument = txt_Opis.Text
        End If

        txt_Opis.Text = OpisDokument

        ' Shared by all branches and loops below. Every branch assigns it before its insert calls,
        ' so its empty starting value never reaches a database call. For a skipped row, it simply
        ' keeps the value from the last saved row.
        Dim KontoMagacin As String = ""
        Dim kasa32 As Byte = 0
        ' kasa32 is 1 when chk_clen32 is checked, else 0, and the same value goes to both inserts
        ' for every row.
        If chk_clen32.Checked = True Then
            kasa32 = 1
        Else
            kasa32 = 0
        End If

        ' The print fields take the buyer konto, FID and document number from the header before
        ' saving, so printing uses the number assigned above.
        Nacin_Print_KontoKup = txt_Kup_Konto.Text
        ' PrintFID was set from FID above, so the print FID is the same FID that every row is
        ' saved under. _Sinimi posts its turnover entries under PrintFID as well.
        Nacin_Print_Fid = PrintFID
        Nacin_Print_IspratnicaBr = txt_Br_Dok.Value

        ' A Par_llojForme value that matches none of the five Case labels skips every delete and
        ' every insert. The progress form is still closed and the list is still rebuilt.
        ' txt_Br_Dok stays unchanged, because such a value also fails the numbering test above.
        Select Case Par_llojForme
            ' Insert mode deletes nothing. The rows are added under the new FID and the number
            ' assigned above, so no record of an earlier note is touched.
            Case "insert"   'Vnesi nova isprat_nica na ova forma
                ' Insert mode has a Case for three types. The type decides whether a stock record
                ' is written next to the shipment record, and whether Firma_EdbMK chooses between
                ' two loops.
                Select Case Par_TipDok
                    ' For this type, each saved row produces two records. Both carry FID,
                    ' GUID_new, txt_Br_Dok and the row's column 0 value.
                    Case "663660" 'Isprat_nica za Oddelenie
                        ' Any non-zero Firma_EdbMK takes the Else branch. Apart from the NotNull
                        ' handling noted there, the only difference is that this branch picks
                        ' KontoMagacin outside the row's Try.
                        If My.Settings.Firma_EdbMK = 0 Then
                            ' An empty grid would skip the For anyway, so in insert mode this test
                            ' changes nothing. In the update branches, the same test also guards
                            ' the deletes.
                            If DG.Rows.Count > 0 Then
                                ' Rows are visited in grid order, from top to bottom. i serves
                                ' both as the cell row index and as the index reported to the
                                ' progress form.
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    ' A row is saved only when column 4 holds a numeric value and
                                    ' column 1 does not compare equal to Nothing. Other rows are
                                    ' skipped without a message but still advance the progress
                                    ' bar.
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        ' The comparison is late-bound, and Nothing compares equal
                                        ' to an empty string. A column 1 holding "" is therefore
                                        ' skipped just like an empty cell. An empty or non-numeric
                                        ' column 4 has already failed the IsNumeric test above.
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            ' With Par_MultiOE 1 each row names its own warehouse
                                            ' konto in column 32; otherwise all rows use the
                                            ' header konto. KontoMagacin is declared outside the
                                            ' loop and is overwritten for every saved row.
                                            If Par_MultiOE = 1 Then
                                                ' This assignment is outside the row's Try, so if it
                                                ' throws, no message box is shown here; the error
                                                ' still passes through the Finally to the caller.
                                                ' When Update_Mbushe_DG loaded the grid, column 32
                                                ' holds the line's Mat_Isprat_Out_ProdMesto, which
                                                ' is query item 30.
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            ' Column 14 becomes 1 when it is True and 0 otherwise,
                                            ' and is passed in place of the raw cell value.
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            ' The Try also covers reading column 14, so a failure
                                            ' in the flag test drops both inserts for this row and
                                            ' ends the save.
                                            Try
                                                ' The comparison is late-bound, so an empty cell
                                                ' (Nothing) is not equal to True and gives 0. When
                                                ' Update_Mbushe_DG loaded the grid, column 14 holds
                                                ' False for a stored Usluga of 0 and True for any
                                                ' other value. A stored Usluga of 2 is therefore
                                                ' saved back as 1.
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                ' Inside one Try the stock insert runs before the
                                                ' shipment insert. If Insert_Incizo_Stavki throws,
                                                ' the shipment line for this row is not written. If
                                                ' Insert_Incizo_Stavki_Ispratnica throws, the stock
                                                ' line already saved stays. Either way the message
                                                ' box waits for the user, and the error then goes on
                                                ' to the caller, so no later row is saved.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                ' This call receives txt_Usluga_Konto and the buyer
                                                ' name, address and place, which
                                                ' Insert_Incizo_Stavki does not. Only
                                                ' Insert_Incizo_Stavki receives Par_TipDok. Both
                                                ' calls take cmb_DataOD.Value as the date, not
                                                ' _datatime. Grid columns 16, 19 to 21, 24, 27, 28,
                                                ' 31 and 34 are not passed to either call, and
                                                ' column 32 is used only to set KontoMagacin.
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                ' This method does not remove rows that were saved
                                                ' before the failing one. After a failure, the
                                                ' database keeps the earlier rows of the new FID,
                                                ' and the progress report for this row is skipped.
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    ' Reports the index of the row just handled, so with 10 rows
                                    ' the last call is progress(9, 10). Skipped rows advance it
                                    ' too.
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        Else
                            ' This branch makes the same two calls as the one above, except that
                            ' columns 29 and 30 are passed as they are, not through NotNull.
                            If DG.Rows.Count > 0 Then
                                ' The same row loop as above. Insert mode reaches it when
                                ' Firma_EdbMK is not 0.
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                ' Here the konto is picked inside the Try. A failure
                                                ' while reading column 32 is therefore shown in the
                                                ' message box before it is rethrown.
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Columns 29 and 30 are passed as raw cell values.
                                                ' When Update_Mbushe_DG loaded the grid, they hold
                                                ' Mat_Isprat_Out_Col_Serija and
                                                ' Mat_Isprat_Out_Col_Rok.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                ' The shipment call gets the same raw column 29 and
                                                ' 30 values as the stock call above, so both records
                                                ' of one row carry the same two values.
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        End If

                    ' Proforma types write only the shipment record; this method never calls
                    ' Insert_Incizo_Stavki for them.
                    Case "000111" 'Profaktura
                        ' Proforma 000111 in insert mode deletes nothing and has no Firma_EdbMK
                        ' test, so the same loop runs whatever that setting holds.
                        If DG.Rows.Count > 0 Then
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try
                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                ' Column 32 still sets the warehouse konto for this
                                                ' type, although only the shipment record is
                                                ' written.
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If

                                            ' In this mode, columns 29 and 30 go through NotNull
                                            ' and column 22 is passed raw.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                    ' Follows the same path as 000111: only the shipment record is written for
                    ' each row.
                    Case "663750" 'Profaktura
                        ' The loop body matches the 000111 case above argument for argument; only
                        ' the Case label differs.
                        If DG.Rows.Count > 0 Then
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try
                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                End Select
            Case "update" 'Azuriraj ja veke postoecka isprat_nica na ovaa forma

                ' Update mode has a Case for all three types. Each one deletes by Par_OldFID only
                ' the kinds of record that its own insert calls write.
                Select Case Par_TipDok
                    Case "663660" 'Isprat_nica za Oddelenie
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' Old records are removed by Par_OldFID only when the grid has at
                                ' least one row, so an empty grid leaves the previous document in
                                ' place. The deletes run before the row loop and outside its Try.
                                ' A row that then fails is reported and ends the save, while the old
                                ' rows are already gone. The rows are written under the new FID,
                                ' not under Par_OldFID. Update mode does not request a new
                                ' document number, so txt_Br_Dok keeps its current value.
                                Delete_Isprat_Out(Par_OldFID)
                                ' Delete_Isprat_Out returns at once when Par_OldFID is empty, but
                                ' Delete_MatStavki_Old still runs its delete with an empty FID.
                                ' Both methods only show their errors, so the rows below are
                                ' written even when a delete failed.
                                Delete_MatStavki_Old(Par_OldFID)


                                ' Rows are skipped by the same tests as in insert mode. Because
                                ' the old lines were already deleted, a skipped row leaves nothing
                                ' in place of the line it replaced.
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Unlike insert mode, column 22 goes through NotNull
                                                ' in both calls here. When Update_Mbushe_DG loaded
                                                ' the grid, column 22 holds
                                                ' Mat_Isprat_Out_Opis_Art_Opis.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0) _
                                                , cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                ' The shipment call gets the same NotNull-guarded
                                                ' columns 22, 29 and 30 as the stock call, so both
                                                ' records of a row get matching values.
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0) _
                                                    , KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        Else
                            ' The same delete-then-insert order as the branch above, with columns
                            ' 29 and 30 passed without NotNull.
                            If DG.Rows.Count > 0 Then
                                Delete_Isprat_Out(Par_OldFID)
                                Delete_MatStavki_Old(Par_OldFID)

                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Column 22 is NotNull-guarded here as in the branch
                                                ' above. Only columns 29 and 30 are passed raw.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0) _
                                                , cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0) _
                                                    , KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        End If
                    Case "000111" 'Profaktura
                        If DG.Rows.Count > 0 Then
                            ' For this type only Delete_Isprat_Out is called, because the proforma
                            ' branches write only through Insert_Incizo_Stavki_Ispratnica.
                            ' Delete_MatStavki_Old is called only for 663660, the type that also
                            ' calls Insert_Incizo_Stavki.
                            Delete_Isprat_Out(Par_OldFID)
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then

                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try
                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If

                                            ' In update mode, columns 29 and 30 are passed raw for
                                            ' this type and column 22 goes through NotNull. Insert
                                            ' mode does the opposite for both.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                    ' Same as 000111 in update mode: only the shipment records of Par_OldFID are
                    ' removed before the rows are written again.
                    Case "663750" 'Profaktura
                        ' Same deletes, loop and arguments as the 000111 update case above.
                        If DG.Rows.Count > 0 Then
                            Delete_Isprat_Out(Par_OldFID)
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then

                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try
                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If

                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                End Select

            ' Point-of-sale mode handles only type 663660; any other type saves nothing here.
            Case "insertPOS"   'Vnesi nova isprat_nica na ova forma
                Select Case Par_TipDok
                    Case "663660" 'Isprat_nica za Oddelenie
                        ' Both Firma_EdbMK branches of insertPOS run the same code. The konto is
                        ' picked inside the Try, and columns 22, 29 and 30 are passed raw to both
                        ' calls.
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    ' As in insert mode, nothing is deleted here. The rows go
                                    ' under the new FID and the number requested above.
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Each call evaluates Now() on its own, so the stock
                                                ' record and the shipment record of one row can
                                                ' carry stamps that are a moment apart.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next
                            End If
                        Else
                            ' Taken when Firma_EdbMK is not 0. It runs exactly the same calls as
                            ' the branch above.
                            If DG.Rows.Count > 0 Then
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        End If
                End Select
            ' Fiscal point-of-sale mode handles only 663660 and 000111; 663750 saves nothing here.
            Case "insertPOSFis"   'Vnesi nova isprat_nica na ova forma
                ' Fiscal point-of-sale mode counts as an insert mode for numbering, so txt_Br_Dok
                ' received a fresh number above, even though the 663660 case below also deletes
                ' the records of Par_OldFID.
                Select Case Par_TipDok
                    ' In this mode, this type has no Firma_EdbMK test. It writes only the shipment
                    ' record, although the stock lines of Par_OldFID are deleted.
                    Case "663660" 'Isprat_nica za Oddelenie
                        If DG.Rows.Count > 0 Then
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try
                                            ' These deletes sit inside the row loop and its Try,
                                            ' so they run again for every saved row, before that
                                            ' row's insert. With three saved rows, Par_OldFID is
                                            ' deleted three times, and a grid with no saved row
                                            ' deletes nothing. The delete methods catch and show
                                            ' their own errors, so those errors never reach the
                                            ' Catch below.
                                            Delete_Isprat_Out(Par_OldFID)
                                            Delete_MatStavki_Old(Par_OldFID)

                                            ' The flag is read after the deletes. A row whose
                                            ' column 14 read fails has therefore already set off
                                            ' the deletes of Par_OldFID.
                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            ' The argument after Now is 1 only in this branch;
                                            ' every other call to Insert_Incizo_Stavki_Ispratnica
                                            ' passes 0 there. Column 0 defaults to 0 and column 3
                                            ' to an empty string when they are Nothing.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, NotNull(DG.Item(0, i).Value, 0), DG.Item(1, i).Value, DG.Item(2, i).Value, NotNull(DG.Item(3, i).Value, ""), DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 1, stavkaTime, NotNull(txt_Opis.Text, ""), NotNull(DG.Item(22, i).Value, ""), GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0) _
                                                , KupuvacEmri, KupuvacAdresa, KupuvacMesto, NotNull(cmb_komercialist.Value, ""), txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))

                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If

                                f.progress(i, DG.Rows.Count)
                            Next
                        End If
                    ' A fiscal proforma deletes nothing, and only the shipment record is written,
                    ' under the new FID.
                    Case "000111" 'Profaktura
                        If DG.Rows.Count > 0 Then
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try

                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            ' txt_FakturaOpis.Text and columns 29 and 30 go
                                            ' through NotNull here, column 22 is passed raw, and
                                            ' the argument after Now is 0.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, NotNull(txt_FakturaOpis.Text, ""), NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                End Select

            ' Grouping mode saves the grid rows as one document under the new FID after the listed
            ' documents are cleared. No new document number is requested here, so the rows take
            ' whatever txt_Br_Dok holds.
            Case "ispgrup"

                Select Case Par_TipDok
                    Case "663660" 'Isprat_nica za Oddelenie
                        ' Every document listed in Par_IspFakt is cleared from four record sets
                        ' before the grouped rows are saved. This loop runs over the whole array
                        ' even when the grid is empty, unlike the two proforma cases below, which
                        ' clear only when DG has rows. An empty array clears nothing. Turnover is
                        ' cleared against the header warehouse konto txt_PR1_konto, also when
                        ' Par_MultiOE is 1.
                        For i As Integer = 0 To UBound(Par_IspFakt)
                            ' For each listed FID, the four deletes run in this order: shipment
                            ' lines, stock lines, nivelacija records, then turnover through
                            ' Promet_Delete_Old. The first three only show their errors, so a
                            ' failure in one of them does not stop the others.
                            Delete_Isprat_Out(Par_IspFakt(i))
                            Delete_MatStavki_Old(Par_IspFakt(i))
                            ' In this file, nivelacija records are removed only in ispgrup mode;
                            ' no other branch calls Delete_Nivelacija_Old.
                            Delete_Nivelacija_Old(Par_IspFakt(i))
                            Promet_Delete_Old(Par_IspFakt(i), txt_PR1_konto.Text)
                        Next

                        ' The grouped rows are written only after every listed document has been
                        ' cleared. A row failure therefore leaves the source documents deleted,
                        ' with only the rows before the failure saved.
                        If My.Settings.Firma_EdbMK = 0 Then
                            ' The clearing loop above has already run at this point. An empty grid
                            ' therefore deletes the listed documents and saves nothing in their
                            ' place.
                            If DG.Rows.Count > 0 Then
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Column 22 is passed raw and columns 29 and 30 go
                                                ' through NotNull, as in insert mode for 663660.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                ' Like the stock call above, the shipment call
                                                ' passes column 22 raw and columns 29 and 30 through
                                                ' NotNull, so both records of a row carry the same
                                                ' values there.
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now, 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next
                            End If
                        Else
                            ' Taken when Firma_EdbMK is not 0. This branch wraps the most
                            ' arguments in NotNull, as listed at the two calls below.
                            If DG.Rows.Count > 0 Then
                                For i As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(4, i).Value) Then
                                        If Not (DG.Item(1, i).Value = Nothing) Then
                                            Dim PODATOTEK_NEVKLOPENO As Integer
                                            Try
                                                If DG.Item(14, i).Value = True Then
                                                    PODATOTEK_NEVKLOPENO = 1
                                                Else
                                                    PODATOTEK_NEVKLOPENO = 0
                                                End If
                                                If Par_MultiOE = 1 Then
                                                    KontoMagacin = DG.Item(32, i).Value
                                                Else
                                                    KontoMagacin = txt_PR1_konto.Text
                                                End If
                                                ' Besides columns 22, 29 and 30, NotNull here also
                                                ' covers column 3, txt_Opis, GUID_new, the value of
                                                ' cmb_komercialist and txt_FakturaOpis.
                                                Insert_Incizo_Stavki(KontoMagacin, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, kasa32, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, NotNull(DG.Item(3, i).Value, ""), DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), stavkaTime, NotNull(txt_Opis.Text, ""), NotNull(DG.Item(22, i).Value, ""), NotNull(GUID_new, ""), NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), NotNull(cmb_komercialist.Value, ""), NotNull(txt_FakturaOpis.Text, ""), NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                                ' The shipment call also guards column 2 and FID,
                                                ' which the stock call above passes raw.
                                                Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, NotNull(DG.Item(2, i).Value, ""), NotNull(DG.Item(3, i).Value, ""), DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, NotNull(FID, ""), My.Settings.App_user_id, Now(), 0, stavkaTime, NotNull(txt_Opis.Text, ""), NotNull(DG.Item(22, i).Value, ""), NotNull(GUID_new, ""), NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, NotNull(cmb_komercialist.Value, ""), NotNull(txt_FakturaOpis.Text, ""), NotNull(DG.Item(29, i).Value, ""), NotNull(DG.Item(30, i).Value, ""), Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Throw
                                            End Try
                                        End If
                                    End If
                                    f.progress(i, DG.Rows.Count)
                                Next

                            End If
                        End If
                    Case "000111" 'Profaktura
                        If DG.Rows.Count > 0 Then

                            ' Here the source documents are cleared only when the grid has rows.
                            ' With an empty grid the documents listed in Par_IspFakt stay as they
                            ' are.
                            For i As Integer = 0 To UBound(Par_IspFakt)
                                Delete_Isprat_Out(Par_IspFakt(i))
                                Delete_MatStavki_Old(Par_IspFakt(i))
                                Delete_Nivelacija_Old(Par_IspFakt(i))
                                Promet_Delete_Old(Par_IspFakt(i), txt_PR1_konto.Text)
                            Next
                            ' The rows are then saved under the new FID. None of the listed
                            ' documents' own FIDs is reused.
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try

                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            ' For grouped proformas, columns 22, 29 and 30 are all
                                            ' passed raw.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                    Case "663750" 'Dobavuvac Profaktura
                        If DG.Rows.Count > 0 Then

                            ' Same clearing rule as for 000111: the source documents are removed
                            ' only when the grid has rows.
                            For i As Integer = 0 To UBound(Par_IspFakt)
                                Delete_Isprat_Out(Par_IspFakt(i))
                                Delete_MatStavki_Old(Par_IspFakt(i))
                                Delete_Nivelacija_Old(Par_IspFakt(i))
                                Promet_Delete_Old(Par_IspFakt(i), txt_PR1_konto.Text)
                            Next
                            For i As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG.Item(4, i).Value) Then
                                    If Not (DG.Item(1, i).Value = Nothing) Then
                                        Dim PODATOTEK_NEVKLOPENO As Integer
                                        Try

                                            If DG.Item(14, i).Value = True Then
                                                PODATOTEK_NEVKLOPENO = 1
                                            Else
                                                PODATOTEK_NEVKLOPENO = 0
                                            End If
                                            If Par_MultiOE = 1 Then
                                                KontoMagacin = DG.Item(32, i).Value
                                            Else
                                                KontoMagacin = txt_PR1_konto.Text
                                            End If
                                            ' Same arguments as the grouped 000111 case above.
                                            Insert_Incizo_Stavki_Ispratnica(0, KontoMagacin, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, DG.Item(8, i).Value, DG.Item(9, i).Value, DG.Item(10, i).Value, DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, PODATOTEK_NEVKLOPENO, DG.Item(15, i).Value, FID, My.Settings.App_user_id, Now(), 0, stavkaTime, txt_Opis.Text, DG.Item(22, i).Value, GUID_new, NotNull(DG.Item(23, i).Value, 0), cmb_Valuta.Value, txt_kurs.Value, NotNull(DG.Item(25, i).Value, 0), NotNull(DG.Item(26, i).Value, 0), KupuvacEmri, KupuvacAdresa, KupuvacMesto, cmb_komercialist.Value, txt_FakturaOpis.Text, DG.Item(29, i).Value, DG.Item(30, i).Value, Kupuvac_ID, Par_MultiOE, kasa32, NotNull(cmb_SubKupuvac.Value, ""), NotNull(DG.Item(17, i).Value, 0), NotNull(DG.Item(18, i).Value, 0))
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Throw
                                        End Try
                                    End If
                                End If
                                f.progress(i, DG.Rows.Count)
                            Next

                        End If
                End Select
        End Select


        ' Closed also when a failed row ends the save; its message has been shown and the error
        ' goes on to the caller.
        Finally
            f.Close()
        End Try

        'Na krajot kreiravaj Tovaren List
        TovarenList_Artikli = Funkcionet_Perbashketa.Kthe_Tovaren_Tabelen

        ' Cleared so the list holds only the rows of this grid. The list filters on column 4
        ' alone, so a row with a numeric column 4 but an empty column 1 appears here although the
        ' save loops skipped it.
        TovarenList_Artikli.Rows.Clear()
        ' One DataRow is built for each grid row that passes the quantity test. The table needs at
        ' least seven columns for indexes 0 to 6 below.
        Dim newRow As DataRow
        For i As Integer = 0 To DG.Rows.Count - 1
            ' IsNumeric rejects an empty cell, so a row with no quantity is left out of the list
            ' just as it was left out of the save.
            If IsNumeric(DG.Item(4, i).Value) Then
                newRow = TovarenList_Artikli.NewRow
                ' List columns 0 to 3 take grid columns 1 to 4. When Update_Mbushe_DG loaded the
                ' grid, these are Sifra, Naziv, EdMera and Kolicina, and grid column 0 (Rbr) is
                ' not copied.
                newRow(0) = DG.Item(1, i).Value
                newRow(1) = DG.Item(2, i).Value
                newRow(2) = DG.Item(3, i).Value
                newRow(3) = DG.Item(4, i).Value
                ' The header konto is used for every row, also when Par_MultiOE is 1 and the rows
                ' were saved under the konto from column 32.
                newRow(4) = txt_PR1_konto.Text
                ' The same txt_Kup_Konto value that both insert calls received as their buyer
                ' konto argument.
                newRow(5) = txt_Kup_Konto.Text
                ' This is the document date from cmb_DataOD, without the clock time held in
                ' _datatime.
                newRow(6) = cmb_DataOD.Value
                ' Rows are added in grid order, so the list keeps the sequence of DG.
                TovarenList_Artikli.Rows.Add(newRow)
            End If
        Next
    End Sub

End Class
