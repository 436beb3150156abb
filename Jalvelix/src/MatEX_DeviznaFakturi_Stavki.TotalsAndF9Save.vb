Option Compare Text
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    Dim PrintFID As String
    ''' <summary>
    ''' Totals the grid into the summary fields. Column 10 is summed as the value, column 11 as the
    ''' currency amount and column 4 as the quantity. The discount is column 7 times column 4. Empty
    ''' cells count as zero. If any cell fails to convert, the error is shown and none of the
    ''' summary fields are updated.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Try
            Dim Vkupno As Double = 0, Rabati As Double = 0, Devizna As Double = 0, VkupKolicina As Double = 0
            If DG.Rows.Count > 0 Then
                For I As Integer = 0 To DG.Rows.Count - 1
                    Vkupno += Funkcionet_Perbashketa.NotNull(DG(10, I).Value, 0)
                    Rabati += (Funkcionet_Perbashketa.NotNull(DG(7, I).Value, 0) * Funkcionet_Perbashketa.NotNull(DG(4, I).Value, 0))
                    Devizna += Funkcionet_Perbashketa.NotNull(DG(11, I).Value, 0)
                    VkupKolicina += Funkcionet_Perbashketa.NotNull(DG(4, I).Value, 0)
                Next
            End If
            ' Only the value total is rounded and the quantity is cut to 3 decimals. The discount
            ' and currency totals are kept exactly as summed.
            VV_Vkupno.Value = Funkcionet_Perbashketa.rumb(Vkupno)
            VV_Rabat.Value = Rabati
            VV_Devizna.Value = Devizna
            txt_VkupKolicina.Value = Funkcionet_Perbashketa.NUmDec2(VkupKolicina, 3)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_Otkazi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub
    ''' <summary>
    ''' Gives the current time as 14 digits, yyyyMMddHHmmss. Two calls in the same second return the
    ''' same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim DF As String = ""
        DF = Now.ToString("yyyy-MM-dd HH:mm:ss")
        DF = DF.Replace("-", "")
        DF = DF.Replace(" ", "")
        DF = DF.Replace(":", "")
        Return DF
    End Function
    Public Sub Incizo_BTN_F9()
        ' PrintFID is set before saving, so it still points at newFID even if a line fails to
        ' save.
        PrintFID = newFID
        ' One time stamp is taken for the whole save, so every line carries the same value.
        Dim Arka As String = Format(Now, "HH:mm:ss")
        Dim I As Integer, J As Integer
        Dim Progresi As New frm_progress
        Progresi.Show()
        Progresi.progress(0, DG.Rows.Count)
        Select Case Par_llojForme
            Case "Insert"

                If DG.Rows.Count > 0 Then
                    For I = 0 To DG.Rows.Count - 1
                        ' Only rows with a numeric quantity are saved. Other rows are skipped but
                        ' still move the progress bar.
                        If IsNumeric(DG(4, I).Value) Then
                            Try
                                ' If one line fails, a message is shown and the save stops there:
                                ' the rows after it and the total are not posted. The last argument
                                ' is column 18 raised by column 20 as a percent, for example 100
                                ' with 18 gives 118.
                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG(0, I).Value, Funkcionet_Perbashketa.NotNull(DG(1, I).Value, ""), Funkcionet_Perbashketa.NotNull(DG(2, I).Value, ""), Funkcionet_Perbashketa.NotNull(DG(16, I).Value, ""), DG(3, I).Value, DG(4, I).Value, DG(5, I).Value, DG(6, I).Value, DG(7, I).Value, DG(8, I).Value, DG(9, I).Value, DG(10, I).Value, DG(11, I).Value, DG(12, I).Value, Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Opis.Text), txt_valuta.Text, txt_Kurs.Value, Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Kup_Emri.Text), Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Adresa.Text), Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Vendi.Text), newFID, My.Settings.App_user_id, Now, My.Settings.Firma_Arka, 0, 0, 0, 0, Arka, txt_Neto.Value, txt_bruto.Value, txt_brPaleti.Value, txt_Tablica.Text, Funkcionet_Perbashketa.NotNull(DG(17, I).Value, ""), Funkcionet_Perbashketa.NotNull(txt_Opis_Faktura.Text, ""), Funkcionet_Perbashketa.NotNull(txt_parity.Text, ""), Funkcionet_Perbashketa.NotNull(txt_transporter.Text, ""), txt_VkupKolicina.Value, Funkcionet_Perbashketa.NotNull(DG(18, I).Value, 0), Funkcionet_Perbashketa.NotNull(DG(18, I).Value, 0) * ((Funkcionet_Perbashketa.NotNull(DG(20, I).Value, 0) / 100) + 1))

                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                Progresi.Close()
                                Exit Sub
                            End Try

                        End If
                        Progresi.progress(I, DG.Rows.Count)
                    Next
                    ' Posts the invoice total once, after all the lines. It uses VV_Vkupno, so the
                    ' totals must already be computed. Nothing is posted when the grid is empty.
                    Promet_Incizo("663700", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", cmb_DataOD.Value, txt_Br_Dok.Value, "D. F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, newFID, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
                End If

            Case "Update"
                If DG.Rows.Count > 0 Then
                    ' The old lines and postings under Par_OldFID are removed before the new ones
                    ' are written under newFID, and nothing restores them when a line fails below.
                    ' With an empty grid nothing is deleted.
                    Delete_MatStavki_Old(Par_OldFID)
                    Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)
                    For J = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG(4, J).Value) Then
                            Try
                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG(0, J).Value, Funkcionet_Perbashketa.NotNull(DG(1, J).Value, ""), Funkcionet_Perbashketa.NotNull(DG(2, J).Value, ""), Funkcionet_Perbashketa.NotNull(DG(16, J).Value, ""), DG(3, J).Value, DG(4, J).Value, DG(5, J).Value, DG(6, J).Value, DG(7, J).Value, DG(8, J).Value, DG(9, J).Value, DG(10, J).Value, DG(11, J).Value, DG(12, J).Value, Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Opis.Text), txt_valuta.Text, txt_Kurs.Value, Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Kup_Emri.Text), Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Adresa.Text), Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(txt_Vendi.Text), newFID, My.Settings.App_user_id, Now, My.Settings.Firma_Arka, 0, 0, 0, 0, Arka, txt_Neto.Value, txt_bruto.Value, txt_brPaleti.Value, txt_Tablica.Text, Funkcionet_Perbashketa.NotNull(DG(17, J).Value, ""), Funkcionet_Perbashketa.NotNull(txt_Opis_Faktura.Text, ""), Funkcionet_Perbashketa.NotNull(txt_parity.Text, ""), Funkcionet_Perbashketa.NotNull(txt_transporter.Text, ""), txt_VkupKolicina.Value, Funkcionet_Perbashketa.NotNull(DG(18, J).Value, 0), Funkcionet_Perbashketa.NotNull(DG(18, J).Value, 0) * ((Funkcionet_Perbashketa.NotNull(DG(20, J).Value, 0) / 100) + 1))
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                Progresi.Close()
                                Exit Sub
                            End Try

                        End If
                        Progresi.progress(J, DG.Rows.Count)
                    Next

                    ' This replaces the posting removed above, using the same account, side and
                    ' total as an insert.
                    Promet_Incizo("663700", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", cmb_DataOD.Value, txt_Br_Dok.Value, "D. F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, newFID, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
                End If
        End Select
        Progresi.Close()

    End Sub
End Class
