' Drives the final print-and-save step for this document's item lines. A print button click picks
' a path by document type: one type goes to a scale-note print, and the others run _Krijo_Nalog
' and then book the financial postings for the current form mode before calling print. The print
' method asks a print-mode dialog for a mode. By that mode string, it runs the price and save
' routines, prints the lines and can fill ticket or constant-barcode label tables before closing
' the form. Option Compare Text makes every string comparison here case-insensitive, including the
' mode strings in Select Case. Article names for barcode labels come from a per-row database
' lookup that writes into two shared fields.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled by _Kthe_Art_Emri and read straight after each call in the KEB branch, so they only
    ''' ever hold the result of the latest lookup.
    ''' </summary>
    Dim _Art_Emri, _Art_Model As String

    Sub print()
        ' Validation runs again here even when print is reached from _Print_PLT, which has already
        ' called Kontrollo once.
        If Kontrollo() = False Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!! KUJDES  !!! Dikkat !!!")
            Exit Sub
        End If


        ' The mode is read from Nacin_Print below. If it matches none of the cases, nothing is
        ' saved or printed and the form stays open.
        Dim PrintForm As New MatEx_PLT_Print_mode
        PrintForm.Par_llojForme = "X"
        PrintForm.ShowDialog()

        ' Because of Option Compare Text, a mode such as "pfs" matches the "PFS" case.
        Select Case Nacin_Print

            Case "X"
                ' Every branch except the two SPLT ones runs Art_Ndrim_Cmim before Incizo_BTN_F9.
                ' The SPLT branches call only Incizo_BTN_F9.
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                Me.Close()
                Exit Sub
            Case "P"
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                print_Stavki()
                Me.Close()
                Exit Sub

                'Piketo sa skenera Preview
            Case "PFS"

                Art_Ndrim_Cmim()
                Incizo_BTN_F9()

                print_Stavki()
                Krijo_Art_Tiket_Bazen()
                ' Rows whose column 4 is not numeric, such as a blank row, get no ticket. A
                ' numeric 0 still gets one, and each qualifying row gets exactly one ticket
                ' whatever its quantity, built from columns 1, 2, 19 and 27.
                For x As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Rows(x).Cells(4).Value) Then
                        Incizo_Tiket_Artikujt(DG.Rows(x).Cells(1).Value, DG.Rows(x).Cells(2).Value, DG.Rows(x).Cells(19).Value, DG.Rows(x).Cells(27).Value, 1)
                    End If
                Next
                Dim TiketL As New MatEX_Prodazba_Print
                ' "TiketS" here and "TiketB" in the PFB branch are the only difference between
                ' those two branches.
                TiketL.Par_llojPrint = "TiketS"
                TiketL.ShowDialog()
                Me.Close()
                Exit Sub

                'Piketo sa Labele Bluetooth
            Case "PFB"

                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                print_Stavki()
                Krijo_Art_Tiket_Bazen()
                For x As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Rows(x).Cells(4).Value) Then
                        Incizo_Tiket_Artikujt(DG.Rows(x).Cells(1).Value, DG.Rows(x).Cells(2).Value, DG.Rows(x).Cells(19).Value, DG.Rows(x).Cells(27).Value, 1)
                    End If
                Next
                Dim TiketL As New MatEX_Prodazba_Print
                TiketL.Par_llojPrint = "TiketB"
                TiketL.ShowDialog()


                Me.Close()
                Exit Sub

                'Piketo bez matichen input preglednik
            Case "FS"

                ' Same as PFS but without print_Stavki, so only the tickets are printed.
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()

                Krijo_Art_Tiket_Bazen()
                For x As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Rows(x).Cells(4).Value) Then
                        Incizo_Tiket_Artikujt(DG.Rows(x).Cells(1).Value, DG.Rows(x).Cells(2).Value, DG.Rows(x).Cells(19).Value, DG.Rows(x).Cells(27).Value, 1)
                    End If
                Next
                Dim TiketL As New MatEX_Prodazba_Print
                TiketL.Par_llojPrint = "TiketS"
                TiketL.ShowDialog()


                Me.Close()
                Exit Sub

                'Piketo sa Labele Bluetooth
            Case "FB"
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                Krijo_Art_Tiket_Bazen()
                For x As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Rows(x).Cells(4).Value) Then
                        Incizo_Tiket_Artikujt(DG.Rows(x).Cells(1).Value, DG.Rows(x).Cells(2).Value, DG.Rows(x).Cells(19).Value, DG.Rows(x).Cells(27).Value, 1)
                    End If
                Next
                Dim TiketL As New MatEX_Prodazba_Print
                TiketL.Par_llojPrint = "TiketB"
                TiketL.ShowDialog()

                Me.Close()
                Exit Sub

                'Odma Incizo Stavkite bez dijalog preview i matichen input preglednik
            Case "S"
                Art_Ndrim_Cmim()
                Incizo_BTN_F9()
                Me.Close()
                Exit Sub

                'Incizo etiketi KonstantenBarKod
            Case "KEB"

                Art_Ndrim_Cmim()
                Incizo_BTN_F9()

                ' The table is fetched and emptied on each run, so it holds only lines from this
                ' document when the barcode form opens.
                Art_Kon_Select = Kthe_Art_Tabelen()

                If Art_Kon_Select.Rows.Count > 0 Then
                    Art_Kon_Select.Rows.Clear()
                End If

                For x As Integer = 0 To DG.Rows.Count - 1
                    ' AndAlso evaluates the > 0 test only for numeric values. A row with 3 in
                    ' column 4 gives one label row with quantity 3, while 0 or a blank is skipped.
                    If IsNumeric(DG.Rows(x).Cells(4).Value) AndAlso DG.Rows(x).Cells(4).Value > 0 Then
                        Dim Row As DataRow = Art_Kon_Select.NewRow()

                        ' _Art_Emri and _Art_Model are cleared by each lookup, so if it finds no
                        ' article or fails, the row gets an empty name and model.
                        _Kthe_Art_Emri(DG.Rows(x).Cells(1).Value)
                        ' Label row layout: column 27, article code, name, quantity, column 19,
                        ' model.
                        Row(0) = DG.Rows(x).Cells(27).Value
                        Row(1) = DG.Rows(x).Cells(1).Value
                        Row(2) = _Art_Emri
                        Row(3) = DG.Rows(x).Cells(4).Value
                        Row(4) = DG.Rows(x).Cells(19).Value
                        Row(5) = _Art_Model
                        Art_Kon_Select.Rows.Add(Row)
                    End If
                Next

                Dim KonstantenBarCode As New Mat_Kat_Art_Barcode
                KonstantenBarCode.Par_llojforme = "KEB"
                KonstantenBarCode.ShowDialog()
                Me.Close()
                Exit Sub


            ' Unlike the other branches, the return print passes a document number that CInt has
            ' rounded from the txt_Br_Kalk value.
            Case "SPLTPovratnica"
                Incizo_BTN_F9()
                print_Stavki()

                Dim PovratnicaPrintP As New MatEX_Prodazba_Print
                PovratnicaPrintP.Par_Clen32 = 0
                PovratnicaPrintP.Par_LlojDokumenti = "PovratnicaDob"
                PovratnicaPrintP.Par_FID = PrintFid
                PovratnicaPrintP.Par_llojPrint = "PovratnicaDob"
                PovratnicaPrintP.Par_BrDOk = CInt(txt_Br_Kalk.Value)
                PovratnicaPrintP.ShowDialog()
                Me.Close()
                Exit Sub

            Case "SPLT"
                Incizo_BTN_F9()
                print_Stavki()
                Me.Close()
                Exit Sub
        End Select

    End Sub


    ''' <summary>
    ''' Looks up name and model by internal article code through a bound parameter, not string
    ''' concatenation.
    ''' </summary>
    Sub _Kthe_Art_Emri(ByVal Shifra As String)
        _Art_Emri = ""
        _Art_Model = ""
        Try
            Dim DA_Del As MySqlDataAdapter
            Using Dbc_Del As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT_Del As New DataTable
            Dbc_Del.Open()
            DT_Del.Clear()
            'naplivanje tabela dg
            Dim Del_SQL As String = "SELECT Art_Emri, Art_Model FROM art WHERE art.Art_NrIntern = @Shifra;"
            Dim Del_Fill As New MySqlCommand
            DA_Del = New MySqlDataAdapter(Del_SQL, Dbc_Del)
            ' A Nothing code is sent as an empty string. Any error is swallowed and the fields
            ' stay empty.
            DA_Del.SelectCommand.Parameters.AddWithValue("@Shifra", If(Shifra, ""))
            DA_Del.Fill(DT_Del)
            Dbc_Del.Close()
            ' If several articles share the code, only the first returned row is used.
            If DT_Del.Rows.Count > 0 Then
                _Art_Emri = NotNull(DT_Del.Rows(0).Item(0), "")
                _Art_Model = NotNull(DT_Del.Rows(0).Item(1), "")
            End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Print.Click

        ' Document type 663130 takes the scale-note path, which skips _Krijo_Nalog and _Print_PLT,
        ' including its Kontrollo check.
        If Par_TipDok = "663130" Then
            _Print_Beleshka()
        Else
            _Krijo_Nalog()
            _Print_PLT()
        End If

        ' This runs after the print paths return, even though they call Me.Close. The dialog gets
        ' OdDoORGED 1 only in ONLINEprenos mode and 0 otherwise.
        If chkTovaren.Checked = True Then
            Dim Tov_Form As New MatEX__Tovarni_List_Par
            Tov_Form.Par_llojforme = "Insert"

            If Par_llojFormulari = "ONLINEprenos" Then
                Tov_Form.Par_OdDoORGED = 1
            Else
                Tov_Form.Par_OdDoORGED = 0
            End If

            Tov_Form.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Uses the Kant variants of the price and save routines, does not call Kontrollo, and closes
    ''' the form after the print dialog returns.
    ''' </summary>
    Sub _Print_Beleshka()


        Art_Ndrim_Cmim_Kant_Beelska()

        Incizo_BTN_F9_Kant_Beleska()

        Dim PrintFormular As New MatEX_Prodazba_Print
        PrintFormular.Par_llojPrint = "Mat_KantarskaBeleshka"
        PrintFormular.Par_OE = txt_PR1_konto.Text
        PrintFormular.Par_BrDOk = CInt(txt_Br_Kalk.Value)
        PrintFormular.Par_FID = PrintFid
        PrintFormular.ShowDialog()
        Me.Close()

    End Sub

    Sub _Print_PLT()
        ' Nothing is booked or cleared unless Kontrollo passes.
        If Kontrollo() = False Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!! KUJDES  !!! Dikkat !!!")
            Exit Sub
        End If
        ' Any other form mode books and prints nothing.
        Select Case Par_llojFormulari
            Case "PLT"

                Dim Naracatel_Naziv As String = ""

                ' Existing postings for this document are removed first, so saving again does not
                ' add a second set.
                Delete_Promet_Out_PLT(Stavki_FID, txt_PR1_konto.Text)

                ' A zero total posts nothing. When plateno_Opt_Box is 0, a single "Z" posting
                ' carries the total in the second amount column. Otherwise the payment dialog
                ' opens, then two "D" postings follow.
                If txt_Iznos_Faktura_SoDDB.Value = 0 Then
                ElseIf plateno_Opt_Box.Value = 0 Then

                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, "PLT: " & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value), PrintFid, My.Settings.App_user_id, Now, txt_Rok.Value, "", Funkcionet_Perbashketa.Kupuvac_ID)
                Else

                    ' Document types 663010 and 663020 get the "Priem :" text prefix, and every
                    ' other type gets "PLT :".
                    If Par_TipDok = "663010" Or Par_TipDok = "663020" Then
                        Naracatel_Naziv = "Priem :"
                    Else
                        Naracatel_Naziv = "PLT :"
                    End If

                    ' The dialog is prefilled with date, total, partner, description,
                    ' organisational unit and type 663800. Its outcome is not read here, so the
                    ' two postings below are made however the dialog is closed.
                    Dim f_Dogovor_Par As New MatEx_Financii_Blagajna_Par
                    f_Dogovor_Par.Par_VI = "I"
                    f_Dogovor_Par.mbush_cmb_ProdaznoMesto()
                    f_Dogovor_Par.mbush_cmb_Klient()
                    f_Dogovor_Par.Par_OldFID = PrintFid

                    f_Dogovor_Par.cmb_data.Value = cmb_Data.Value
                    f_Dogovor_Par.t_iznos.Value = rumb(txt_Iznos_Faktura_SoDDB.Value)
                    f_Dogovor_Par.cmb_Kupuvac.Value = txt_Dob_Konto.Text
                    f_Dogovor_Par.Par_llojforme = "Insert"
                    f_Dogovor_Par.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    f_Dogovor_Par.cmb_OE.Value = txt_PR1_konto.Text
                    f_Dogovor_Par.cmb_tip.Value = "663800"
                    f_Dogovor_Par.ShowDialog()

                    ' The first posting carries _Iznos_Drugi in the first amount column. The
                    ' second carries the rounded total in the second amount column.
                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "D", cmb_Data.Value, txt_Br_Kalk.Value, Naracatel_Naziv & txt_Faktura_BR.Text, "D", _Iznos_Drugi, 0, PrintFid, My.Settings.App_user_id, Now, txt_Rok.Value, "", Funkcionet_Perbashketa.Kupuvac_ID)
                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "D", cmb_Data.Value, txt_Br_Kalk.Value, Naracatel_Naziv & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value), PrintFid, My.Settings.App_user_id, Now, txt_Rok.Value, "", Funkcionet_Perbashketa.Kupuvac_ID)
                End If

                ' print re-runs Kontrollo and shows the print-mode dialog before anything else
                ' happens.
                print()

            Case "ONLINEprenos"
                Print_Online()

            Case "StornoPLT"
                ' The postings of the old document (Par_OldFid) are deleted, and the reversal is
                ' booked under NewFID. For a total of 1500, rumb is applied first and the result
                ' is multiplied by -1, giving -rumb(1500).
                Funkcionet_Perbashketa.Delete_Promet_Out_PLT(Par_OldFid, txt_PR1_konto.Text)
                If txt_Iznos_Faktura_SoDDB.Value = 0 Then
                Else
                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, "PLT : " & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value) * (-1), NewFID, My.Settings.App_user_id, Now, txt_Rok.Value, "", Funkcionet_Perbashketa.Kupuvac_ID)
                End If
                print()
            ' PriemOE books nothing here and goes straight to print.
            Case "PriemOE"
                print()
        End Select
    End Sub
End Class
