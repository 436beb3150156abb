' Handles the code and barcode fields of a form that creates or edits rows of the MySQL table art.
' Lloj_Forme selects the behaviour: "Insert" or "Update", matched case-insensitively like every
' string "=" here under Option Compare Text. Leaving the code field normalizes the code, rejects
' one already in art.Art_NrIntern and builds a barcode when that field is empty. Leaving the
' barcode field rejects a barcode already in art.Art_ID and, on insert, derives the code from the
' barcode or takes Next_Konto's lowest free number. Each lookup opens its own connection from
' My.Settings.DBConnStr and closes it after filling.
Option Compare Text

Imports Infragistics.Win
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports BarcodeLib
Imports Infragistics.Win.UltraWinEditors
Imports System.Math


Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_ime_DE As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_ime_EN As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ime_SQ As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ime_MK As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Naziv_Pc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_web As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txt_HSCode As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Prodhimtar As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_dev_Gar As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_cena_Gar As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opt_Tipcena As Infragistics.Win.UltraWinEditors.UltraOptionSet


    ''' <summary>
    ''' In Update mode this is compared with txt_Bkode, so it holds the article's stored Art_ID,
    ''' which this form treats as the barcode.
    ''' </summary>
    Property Art_ID As String

    ''' <summary>
    ''' Only "Insert" and "Update" are acted on by the leave handlers; any other value skips their
    ''' checks.
    ''' </summary>
    Property Lloj_Forme As String    'Zgjedhja nga Insert/Update/Delete

    ''' <summary>
    ''' Formats the local time and strips the separators, giving a 14-digit year-to-second string.
    ''' Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim ret_val As String
        ret_val = DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        ret_val = ret_val.Replace("-", "")
        ret_val = ret_val.Replace(" ", "")
        ret_val = ret_val.Replace(":", "")
        Return ret_val
    End Function

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' While either button has focus, False passes the key on so Enter can press the button.
        ' Elsewhere Enter is replaced by a Tab keystroke, and True stops the Enter itself.
        If BTN_PRODOLZI.Focused = True Or btn_Otkazi.Focused = True Then
            Return False 'Or Key=Tab/Enter
        ElseIf keyData = Keys.Enter Then
            SendKeys.Send("{Tab}")
            Return True

        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Left-pads a whole number with zeros to six characters, e.g. 42 gives "000042". Values above
    ''' 99999 come back unpadded. A string argument is converted to Double first, so "0042" also
    ''' gives "000042" and non-numeric text throws.
    ''' </summary>
    Private Function GenerateID(vlera As Double) As String
        Dim ret_val As String
        ret_val = ""

        If vlera <= 9 Then
            ret_val = "00000" & vlera
        ElseIf vlera <= 99 Then
            ret_val = "0000" & vlera
        ElseIf vlera <= 999 Then
            ret_val = "000" & vlera
        ElseIf vlera <= 9999 Then
            ret_val = "00" & vlera
        ElseIf vlera <= 99999 Then
            ret_val = "0" & vlera
        ElseIf vlera > 99999 Then
            ret_val = vlera.ToString
        End If


        Return ret_val

    End Function

    ''' <summary>
    ''' Returns True when at least one art row has this internal code. A Nothing argument is
    ''' searched as the empty string. Errors from Open or Fill reach the caller as exceptions; the
    ''' Finally only ensures Close after a Fill attempt.
    ''' </summary>
    Public Function Art_ID_nrintern_Egziston(ByVal artikulli_id As String) As Boolean

        Dim MaticoCon As New MySqlConnection

        MaticoCon.ConnectionString = My.Settings.DBConnStr

        Dim Dt_test As New DataTable
        Dim sqlstr As String = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID FROM art WHERE art.Art_NrIntern = @Art_NrIntern "

        MaticoCon.Open()
        Dim Test_cmd As New MySqlDataAdapter(sqlstr, MaticoCon)
        Test_cmd.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", If(artikulli_id, ""))
        Try
        Test_cmd.Fill(Dt_test)
        Finally
        MaticoCon.Close()
        End Try

        If Dt_test.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same lookup as Art_ID_nrintern_Egziston but on art.Art_ID, which the barcode field is
    ''' checked against.
    ''' </summary>
    Public Function Art_ID_Egziston(ByVal artikulli_id As String) As Boolean

        Dim MaticoCon As New MySqlConnection

        MaticoCon.ConnectionString = My.Settings.DBConnStr

        Dim Dt_test As New DataTable
        Dim sqlstr As String = " SELECT art.Art_ID, art.Art_NrIntern FROM art WHERE art.Art_ID = @Art_ID; "

        MaticoCon.Open()
        Dim Test_cmd As New MySqlDataAdapter(sqlstr, MaticoCon)
        Test_cmd.SelectCommand.Parameters.AddWithValue("@Art_ID", If(artikulli_id, ""))
        Try
        Test_cmd.Fill(Dt_test)
        Finally
        MaticoCon.Close()
        End Try

        If Dt_test.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub txt_Sifra_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Sifra.Leave

        Select Case Lloj_Forme

            Case "Insert"

                ' A database error clears the field and returns focus, since the code could not be
                ' checked. Other errors, such as a non-numeric code that GenerateID cannot convert,
                ' are swallowed and the field is then left as typed.
                Try

                    ' With the setting at 0, the typed code is rewritten to its six-digit form
                    ' before the duplicate check, so the check sees the padded value.
                    If My.Settings.Prg_Opt_Art_Barcode_Char = 0 Then
                        txt_Sifra.Text = GenerateID(txt_Sifra.Text)
                    End If

                    If Art_ID_nrintern_Egziston(txt_Sifra.Text) Then

                        ' The "tr" branch reuses the Albanian text, and any other language falls
                        ' back to the Macedonian one.
                        If _gjuha() = "mk" Then
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        Else
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        End If

                        ' Clearing and reselecting keeps the user in the field, and Exit Sub skips
                        ' building the barcode from a rejected code.
                        txt_Sifra.Text = ""
                        txt_Sifra.Select()
                        Exit Sub

                    End If

                    ' An empty barcode becomes "9" plus the code padded twice, e.g. "000042" gives
                    ' "9000042000042" (13 characters). Codes over six characters are not cut, so
                    ' the result is longer. Setting Text does not raise txt_Bkode.Leave, so this
                    ' barcode is not checked against art.Art_ID here.
                    If txt_Bkode.Text = Nothing Or txt_Bkode.Text = "" Then
                        txt_Bkode.Text = "9" + txt_Sifra.Text.PadLeft(6, "0") + txt_Sifra.Text.PadLeft(6, "0")
                    End If

                Catch ex As MySqlException
                    MsgBox(ex.Message, vbCritical)
                    txt_Sifra.Text = ""
                    txt_Sifra.Select()
                Catch ex As Exception

                End Try

            ' In Update mode the code is left as typed and not checked.
            Case "Update"

        End Select

    End Sub

    ''' <summary>
    ''' An empty field passes through both cases untouched. Any other value is first normalized by
    ''' FixBarKod, and the stored result is what gets checked.
    ''' </summary>
    Private Sub txt_Bkode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Bkode.Leave

        Select Case Lloj_Forme

            Case "Insert"
                If txt_Bkode.Text = Nothing Then

                Else
                    txt_Bkode.Text = FixBarKod(txt_Bkode.Text)


                    If Art_ID_Egziston(txt_Bkode.Text) Then

                        If _gjuha() = "mk" Then
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        Else
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        End If

                        txt_Bkode.Text = ""
                        txt_Bkode.Select()
                        Exit Sub

                    Else

                        ' On insert, a barcode not yet in art always rewrites txt_Sifra, replacing
                        ' any code typed before.
                        If txt_Bkode.Text.Length = 13 Then
                            Dim numri_parashtes As String
                            numri_parashtes = txt_Bkode.Text.Substring(0, 2)

                            ' For 13-character barcodes with one of these prefixes, the five
                            ' characters after the prefix become the code, and chk_vaga is ticked.
                            ' For example, "2712345000006" gives "12345", padded to "012345".
                            If numri_parashtes = "02" Or numri_parashtes = "27" Or numri_parashtes = "01" Or numri_parashtes = "20" Or numri_parashtes = "25" Or numri_parashtes = "22" Then
                                Dim czn As String = ""
                                Dim C_Z_N As String = ""

                                C_Z_N = txt_Bkode.Text.Substring(2, 5)
                                czn = C_Z_N.PadLeft(6, "0")
                                txt_Sifra.Text = czn

                                chk_vaga.Checked = 1
                            Else
                                ' Next_Konto returns Nothing when the code list cannot be loaded
                                ' or no number is free.
                                txt_Sifra.Text = Next_Konto()
                            End If
                        Else

                            txt_Sifra.Text = Next_Konto()
                        End If

                    End If


                End If

            Case "Update"

                ' Comparing with Art_ID first lets an unchanged barcode through without the lookup
                ' finding the article's own row.
                If txt_Bkode.Text = Art_ID Then

                ElseIf txt_Bkode.Text = Nothing Then
                Else
                    txt_Bkode.Text = FixBarKod(txt_Bkode.Text)
                    If Art_ID_Egziston(txt_Bkode.Text) Then

                        If _gjuha() = "mk" Then
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        Else
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        End If

                        txt_Bkode.Text = ""
                        txt_Bkode.Select()
                        Exit Sub
                    End If


                End If
        End Select

        ' Reached in both modes unless a duplicate exited early. Barcodes of any other length
        ' leave txt_MakProiz as it was.
        If txt_Bkode.Text.Length = 13 Then
            If txt_Bkode.Text.Substring(0, 3) = "531" Then  '----VALIDIMI I BARKODIT DHE KONTROLLIMI I ARTIKUJVE MAQEDONAS
                Me.txt_MakProiz.Value = "D"
            Else
                Me.txt_MakProiz.Value = "N"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the lowest free six-character internal code. It makes one query for every
    ''' Art_NrIntern value and tests candidates against that in-memory copy.
    ''' </summary>
    Function Next_Konto() As String
        ' Gjenerimi i nje numri unik per Konto
        Dim id_pika As String = " SELECT art.Art_NrIntern FROM art "

        Dim dt_id_pika As New DataTable

        ' If loading fails, Nothing is returned, since no candidate can be checked.
        Try
            Dim MaticoCon_ As New MySqlConnection(My.Settings.DBConnStr)
            MaticoCon_.Open()

            Dim Fa_Cmd_ As New MySqlCommand
            dt_id_pika.Clear()
            Dim Da_1 As New MySqlDataAdapter(id_pika, MaticoCon_)
            Try
            Da_1.Fill(dt_id_pika)
            Finally
            MaticoCon_.Close()
            End Try
        Catch ex As Exception
            Return Nothing
        End Try

        Dim id_text As String = ""

        ' KON and KONX start at 100000, so their codes are always six real digits and the padding
        ' branches never apply. Other program types start at "000001". In either branch, a full
        ' range up to 999999 ends the loop and the function returns Nothing.
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            Dim i As Integer = 100000
            Do While i <= 999999
                If i <= 9 Then
                    id_text = "00000" + i.ToString
                ElseIf i <= 99 Then
                    id_text = "0000" + i.ToString
                ElseIf i <= 999 Then
                    id_text = "000" + i.ToString
                ElseIf i <= 9999 Then
                    id_text = "00" + i.ToString
                ElseIf i <= 99999 Then
                    id_text = "0" + i.ToString
                ElseIf i <= 999999 Then
                    id_text = i.ToString
                End If

                Dim dr() As DataRow
                ' Each candidate is a filtered scan of the whole table. Cost grows with the
                ' article count times the number of taken codes before the first gap.
                dr = dt_id_pika.Select("Art_NrIntern = '" & id_text & "'")

                If dr.Count <= 0 Then
                    Return id_text
                End If
                i = i + 1
            Loop
        Else
            Dim i As Integer = 1
            Do While i <= 999999
                If i <= 9 Then
                    id_text = "00000" + i.ToString
                ElseIf i <= 99 Then
                    id_text = "0000" + i.ToString
                ElseIf i <= 999 Then
                    id_text = "000" + i.ToString
                ElseIf i <= 9999 Then
                    id_text = "00" + i.ToString
                ElseIf i <= 99999 Then
                    id_text = "0" + i.ToString
                ElseIf i <= 999999 Then
                    id_text = i.ToString
                End If

                Dim dr() As DataRow
                dr = dt_id_pika.Select("Art_NrIntern = '" & id_text & "'")

                If dr.Count <= 0 Then
                    Return id_text
                End If
                i = i + 1
            Loop


        End If

    End Function

End Class
