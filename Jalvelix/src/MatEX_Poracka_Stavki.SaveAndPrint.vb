' Saves the line items of an order from the grid DG and can then open a print form for them.
' _Snimi and _Print both check the input with Kontrollo, and if it fails they show a message in
' the interface language. If it passes, they call Incizo_BTN_F9, which builds one timestamp FID
' and one GUID for the whole save, works out the dates and, on insert, the document and order
' numbers, and then writes each qualifying row through _Insert_Incizo_Stavki_Ispratnica.
' Incizo_BTN_F9 sets snimanje_Greska and PrintFID, and the callers read them afterwards, so it
' must run first. Option Compare Text makes the string tests here ignore case, so "INSERT" matches
' "insert" in the Select Case.
Option Compare Text
Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form


#Region "VARIABLAT"


    ''' <summary>
    ''' Holds the FID of the latest save so that _Print can pass it to the print form, which then
    ''' shows the rows written under that FID.
    ''' </summary>
    Private PrintFID As String
    ' Set when a line could not be written; the save and print buttons then keep the form open.
    Private snimanje_Greska As Boolean

#End Region


    ''' <summary>
    ''' Copies columns 0, 1, 19 and 2 of the given row into the article fields. When the grid has
    ''' rows, any exception while reading is caught and ignored, which can leave some fields updated
    ''' and others not.
    ''' </summary>
    Public Sub Grup_Art_Change(Row As Integer)

        If DG.Rows.Count > 0 Then
            Try
                A_rbr.Text = DG(0, Row).Value
                A_sifra.Text = DG(1, Row).Value
                A_barkod.Text = DG(19, Row).Value
                A_Naziv.Text = DG(2, Row).Value
            Catch ex As Exception

            End Try
        Else
            A_rbr.Text = DG(0, Row).Value
            A_sifra.Text = DG(1, Row).Value
            A_barkod.Text = DG(19, Row).Value
            A_Naziv.Text = DG(2, Row).Value

        End If
    End Sub

    ''' <summary>
    ''' Takes the current local time as yyyyMMddHHmmss and strips the separators, giving 14 digits;
    ''' a time of 09:05:07 ends the value in "090507". Two calls within the same second return the
    ''' same value.
    ''' </summary>
    Function Krijo_FID() As String
        Dim Data As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Data = Data.Replace("-", "")
        Data = Data.Replace(" ", "")
        Data = Data.Replace(":", "")
        Return Data
    End Function

    ''' <summary>
    ''' Pads a month to two digits: 3 gives "03" and 12 gives "12". Months 1 to 12 always give
    ''' exactly two characters.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim Rezultati As String = ""
        If vlera <= 9 Then
            Rezultati = "0" & vlera
        ElseIf vlera >= 10 Then
            Rezultati = vlera
        End If
        Return Rezultati
    End Function

    ''' <summary>
    ''' The flag is cleared first, so an error from an earlier attempt does not stop this save from
    ''' closing or printing the form.
    ''' </summary>
    Sub Incizo_BTN_F9()
        snimanje_Greska = False
        Dim F_Data_F_Skadence As Date
        Dim F_Data_Dok As Date
        Dim F_Data_Doknow As Date

        Dim F_Data As String
        Dim F_Data_Porosi As String
        Dim PRZ_Vreme As String

        Dim _data_dobi As String
        Dim _Data_Mesec As Integer
        Dim Data_Koristenje As Integer

        'Random GUID
        Dim _ReffID As Guid = System.Guid.NewGuid()
        Dim FID_ID As String = _ReffID.ToString()
        ' FID is kept in PrintFID so that the print step can find the rows this call writes.
        Dim FID As String = Krijo_FID()
        PrintFID = FID

        F_Data = Format(cmb_Data.Value, "dd.MM.yyyy")
        _data_dobi = Format(Now, "dd.MM.yyyy")
        F_Data_Porosi = Format(cmb_data_porosi.Value, "dd.MM.yyyy")
        PRZ_Vreme = Format(Now, "HH:mm:ss")
        ' Each of these three values joins a date chosen on the form, or today, with the current
        ' time of day. F_Data_Dok uses cmb_Data, F_Data_Doknow uses today and F_Data_F_Skadence
        ' uses the order date. The format strings match on both sides, so the text parses back.
        F_Data_Dok = DateTime.ParseExact(F_Data & " " & PRZ_Vreme, "dd.MM.yyyy HH:mm:ss", Nothing)
        F_Data_Doknow = DateTime.ParseExact(_data_dobi & " " & PRZ_Vreme, "dd.MM.yyyy HH:mm:ss", Nothing)
        F_Data_F_Skadence = DateTime.ParseExact(F_Data_Porosi & " " & PRZ_Vreme, "dd.MM.yyyy HH:mm:ss", Nothing)


        ' The month comes from the document date in cmb_Data, not from today, and it feeds the
        ' order number below.
        _Data_Mesec = F_Data_Dok.Month

        ' Every row is written with 0 in this position.
        Data_Koristenje = 0

        Dim _sdsend As Date = CDate(cmb_Data.Value)


        ' Only a new document gets a number here; on update the numbers already on the form are
        ' kept.
        If Par_llojForme = "insert" Then
            ' Krijo_BrojDok_Isprat_OUT takes the document type, the account and the chosen date,
            ' and its result becomes the document number.
            txt_Br_Dok.Text = Krijo_BrojDok_Isprat_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_Data.Value, 0)
            ' The order number is the document number, then the two-digit month of cmb_Data, then
            ' "/", the year of cmb_Data and "POR". Document 45 in month 3 gives "4503/" followed by
            ' the year and "POR". Both the month and the year come from the chosen date.
            txt_Poracka_BR.Text = txt_Br_Dok.Text & GenerateID(_Data_Mesec) & "/" & F_Data_Dok.Year & "POR"
        End If

        Dim Opisi As String = ""
        ' A description longer than 95 characters is cut to its first 93; one of 94 or 95
        ' characters is kept whole. A 100-character text becomes 93 characters.
        If txt_Opis.Text.Length > 95 Then
            Opisi = txt_Opis.Text.Substring(0, 93)
        Else
            Opisi = txt_Opis.Text
        End If
        ' The shortened text is written back, so every row and the form itself carry the same
        ' description.
        txt_Opis.Text = Opisi

        ' Rows are written only for the modes "insert" and "update" with document types "000222"
        ' or "000333". Any other combination writes nothing and leaves snimanje_Greska False, so
        ' the caller still closes the form.
        Select Case Par_llojForme

            Case "insert"

                Select Case Par_TipDok

                    ' Both document types pass the same arguments; they differ only in Par_TipDok,
                    ' which is passed through.
                    Case "000222"

                        If DG.Rows.Count > 0 Then
                            For n = 0 To DG.Rows.Count - 1

                                ' A row is written only when column 6 is numeric and column 1
                                ' holds a value; all other rows are skipped without a message.
                                If IsNumeric(DG(6, n).Value) = True Then
                                    If DG(1, n).Value = Nothing Then
                                    Else
                                        ' Each row has its own Try. A failing row shows its
                                        ' exception and ends the save there, so the rows after it
                                        ' are not written and rows already written stay written.
                                        Try
                                            ' Every row of one save gets the same FID, FID_ID,
                                            ' document number, order number and dates; only the DG
                                            ' cells change from row to row.
                                            _Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, Kupuvac_Konto, Par_TipDok, F_Data_Dok, txt_Br_Dok.Value,
                                                 txt_Poracka_BR.Text,
                                                 DG(0, n).Value, DG(1, n).Value, DG(2, n).Value, DG(3, n).Value, DG(6, n).Value,
                                                 DG(7, n).Value, DG(8, n).Value, DG(9, n).Value, DG(10, n).Value, DG(11, n).Value,
                                                 DG(12, n).Value, DG(13, n).Value, DG(14, n).Value, 0, Data_Koristenje, DG(15, n).Value, FID,
                                                 My.Settings.App_user_id, F_Data_Doknow, 0, CStr(F_Data_Doknow), txt_Opis.Text, NotNull(DG(4, n).Value, ""), FID_ID,
                                                 NotNull(DG(5, n).Value, 0), My.Settings.Prg_Dev_Valuta, My.Settings.Prg_Dev_Kurs, 0, 0, Kupuvac_Emri, Kupuvac_Adresa, Kupuvac_Mesto,
                                                 NotNull(cmb_komercialist.Value, ""), txt_FakturaOpis.Text, "", "", cmb_Kupuvac.Value, 0, F_Data_Porosi, DG(17, n).Value)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try

                                    End If
                                End If
                            Next
                        End If

                    ' This branch matches the "000222" branch, including the per-row Try that
                    ' stops the save at the first failing row.
                    Case "000333"

                        If DG.Rows.Count > 0 Then
                            For n = 0 To DG.Rows.Count - 1

                                If IsNumeric(DG(6, n).Value) = True Then
                                    If DG(1, n).Value = Nothing Then
                                    Else
                                        Try
                                            _Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, Kupuvac_Konto, Par_TipDok, F_Data_Dok, txt_Br_Dok.Value,
                                                 txt_Poracka_BR.Text,
                                                 DG(0, n).Value, DG(1, n).Value, DG(2, n).Value, DG(3, n).Value, DG(6, n).Value,
                                                 DG(7, n).Value, DG(8, n).Value, DG(9, n).Value, DG(10, n).Value, DG(11, n).Value,
                                                 DG(12, n).Value, DG(13, n).Value, DG(14, n).Value, 0, Data_Koristenje, DG(15, n).Value, FID,
                                                 My.Settings.App_user_id, F_Data_Doknow, 0, CStr(F_Data_Doknow), txt_Opis.Text, NotNull(DG(4, n).Value, ""), FID_ID,
                                                 NotNull(DG(5, n).Value, 0), My.Settings.Prg_Dev_Valuta, My.Settings.Prg_Dev_Kurs, 0, 0, Kupuvac_Emri, Kupuvac_Adresa, Kupuvac_Mesto,
                                                 NotNull(cmb_komercialist.Value, ""), txt_FakturaOpis.Text, "", "", cmb_Kupuvac.Value, 0, F_Data_Porosi, DG(17, n).Value)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try

                                    End If
                                End If
                            Next
                        End If

                End Select

            ' An update replaces the stored rows. It deletes everything under the previous FID and
            ' writes the grid again under the new FID made above.
            Case "update"

                Select Case Par_TipDok
                    Case "000222"

                        ' The delete runs before any insert. If a row then fails, the old rows are
                        ' already gone and only the rows before the failing one exist under the
                        ' new FID.
                        _Delete_Isprat_Out(Par_OldFID)

                        If DG.Rows.Count > 0 Then
                            For n = 0 To DG.Rows.Count - 1

                                If IsNumeric(DG(6, n).Value) = True Then
                                    If DG(1, n).Value = Nothing Then
                                    Else
                                        Try
                                            _Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, Kupuvac_Konto, Par_TipDok, F_Data_Dok, txt_Br_Dok.Value,
                                                 txt_Poracka_BR.Text,
                                                 DG(0, n).Value, DG(1, n).Value, DG(2, n).Value, DG(3, n).Value, DG(6, n).Value,
                                                 DG(7, n).Value, DG(8, n).Value, DG(9, n).Value, DG(10, n).Value, DG(11, n).Value,
                                                 DG(12, n).Value, DG(13, n).Value, DG(14, n).Value, 0, Data_Koristenje, DG(15, n).Value, FID,
                                                 My.Settings.App_user_id, F_Data_Doknow, 0, CStr(F_Data_Doknow), txt_Opis.Text, NotNull(DG(4, n).Value, ""), FID_ID,
                                                 NotNull(DG(5, n).Value, 0), My.Settings.Prg_Dev_Valuta, My.Settings.Prg_Dev_Kurs, 0, 0, Kupuvac_Emri, Kupuvac_Adresa, Kupuvac_Mesto,
                                                 NotNull(cmb_komercialist.Value, ""), txt_FakturaOpis.Text, "", "", cmb_Kupuvac.Value, 0, F_Data_Porosi, DG(17, n).Value)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try

                                    End If
                                End If
                            Next
                        End If
                    Case "000333"

                        ' The same delete-then-rewrite order applies to document type "000333".
                        _Delete_Isprat_Out(Par_OldFID)

                        If DG.Rows.Count > 0 Then
                            For n = 0 To DG.Rows.Count - 1

                                If IsNumeric(DG(6, n).Value) = True Then
                                    If DG(1, n).Value = Nothing Then
                                    Else
                                        Try
                                            _Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, Kupuvac_Konto, Par_TipDok, F_Data_Dok, txt_Br_Dok.Value,
                                                 txt_Poracka_BR.Text,
                                                 DG(0, n).Value, DG(1, n).Value, DG(2, n).Value, DG(3, n).Value, DG(6, n).Value,
                                                 DG(7, n).Value, DG(8, n).Value, DG(9, n).Value, DG(10, n).Value, DG(11, n).Value,
                                                 DG(12, n).Value, DG(13, n).Value, DG(14, n).Value, 0, Data_Koristenje, DG(15, n).Value, FID,
                                                 My.Settings.App_user_id, F_Data_Doknow, 0, CStr(F_Data_Doknow), txt_Opis.Text, NotNull(DG(4, n).Value, ""), FID_ID,
                                                 NotNull(DG(5, n).Value, 0), My.Settings.Prg_Dev_Valuta, My.Settings.Prg_Dev_Kurs, 0, 0, Kupuvac_Emri, Kupuvac_Adresa, Kupuvac_Mesto,
                                                 NotNull(cmb_komercialist.Value, ""), txt_FakturaOpis.Text, "", "", cmb_Kupuvac.Value, 0, F_Data_Porosi, DG(17, n).Value)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try

                                    End If
                                End If
                            Next
                        End If
                End Select
        End Select
    End Sub
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        _Snimi()
    End Sub
    ''' <summary>
    ''' Validates the grid, then saves, then closes the form. When the check fails, nothing is
    ''' written and the form stays open.
    ''' </summary>
    Public Sub _Snimi()
        If Kontrollo() = False Then
            ' "mk" and any language code not listed get the Macedonian message; "sq" and "tr" get
            ' their own shorter texts.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bilgileri kontrol edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            ' The form closes once the save loop ends; a row that could not be written has ended
            ' the save with its message and keeps the form open.
            Me.UseWaitCursor = True
            ' The wait cursor is shown only around the save. It is switched off before the flag is
            ' checked, so it is also reset on failure.
            Incizo_BTN_F9()
            Me.UseWaitCursor = False
            If snimanje_Greska Then Exit Sub
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Hands the click to _F12.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        _F12()
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        _Print()
    End Sub
    ''' <summary>
    ''' Runs the same check and save as _Snimi and then shows the print form for the rows just
    ''' written.
    ''' </summary>
    Public Sub _Print()
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bilgileri kontrol edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            Incizo_BTN_F9()
            ' A failed row leaves the form open and opens no print form, because the rows under
            ' PrintFID may be incomplete.
            If snimanje_Greska Then Exit Sub

            Dim _Forma As New MatEX_Prodazba_Print
            ' The print form gets the mode "Poracka" and the FID of this save; the other
            ' parameters are passed as empty, zero or Nothing.
            _Forma.Par_llojPrint = "Poracka"
            _Forma.Par_LlojDokumenti = ""
            _Forma.Par_PrintCeniIsp = 0
            _Forma.Par_Deviza = 0
            _Forma.Par_FID = PrintFID
            _Forma.Par_Pr1 = ""
            _Forma.Par_Datum = Nothing
            ' ShowDialog blocks until the print form closes. The form is then disposed, and only
            ' after that does this form close.
            _Forma.ShowDialog()
            _Forma.Dispose()
            Close()
        End If

    End Sub
    ''' <summary>
    ''' Hands the click to _Print_Kratko, which does not run the save shown here.
    ''' </summary>
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        _Print_Kratko()
    End Sub

End Class
