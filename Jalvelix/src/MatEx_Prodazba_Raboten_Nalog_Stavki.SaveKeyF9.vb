' Saves what the form holds: in "insert" mode each qualifying DG row and each DG2 row is written
' through the Insert_* routines, and in "update" mode three delete routines are first called with
' Par_OldFID before everything is written again. Every write in one call shares a newly made
' FID_Master and one GUID string, and that FID is placed in the print fields before any write.
' While DG rows are written, a cost total is summed and, for a PR1 konto beginning with 663,
' posted once through PRG_Incizo_Mat_Knig_ETU. Afterwards TovarenList_Artikli is rebuilt from DG
' in every mode. Option Compare Text makes the string tests below case-insensitive.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Jalvelix.Funkcionet_Perbashketa

Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Reads form state that must already be set before the call: Par_llojforme picks the branch,
    ''' Par_OldFID is used only in update mode, and KupuvacEmri, KupuvacAdresa, KupuvacMesto and
    ''' Kupuvac_ID are passed unchanged to the writes.
    ''' </summary>
    Public Sub Incizo_BTN_F9()

        Dim tmpAutoname As String
        ' A single GUID string is made per call and passed with every DG and DG2 row, so all
        ' records written by one save carry the same value.
        tmpAutoname = Guid.NewGuid().ToString()

        Dim FID_Master As String
        ' A new FID is created even in update mode, so the rewritten records get a different FID
        ' from Par_OldFID, which is only used for the deletes.
        FID_Master = Krijo_FID()

        Dim Date_Server As String
        Dim Date_Server_NoFormat As Date
        ' Both timestamps come from the local clock through Now, not from the database; the
        ' formatted string goes to the Ispratnica and RabNalog writes and the Date value to
        ' Insert_Mat_Stavki_Out, and being two separate Now calls they can differ slightly.
        Date_Server = Format(Now, "yyyy-MM-dd HH:mm:ss")
        Date_Server_NoFormat = Now
        ' The print fields are filled before any write, so they hold the new FID and document
        ' number even if some of the row writes below fail.
        Nacin_Print_KontoKup = txt_Kup_Konto.Text
        Nacin_Print_Fid = FID_Master
        Nacin_Print_IspratnicaBr = txt_Br_Dok.Value
        PrintFID = FID_Master

        ' Running cost total: for each saved DG row whose cell 14 counts as 0 it adds cell 18
        ' times cell 4, e.g. 12.5 × 4 adds 50; it is the first value posted when the konto starts
        ' with 663.
        Dim tmpNabavnaVred As Double
        tmpNabavnaVred = 0

        'promenlivi za datumi
        Dim Datum_Local As String
        Dim Datum_Do_Local As String
        Dim Datum_Roden_Local As String
        Dim Datum_Vazi_Do_Local As String

        ' Declared outside the DG2 loops and set again on every DG2 row, so each row sees either
        ' its own date text or Nothing, never a leftover from the previous row.
        Datum_Local = Nothing
        Datum_Do_Local = Nothing
        Datum_Roden_Local = Nothing
        Datum_Vazi_Do_Local = Nothing


        ' Because of Option Compare Text, "Insert" or "UPDATE" also match; any other value writes
        ' nothing but still falls through to rebuilding TovarenList_Artikli at the end.
        Select Case Par_llojforme

            Case "insert"


                ' The DG2 loop sits inside this check too, so when DG has no rows the DG2 entries
                ' are not written either.
                If DG.Rows.Count > 0 Then


                    ' A DG row is written only when cell 4 is numeric and cell 1 is not Nothing;
                    ' under VB comparison rules an empty string in cell 1 also equals Nothing and
                    ' is skipped.
                    For i = 0 To DG.Rows.Count - 1

                        If IsNumeric(DG.Rows(i).Cells(4).Value) Then
                            ' Skipped rows add nothing to the cost total and produce no
                            ' Insert_Mat_Stavki_Out record.
                            If DG.Rows(i).Cells(1).Value = Nothing Then Continue For

                            ' Each row has its own Try, so one failing row shows a message and the
                            ' loop goes on; rows already written stay written, which can leave a
                            ' partial save.
                            Try
                                Dim tmpART_StoraAKTIVNOST As Integer
                                ' A non-numeric or empty cell 14 is treated as 0, which also makes
                                ' that row count toward the cost total below.
                                If IsNumeric(DG.Rows(i).Cells(14).Value) Then
                                    tmpART_StoraAKTIVNOST = DG.Rows(i).Cells(14).Value
                                Else
                                    tmpART_StoraAKTIVNOST = 0
                                End If

                                ' Only cells 0 and 3 get defaults through NotNull here, while the
                                ' other row cells are passed as they are; the constant 1, Now and
                                ' the shared FID and GUID are the same for every row.
                                Insert_Incizo_Stavki_Ispratnica(0, _
                                                                txt_PR1_konto.Text, _
                                                                txt_Kup_Konto.Text, _
                                                                txt_Usluga_Konto.Text, _
                                                                cmb_DataOD.Value, _
                                                                txt_Br_Dok.Value, _
                                                                "", _
                                                                NotNull(DG.Rows(i).Cells(0).Value, 0), _
                                                                DG.Rows(i).Cells(1).Value, _
                                                                DG.Rows(i).Cells(2).Value, _
                                                                NotNull(DG.Rows(i).Cells(3).Value, ""), _
                                                                DG.Rows(i).Cells(4).Value, _
                                                                DG.Rows(i).Cells(5).Value, _
                                                                DG.Rows(i).Cells(6).Value, _
                                                                DG.Rows(i).Cells(7).Value, _
                                                                DG.Rows(i).Cells(8).Value, _
                                                                DG.Rows(i).Cells(9).Value, _
                                                                DG.Rows(i).Cells(10).Value, _
                                                                DG.Rows(i).Cells(11).Value, _
                                                                DG.Rows(i).Cells(12).Value, _
                                                                DG.Rows(i).Cells(13).Value, _
                                                                tmpART_StoraAKTIVNOST, _
                                                                DG.Rows(i).Cells(15).Value, _
                                                                FID_Master, _
                                                                My.Settings.App_user_id, _
                                                                Now, _
                                                                1, _
                                                                Date_Server, _
                                                                NotNull(txt_Opis.Text, ""), _
                                                                NotNull(DG.Rows(i).Cells(22).Value, ""), _
                                                                tmpAutoname, _
                                                                NotNull(DG.Rows(i).Cells(23).Value, 0), _
                                                                "", _
                                                                0, _
                                                                NotNull(DG.Rows(i).Cells(25).Value, 0), _
                                                                NotNull(DG.Rows(i).Cells(26).Value, 0),
                                                                 KupuvacEmri,
                                                                 KupuvacAdresa,
                                                                 KupuvacMesto, "",
                                                                 txt_FakturaOpis.Text,
                                                                 Kupuvac_ID)

                                ' This is reached only when the write above did not throw, so a
                                ' failed row is left out of the total; with cell 14 at 1 the row
                                ' adds nothing.
                                If tmpART_StoraAKTIVNOST = 0 Then
                                    tmpNabavnaVred += NotNull(DG.Rows(i).Cells(18).Value, 0) * NotNull(DG.Rows(i).Cells(4).Value, 0)
                                End If

                                ' The second write per row happens only when the Prg_RabNal_Zaliha
                                ' setting equals 1; it receives cmb_DataOD.Value in two positions
                                ' and the unformatted Date rather than the string timestamp.
                                If My.Settings.Prg_RabNal_Zaliha = 1 Then
                                    Insert_Mat_Stavki_Out(txt_PR1_konto.Text, _
                                                          txt_Kup_Konto.Text, _
                                                          txt_Usluga_Konto.Text, _
                                                          cmb_DataOD.Value, _
                                                          0, _
                                                          cmb_DataOD.Value, _
                                                          txt_Br_Dok.Value, _
                                                          "", _
                                                          0, _
                                                          DG.Rows(i).Cells(0).Value, _
                                                          DG.Rows(i).Cells(1).Value, _
                                                          DG.Rows(i).Cells(2).Value, _
                                                          DG.Rows(i).Cells(3).Value, _
                                                          DG.Rows(i).Cells(4).Value, _
                                                          DG.Rows(i).Cells(5).Value, _
                                                          DG.Rows(i).Cells(6).Value, _
                                                          DG.Rows(i).Cells(7).Value, _
                                                          DG.Rows(i).Cells(8).Value, _
                                                          DG.Rows(i).Cells(9).Value, _
                                                          DG.Rows(i).Cells(10).Value, _
                                                          DG.Rows(i).Cells(11).Value, _
                                                          DG.Rows(i).Cells(12).Value, _
                                                          DG.Rows(i).Cells(13).Value, _
                                                          tmpART_StoraAKTIVNOST, _
                                                          DG.Rows(i).Cells(15).Value, _
                                                          FID_Master, _
                                                          My.Settings.App_user_id, _
                                                          Date_Server_NoFormat, _
                                                          txt_Opis.Text, _
                                                          DG.Rows(i).Cells(22).Value, _
                                                          tmpAutoname, _
                                                          NotNull(DG.Rows(i).Cells(23).Value, 0), _
                                                          "", _
                                                          0, _
                                                          NotNull(DG.Rows(i).Cells(25).Value, 0), _
                                                          NotNull(DG.Rows(i).Cells(26).Value, 0),
                                                          "", _
                                                          txt_FakturaOpis.Text,
                                                         "", _
                                                         "", Kupuvac_ID, 0)
                                End If

                            Catch ex As Exception
                                ' ex.ToString shows the full exception text, including the stack
                                ' trace, and the loop then moves on to the next DG row.
                                MsgBox(ex.ToString)
                            End Try

                        End If


                    Next


                    ' Posted once per save after all DG rows, and only for a positive VV_Vkupno.
                    ' The Substring call sits outside any Try, so a PR1 konto shorter than three
                    ' characters throws out of the Sub and leaves DG2 and the TovarenList rebuild
                    ' undone.
                    If Me.VV_Vkupno.Value > 0 Then
                        Dim tmpAnaliticka = txt_PR1_konto.Text.Substring(0, 3)
                        Select Case tmpAnaliticka
                            Case "663"
                                ' Both amounts are passed as the result of rumb multiplied by -1:
                                ' with a cost total of 50 and VV_Vkupno of 80, rumb(50) * -1 and
                                ' rumb(80) * -1 are sent together with the new FID_Master.
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, Par_llojDok, txt_Br_Dok.Value, "", cmb_DataOD.Value, rumb(tmpNabavnaVred) * -1, rumb(Me.VV_Vkupno.Value) * -1, 0, "", 0, 0, 0, FID_Master, 0)
                        End Select
                    End If


                    ' DG2 is indexed as DG2(column, row) and has IsNewRow, so the placeholder row
                    ' at the end of the grid is skipped rather than written as an empty entry.
                    For r As Integer = 0 To DG2.Rows.Count - 1

                        If DG2.Rows(r).IsNewRow Then Continue For

                        ' As with DG, each DG2 row is wrapped separately, so a conversion or write
                        ' failure on one row does not stop the others.
                        Try
                            '______________ konvertiranje na datumi od DG2 ___________________

                            If IsDBNull(DG2(0, r).Value) Then

                                Datum_Local = Nothing

                            Else
                                ' A Date value becomes a "yyyy-MM-dd" string; DBNull gives
                                ' Nothing, so a blank date cell reaches the write as Nothing
                                ' instead of an empty or default date.
                                Datum_Local = Format(DG2(0, r).Value, "yyyy-MM-dd")
                            End If

                            If IsDBNull(DG2(2, r).Value) Then
                                Datum_Do_Local = Nothing
                            Else
                                Datum_Do_Local = Format(DG2(2, r).Value, "yyyy-MM-dd")
                            End If


                            If IsDBNull(DG2(1, r).Value) Then
                                Datum_Roden_Local = Nothing
                            Else
                                ' Columns 1 and 3 are not date-formatted: their value has "00"
                                ' appended as text, e.g. a cell holding 12 yields "1200".
                                Datum_Roden_Local = CStr(DG2(1, r).Value & "00")
                            End If

                            If IsDBNull(DG2(3, r).Value) Then
                                Datum_Vazi_Do_Local = Nothing
                            Else
                                Datum_Vazi_Do_Local = CStr(DG2(3, r).Value & "00")
                            End If
                            '_________________________________________________________________

                            Insert_Incizo_Stavki_RabNalog(txt_PR1_konto.Text, _
                                                          txt_Kup_Konto.Text, _
                                                          txt_Usluga_Konto.Text, _
                                                          cmb_DataOD.Value, _
                                                          txt_Br_Dok.Value, _
                                                          txt_Opis.Text, _
                                                          r + 1, _
                                                          FID_Master, _
                                                          My.Settings.App_user_id, _
                                                          Date_Server, _
                                                          tmpAutoname,
                                                          KupuvacEmri,
                                                          KupuvacAdresa,
                                                          KupuvacMesto, txt_FakturaOpis.Text,
                                                          Datum_Local,
                                                          Datum_Roden_Local,
                                                          Datum_Do_Local,
                                                          Datum_Vazi_Do_Local,
                                                          NotNull(DG2.Rows(r).Cells(4).Value, ""),
                                                          NotNull(DG2.Rows(r).Cells(5).Value, ""),
                                                          NotNull(DG2.Rows(r).Cells(6).Value, ""),
                                                          1)

                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try

                    Next

                End If

            ' These deletes run before anything is checked and outside any Try: if one throws,
            ' nothing new is written, and if DG is empty the old records are removed with nothing
            ' put back.
            Case "update"

                Delete_Isprat_Out(Par_OldFID)

                Delete_Stavki_Out(Par_OldFID)

                PRG_Delete_Mat_Knig_ETU(Par_OldFID)

                ' From here on the branch writes rows exactly as the insert branch does, so any
                ' change to an argument list or row filter has to be made in both branches to keep
                ' the two modes alike.
                If DG.Rows.Count > 0 Then
                    For i = 0 To DG.Rows.Count - 1

                        If IsNumeric(DG.Rows(i).Cells(4).Value) Then
                            If DG.Rows(i).Cells(1).Value = Nothing Then Continue For

                            Try
                                Dim tmpART_StoraAKTIVNOST As Integer
                                If IsNumeric(DG.Rows(i).Cells(14).Value) Then
                                    tmpART_StoraAKTIVNOST = DG.Rows(i).Cells(14).Value
                                Else
                                    tmpART_StoraAKTIVNOST = 0
                                End If


                                ' Identical to the insert-branch write, including the shared GUID
                                ' and the new FID_Master in place of Par_OldFID.
                                Insert_Incizo_Stavki_Ispratnica(0, _
                                                                txt_PR1_konto.Text, _
                                                                txt_Kup_Konto.Text, _
                                                                txt_Usluga_Konto.Text, _
                                                                cmb_DataOD.Value, _
                                                                txt_Br_Dok.Value, _
                                                                "", _
                                                                NotNull(DG.Rows(i).Cells(0).Value, 0), _
                                                                DG.Rows(i).Cells(1).Value, _
                                                                DG.Rows(i).Cells(2).Value, _
                                                                NotNull(DG.Rows(i).Cells(3).Value, ""), _
                                                                DG.Rows(i).Cells(4).Value, _
                                                                DG.Rows(i).Cells(5).Value, _
                                                                DG.Rows(i).Cells(6).Value, _
                                                                DG.Rows(i).Cells(7).Value, _
                                                                DG.Rows(i).Cells(8).Value, _
                                                                DG.Rows(i).Cells(9).Value, _
                                                                DG.Rows(i).Cells(10).Value, _
                                                                DG.Rows(i).Cells(11).Value, _
                                                                DG.Rows(i).Cells(12).Value, _
                                                                DG.Rows(i).Cells(13).Value, _
                                                                tmpART_StoraAKTIVNOST, _
                                                                DG.Rows(i).Cells(15).Value, _
                                                                FID_Master, _
                                                                My.Settings.App_user_id, _
                                                                Now, _
                                                                1, _
                                                                Date_Server, _
                                                                NotNull(txt_Opis.Text, ""), _
                                                                NotNull(DG.Rows(i).Cells(22).Value, ""), _
                                                                tmpAutoname, _
                                                                NotNull(DG.Rows(i).Cells(23).Value, 0), _
                                                                "", _
                                                                0, _
                                                                NotNull(DG.Rows(i).Cells(25).Value, 0), _
                                                                NotNull(DG.Rows(i).Cells(26).Value, 0),
                                                                 KupuvacEmri,
                                                                 KupuvacAdresa,
                                                                 KupuvacMesto, _
                                                                "",
                                                                 txt_FakturaOpis.Text,
                                                                 Kupuvac_ID)

                                ' Same cost rule as in insert mode: a row is counted only when its
                                ' cell 14 is 0 and its write above did not throw.
                                If tmpART_StoraAKTIVNOST = 0 Then
                                    tmpNabavnaVred += NotNull(DG.Rows(i).Cells(18).Value, 0) * NotNull(DG.Rows(i).Cells(4).Value, 0)
                                End If


                                If My.Settings.Prg_RabNal_Zaliha = 1 Then
                                    Insert_Mat_Stavki_Out(txt_PR1_konto.Text, _
                                                          txt_Kup_Konto.Text, _
                                                          txt_Usluga_Konto.Text, _
                                                          cmb_DataOD.Value, _
                                                          0, _
                                                          cmb_DataOD.Value, _
                                                          txt_Br_Dok.Value, _
                                                          "", _
                                                          0, _
                                                          DG.Rows(i).Cells(0).Value, _
                                                          DG.Rows(i).Cells(1).Value, _
                                                          DG.Rows(i).Cells(2).Value, _
                                                          DG.Rows(i).Cells(3).Value, _
                                                          DG.Rows(i).Cells(4).Value, _
                                                          DG.Rows(i).Cells(5).Value, _
                                                          DG.Rows(i).Cells(6).Value, _
                                                          DG.Rows(i).Cells(7).Value, _
                                                          DG.Rows(i).Cells(8).Value, _
                                                          DG.Rows(i).Cells(9).Value, _
                                                          DG.Rows(i).Cells(10).Value, _
                                                          DG.Rows(i).Cells(11).Value, _
                                                          DG.Rows(i).Cells(12).Value, _
                                                          DG.Rows(i).Cells(13).Value, _
                                                          tmpART_StoraAKTIVNOST, _
                                                          DG.Rows(i).Cells(15).Value, _
                                                          FID_Master, _
                                                          My.Settings.App_user_id, _
                                                          Date_Server_NoFormat, _
                                                          txt_Opis.Text, _
                                                          DG.Rows(i).Cells(22).Value, _
                                                          tmpAutoname, _
                                                          NotNull(DG.Rows(i).Cells(23).Value, 0), _
                                                          "", _
                                                          0, _
                                                          NotNull(DG.Rows(i).Cells(25).Value, 0), _
                                                          NotNull(DG.Rows(i).Cells(26).Value, 0),
                                                          "", _
                                                          txt_FakturaOpis.Text,
                                                          "", _
                                                         "", Kupuvac_ID, 0)
                                End If
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                            End Try

                        End If


                    Next

                    ' The same 663 posting as in insert mode, made again under the new FID after
                    ' PRG_Delete_Mat_Knig_ETU was called for the old one.
                    If Me.VV_Vkupno.Value > 0 Then
                        Dim tmpAnaliticka = txt_PR1_konto.Text.Substring(0, 3)
                        Select Case tmpAnaliticka
                            Case "663"
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, Par_llojDok, txt_Br_Dok.Value, "", cmb_DataOD.Value, rumb(tmpNabavnaVred) * -1, rumb(Me.VV_Vkupno.Value) * -1, 0, "", 0, 0, 0, FID_Master, 0)
                        End Select
                    End If

                    ' DG2 rows are written again under the new FID with the same date conversions,
                    ' and they too are skipped when DG has no rows.
                    For r As Integer = 0 To DG2.Rows.Count - 1

                        If DG2.Rows(r).IsNewRow Then Continue For

                        Try
                            '______________ konvertiranje na datumi od DG2 ___________________

                            If IsDBNull(DG2(0, r).Value) Then

                                Datum_Local = Nothing

                            Else
                                Datum_Local = Format(DG2(0, r).Value, "yyyy-MM-dd")
                            End If

                            If IsDBNull(DG2(2, r).Value) Then
                                Datum_Do_Local = Nothing
                            Else
                                Datum_Do_Local = Format(DG2(2, r).Value, "yyyy-MM-dd")
                            End If


                            If IsDBNull(DG2(1, r).Value) Then
                                Datum_Roden_Local = Nothing
                            Else
                                Datum_Roden_Local = CStr(DG2(1, r).Value & "00")
                            End If

                            If IsDBNull(DG2(3, r).Value) Then
                                Datum_Vazi_Do_Local = Nothing
                            Else
                                Datum_Vazi_Do_Local = CStr(DG2(3, r).Value & "00")
                            End If
                            '_________________________________________________________________

                            Insert_Incizo_Stavki_RabNalog(txt_PR1_konto.Text, _
                                                         txt_Kup_Konto.Text, _
                                                         txt_Usluga_Konto.Text, _
                                                         cmb_DataOD.Value, _
                                                         txt_Br_Dok.Value, _
                                                         txt_Opis.Text, _
                                                         r + 1, _
                                                         FID_Master, _
                                                         My.Settings.App_user_id, _
                                                         Date_Server, _
                                                         tmpAutoname,
                                                         KupuvacEmri,
                                                         KupuvacAdresa,
                                                         KupuvacMesto, _
                                                         txt_FakturaOpis.Text, _
                                                         Datum_Local, _
                                                         Datum_Roden_Local, _
                                                         Datum_Do_Local, _
                                                         Datum_Vazi_Do_Local, _
                                                         NotNull(DG2.Rows(r).Cells(4).Value, ""),
                                                         NotNull(DG2.Rows(r).Cells(5).Value, ""),
                                                         NotNull(DG2.Rows(r).Cells(6).Value, ""), 1)
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try

                    Next

                End If

        End Select


        'MOMENTALEN LIST ZA TOVARNA
        TovarenList_Artikli = Funkcionet_Perbashketa.Kthe_Tovaren_Tabelen()
        ' The rows are cleared whatever Kthe_Tovaren_Tabelen returned, so the list always holds
        ' only the current DG contents.
        TovarenList_Artikli.Rows.Clear()
        ' This runs after the Select for every mode. It checks only that cell 4 is numeric, not
        ' cell 1, so a row skipped by the saves can still appear here.
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Rows(i).Cells(4).Value) Then
                Dim NewRow As DataRow
                ' Each new row copies DG cells 1 to 4 into the first four columns, then the PR1
                ' konto, the buyer konto and the cmb_DataOD date into columns 4 to 6.
                NewRow = TovarenList_Artikli.NewRow
                NewRow.Item(0) = DG.Rows(i).Cells(1).Value
                NewRow.Item(1) = DG.Rows(i).Cells(2).Value
                NewRow.Item(2) = DG.Rows(i).Cells(3).Value
                NewRow.Item(3) = DG.Rows(i).Cells(4).Value
                NewRow.Item(4) = txt_PR1_konto.Text
                NewRow.Item(5) = txt_Kup_Konto.Text
                NewRow.Item(6) = cmb_DataOD.Value
                TovarenList_Artikli.Rows.Add(NewRow)
            End If
        Next
    End Sub
End Class
