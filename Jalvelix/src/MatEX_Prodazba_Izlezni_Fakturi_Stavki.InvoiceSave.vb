' Saves the lines of an outgoing invoice and books its total in the trade book. A new document
' gets its number when it is inserted, and a changed document has its old lines deleted first.
' Each grid line with a value in column 2 is then written through Insert_Incizo_Stavki under
' newFID and one GUID for the whole document. Only the types 663550, 663552, 663450 and 663556
' save anything; every other type passes through without a write. A progress window runs for the
' whole save, and the constructor and Dispose here serve the same form.
Option Compare Text
' Members that only CalriFen's copy of MatEX_Prodazba_Izlezni_Fakturi_Stavki holds, merged into the copy that is built
' (Jalvelix's; the other copy is left out of the build, README).

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Management
Imports System.Security
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Sub Incizo_BTN_F9()

        ' Every save gets a fresh GUID, and all of that save's lines share it. A monthly invoice
        ' replaces it with Par_OldFIDGUI below, so the rewritten lines can be found under the same
        ' GUI again.
        Dim Dokument As String = System.Guid.NewGuid.ToString
        Dim temp_kon_616, temp_kon_663, Dat_Od, Dat_DO, temp_naso As String
        Dim i, Clen32, temp_ddv_broj, temp_OE As Integer
        Dim temp_OP As String
        Dim temp_Stavka As String

        ' PrintFID takes the same FID that the lines and the trade-book row are written under.
        PrintFID = newFID
        ' Clen32 is passed to every line as 1 or 0, following the checkbox.
        If chkbox_clen32.Checked = True Then Clen32 = 1 Else Clen32 = 0

        temp_OP = Format(Now, "HH:mm:ss")

        ' The document date and the current clock time are joined and parsed back with the same
        ' patterns that formatted them, so ParseExact gets the exact layout it expects. Only the
        ' Month and Year of _datatime are handed to each line.
        Dat_Od = Format(cmb_DataOD.Value, "dd.MM.yyyy")
        temp_naso = Format(Now, "HH:mm:ss")
        _datatime = Date.ParseExact(Dat_Od & " " & temp_naso, "dd.MM.yyyy HH:mm:ss", Nothing)

        temp_Stavka = ""
        ' Only the insert modes draw a new number, and only when neither multi-unit nor
        ' service-only is set. The other three combinations leave txt_Br_Dok as it already stands.
        If Par_llojForme = "Insert" Or Par_llojForme = "insertPOS" Or Par_llojForme = "faktura" Then

            If Par_MultiOE = 0 And Par_VetUsluga = 0 Then
                txt_Br_Dok.Value = Krijo_BrojDok_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_DataOD.Value, Par_MultiOE)

            ElseIf Par_MultiOE = 1 And Par_VetUsluga = 0 Then
            ElseIf Par_MultiOE = 0 And Par_VetUsluga = 1 Then
            ElseIf Par_MultiOE = 1 And Par_VetUsluga = 1 Then
            End If
        End If

        ' The window is shown before the Try, so the Finally below can close it even when a delete
        ' or the loop throws.
        Dim progres As frm_progress = New frm_progress
        progres.Show()
        Try
        progres.progress(0, DG.Rows.Count)

        Dim oe_kon As String = ""

        ' Option Compare Text makes these string cases case-insensitive.
        ' Every mode that saves a document writes its lines; a changed document's old lines give way
        ' to the ones in the grid first.
        Select Case Par_llojForme
            ' A mode missing from this list saves nothing, and it shows no message either.
            Case "insertPOS", "Insert", "Update", "faktura", "faktura-plt", "profaktura", "InsertStorno", "StornoUpdate", "InsertFakturaNOMAT", "Mesecno"
                If Par_llojForme = "Update" Or Par_llojForme = "StornoUpdate" Then Delete_MatStavki_Old(Par_OldFID)
                ' A monthly invoice, read by its GUI, is written again under that GUI and its unit.
                If Par_llojForme = "Mesecno" Then
                    Delete_MatStavki_Old_GUI(Par_OldFIDGUI)
                    Dokument = Par_OldFIDGUI
                    ' Setting the unit here matters, because txt_PR1_konto feeds both oe_kon and
                    ' the trade-book check below.
                    txt_PR1_konto.Text = Par_ProdaznoMesto
                End If
                Select Case Par_TipDok
                    ' Both branches under Firma_EdbMK run the same steps. A change made to one of
                    ' them does not reach the other.
                    Case "663550", "663552", "663450", "663556"

                        If My.Settings.Firma_EdbMK = 0 Then

                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1

                                    ' Rows with an empty column 2, such as a blank last row, are
                                    ' skipped entirely.
                                    temp_Stavka = NotNull(DG(2, i).Value, "")
                                    If temp_Stavka <> "" Then
                                        Try
                                            ' The checkbox in column 14 goes to the line as 1 or
                                            ' 0.
                                            If DG(14, i).Value = True Then temp_ddv_broj = 1 Else temp_ddv_broj = 0

                                            ' In multi-unit mode each line carries its own unit in
                                            ' column 33. A non-numeric value there becomes an
                                            ' empty unit rather than the header's account.
                                            If Par_MultiOE = 1 Then
                                                If IsNumeric(DG(33, i).Value) Then oe_kon = DG(33, i).Value Else oe_kon = ""
                                            Else
                                                oe_kon = txt_PR1_konto.Text
                                            End If

                                            ' Null cells in most columns become "" or 0 through
                                            ' NotNull, but columns 4 to 13, 15, 29 and 30 are
                                            ' passed as they are. The company and customer texts
                                            ' go through ixmelix_char_convert, and the customer's
                                            ' name and address are also passed unconverted.
                                            Call Insert_Incizo_Stavki(oe_kon, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value,
                                                         cmb_DatumDO.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, Clen32,
                                                         NotNull(DG(0, i).Value, ""), NotNull(DG(1, i).Value, ""), NotNull(DG(2, i).Value, ""),
                                                         NotNull(DG(3, i).Value, ""), DG(4, i).Value, DG(5, i).Value, DG(6, i).Value,
                                                         DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value,
                                                         DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, temp_ddv_broj, DG(15, i).Value,
                                                         newFID, My.Settings.App_user_id, Now, temp_OP, txt_Opis.Text, NotNull(DG(22, i).Value, ""), Dokument,
                                                         Par_Analitic, NotNull(DG(23, i).Value, 0),
                                                         ixmelix_char_convert(My.Settings.Firma_Emri),
                                                         ixmelix_char_convert(My.Settings.Firma_Adresa),
                                                         ixmelix_char_convert(My.Settings.Firma_Mesto), My.Settings.Firma_Ziro1,
                                                         My.Settings.Firma_Depo1, ixmelix_char_convert(My.Settings.Firma_Depo1), ixmelix_char_convert(Fak_Kupuvac),
                                                         ixmelix_char_convert(Fak_Kupuvac_Adresa), ixmelix_char_convert(Fak_Kupuvac_Mesto),
                                                         "Фактура бр.: ", VV_Vkupno.Value, Fak_Kupuvac, Fak_Kupuvac_Adresa, Fak_Kupuvac_Mesto, My.Settings.App_User_login,
                                                         _datatime.Month, _datatime.Year, Fak_Kupuvac_ID, cmb_komercialist.Value, txt_fakturaOpis.Text,
                                                         NotNull(DG(27, i).Value, 0), NotNull(DG(28, i).Value, 0), txt_kurs.Value, cmb_Valuta.Value,
                                                         DG(29, i).Value, DG(30, i).Value, NotNull(DG(31, i).Value, 0), NotNull(DG(32, i).Value, 0),
                                                         Fak_Kupuvac_ID, Par_MultiOE, NotNull(txt_Sub_Kupuvac.Text, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0))
                                        Catch ex As Exception
                                            ' A failing line only shows its exception and the loop
                                            ' moves on. The remaining lines are still written, and
                                            ' the trade-book entry below still runs.
                                            MsgBox(ex.ToString)
                                        End Try
                                    End If

                                    ' The progress value is the zero-based index i, so the last
                                    ' call reports the row count minus one.
                                    progres.progress(i, DG.Rows.Count)
                                Next

                                ' An empty unit account writes no trade-book row.
                                If txt_PR1_konto.Text = Nothing Or txt_PR1_konto.Text = "" Then
                                Else
                                    ' The check above skips an empty account, and Left accepts
                                    ' shorter ones. Only accounts starting with "663" are booked to the
                                    ' sales ledger.
                                    temp_kon_663 = Microsoft.VisualBasic.Strings.Left(txt_PR1_konto.Text, 3)
                                    ' Only the first three characters are compared. For example,
                                    ' "663001" gives "663" and is booked, while "660001" gives
                                    ' "660" and is not.
                                    If temp_kon_663 = "663" Then
                                        ' A zero total writes nothing. Otherwise one row per
                                        ' document is written, carrying the total rounded by rumb,
                                        ' under newFID.
                                        If VV_Vkupno.Value = 0 Then
                                        Else
                                            PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, Par_TipDok, txt_Br_Dok.Value, "F-ra: " + txt_Faktura_BR.Text, cmb_DataOD.Value, 0, 0, rumb(VV_Vkupno.Value), "", 0, 0, 0, newFID, 0)
                                        End If
                                    End If
                                End If
                            End If


                        Else
                            ' This branch repeats the line loop and the trade-book step above
                            ' unchanged.
                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1

                                    temp_Stavka = NotNull(DG(2, i).Value, "")
                                    If temp_Stavka <> "" Then


                                        Try
                                            If DG(14, i).Value = True Then temp_ddv_broj = 1 Else temp_ddv_broj = 0

                                            If Par_MultiOE = 1 Then
                                                ' As above, a non-numeric column 33 leaves the line
                                                ' without a unit.
                                                If IsNumeric(DG(33, i).Value) Then oe_kon = DG(33, i).Value Else oe_kon = ""
                                            Else
                                                oe_kon = txt_PR1_konto.Text
                                            End If

                                            Call Insert_Incizo_Stavki(oe_kon, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value,
                                                         cmb_DatumDO.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, Clen32,
                                                         NotNull(DG(0, i).Value, ""), NotNull(DG(1, i).Value, ""), NotNull(DG(2, i).Value, ""),
                                                         NotNull(DG(3, i).Value, ""), DG(4, i).Value, DG(5, i).Value, DG(6, i).Value,
                                                         DG(7, i).Value, DG(8, i).Value, DG(9, i).Value, DG(10, i).Value,
                                                         DG(11, i).Value, DG(12, i).Value, DG(13, i).Value, temp_ddv_broj, DG(15, i).Value,
                                                         newFID, My.Settings.App_user_id, Now, temp_OP, txt_Opis.Text, NotNull(DG(22, i).Value, ""), Dokument,
                                                         Par_Analitic, NotNull(DG(23, i).Value, 0),
                                                         ixmelix_char_convert(My.Settings.Firma_Emri),
                                                         ixmelix_char_convert(My.Settings.Firma_Adresa),
                                                         ixmelix_char_convert(My.Settings.Firma_Mesto), My.Settings.Firma_Ziro1,
                                                         My.Settings.Firma_Depo1, ixmelix_char_convert(My.Settings.Firma_Depo1), ixmelix_char_convert(Fak_Kupuvac),
                                                         ixmelix_char_convert(Fak_Kupuvac_Adresa), ixmelix_char_convert(Fak_Kupuvac_Mesto),
                                                         "Фактура бр.: ", VV_Vkupno.Value, Fak_Kupuvac, Fak_Kupuvac_Adresa, Fak_Kupuvac_Mesto, My.Settings.App_User_login,
                                                         _datatime.Month, _datatime.Year, Fak_Kupuvac_ID, cmb_komercialist.Value, txt_fakturaOpis.Text,
                                                         NotNull(DG(27, i).Value, 0), NotNull(DG(28, i).Value, 0), txt_kurs.Value, cmb_Valuta.Value,
                                                         DG(29, i).Value, DG(30, i).Value, NotNull(DG(31, i).Value, 0), NotNull(DG(32, i).Value, 0),
                                                         Fak_Kupuvac_ID, Par_MultiOE, NotNull(txt_Sub_Kupuvac.Text, ""), NotNull(DG(17, i).Value, 0), NotNull(DG(18, i).Value, 0))
                                        Catch ex As Exception
                                            ' A failed line is reported and skipped, and saving
                                            ' continues with the next row.
                                            MsgBox(ex.ToString)
                                        End Try
                                    End If

                                    progres.progress(i, DG.Rows.Count)
                                Next

                                If txt_PR1_konto.Text = Nothing Or txt_PR1_konto.Text = "" Then
                                Else
                                    ' As above, only a unit account beginning with "663" is
                                    ' booked, and only when the total is not zero.
                                    temp_kon_663 = Microsoft.VisualBasic.Strings.Left(txt_PR1_konto.Text, 3)
                                    If temp_kon_663 = "663" Then
                                        If VV_Vkupno.Value = 0 Then
                                        Else
                                            PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, Par_TipDok, txt_Br_Dok.Value, "F-ra: " + txt_Faktura_BR.Text, cmb_DataOD.Value, 0, 0, rumb(VV_Vkupno.Value), "", 0, 0, 0, newFID, 0)
                                        End If
                                    End If
                                End If
                            End If

                        End If

                        ' The flag is set to 1 after the lines and the book row have been handled,
                        ' and only for these four types.
                        _POS_U_Shtyp_Isp_Fak = 1
                    ' Other document types reach here after any old lines have already been
                    ' deleted, and then nothing new is written.
                    Case Else

                End Select
        End Select

        Finally
        ' This runs whether the save ended normally or threw, so the progress window never stays
        ' open.
        progres.Close()
        End Try

    End Sub
    ''' <summary>
    ''' The designer-built controls that Incizo_BTN_F9 reads exist only after InitializeComponent
    ''' has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit dispose. The base form's
        ' Dispose runs in the Finally even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
