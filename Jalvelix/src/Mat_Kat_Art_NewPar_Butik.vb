' Provides a data-entry form for creating or editing a catalogue article (internal code, barcode,
' group, colour, tax rate and picture), stored in a MySQL database read through
' My.Settings.DBConnStr. Lloj_Forme selects "Insert" or "Update" behaviour in the Leave handlers
' of the code and barcode boxes. Those handlers pad the entered code, query the art table for
' duplicates, and either clear the box or fill the other field. The three mbush_ methods bind the
' group, colour and tax combos, and Kthe_NUmrat_Sipas_Grupes loads the numeric range of a chosen
' group. Option Compare Text makes every string comparison here, including the Select Case on
' Lloj_Forme, case-insensitive.
Option Compare Text

Partial Public Class Mat_Kat_Art_NewPar_Butik
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_MakProiz As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_Tarifa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_Bkode As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Pic_Box As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbl_PicSelect As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Kon_Boja As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_kon_grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_od As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_do As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_shkronja As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Original article ID in Update mode; leaving the barcode box with this exact value skips the
    ''' duplicate check.
    ''' </summary>
    Public Property Art_ID As String

    ''' <summary>
    ''' Expected to be "Insert" or "Update" (case-insensitive); any other value makes both Leave
    ''' handlers skip their checks, although the barcode handler still sets txt_MakProiz afterwards.
    ''' </summary>
    Public Property Lloj_Forme As String

    ''' <summary>
    ''' Original internal code in Update mode; an unchanged code is not checked, so the article's
    ''' own row is not reported as a duplicate.
    ''' </summary>
    Dim Art_NRIntern As String


    Public Function Krijo_FID() As String
        ' Stripping the separators from this pattern leaves 14 digits in yyyyMMddHHmmss order, so
        ' two calls within the same second return the same value.
        Dim v_FID As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        v_FID = v_FID.Replace("-", "")
        v_FID = v_FID.Replace(" ", "")
        v_FID = v_FID.Replace(":", "")
        Return v_FID
    End Function


    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' When a button has focus, Enter is passed on so it presses the button; everywhere else it
        ' is turned into Tab below.
        If BTN_PRODOLZI.Focused Or btn_Otkazi.Focused Then
            Return False
        Else
            If keyData = Keys.Enter Then
                ' Tab moves focus to the next control, which fires the Leave validation of the
                ' field being left; returning True marks Enter as handled.
                SendKeys.Send("{Tab}")
                Return True
            End If
        End If

        Return False
    End Function



    ''' <summary>
    ''' Left-pads a number to six digits, e.g. 42 gives "000042"; values of 100000 and above are
    ''' returned unpadded. Callers pass text, which is converted to Double implicitly and throws on
    ''' non-numeric input.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String

        GenerateID = ""

        If vlera <= 9 Then
            GenerateID = "00000" + CStr(vlera)
        ElseIf vlera <= 99 Then
            GenerateID = "0000" + CStr(vlera)
        ElseIf vlera <= 999 Then
            GenerateID = "000" + CStr(vlera)
        ElseIf vlera <= 9999 Then
            GenerateID = "00" + CStr(vlera)
        ElseIf vlera <= 99999 Then
            GenerateID = "0" + CStr(vlera)
        ElseIf vlera >= 100000 Then
            GenerateID = vlera.ToString
        End If

    End Function

    Public Function Art_ID_nrintern_Egziston(ByVal artikulli_id As String) As Boolean
        'lexo databazen per artikuj
        Dim cnn_lex As New MySql.Data.MySqlClient.MySqlConnection
        Dim tabela_lap As New DataTable
        Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
        cnn_lex.ConnectionString = My.Settings.DBConnStr

        Dim sqll As String = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID " & _
                        "FROM art WHERE art.Art_NrIntern = @nrintern "

        Try
        cnn_lex.Open()
        adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, cnn_lex)
        ' A Nothing code is sent as an empty string, so the query still runs and normally matches
        ' no row.
        adapRr.SelectCommand.Parameters.AddWithValue("@nrintern", If(artikulli_id, ""))
        adapRr.Fill(tabela_lap)
        Finally
        cnn_lex.Close()
        End Try

        If tabela_lap.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Reads the From/To range and the letter flag of one group and shows them in t_od, t_do and
    ''' t_shkronja; an unknown group ID leaves all three controls unchanged.
    ''' </summary>
    Public Sub Kthe_NUmrat_Sipas_Grupes(ByVal Grupi As Integer)
        Dim cnn_lex As New MySql.Data.MySqlClient.MySqlConnection
        Dim tabela_lap As New DataTable
        Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
        cnn_lex.ConnectionString = My.Settings.DBConnStr

        Dim sqll As String = " SELECT artgrup.ArtGrup_Od, artgrup.ArtGrup_Do, artgrup.ArtGrup_Shkronja " & _
                        "FROM artgrup WHERE ArtGrup_ID = " & Grupi

        Try
        cnn_lex.Open()
        adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, cnn_lex)
        adapRr.Fill(tabela_lap)
        Finally
        cnn_lex.Close()
        End Try


        If tabela_lap.Rows.Count > 0 Then

            ' Column 2 is ArtGrup_Shkronja from the SELECT; when it equals 1 the letter label is
            ' shown and the range is zeroed instead of loaded.
            If tabela_lap.Rows(0).Item(2) = 1 Then
                t_shkronja.Visible = True
                t_od.Value = 0
                t_do.Value = 0
            Else
                t_shkronja.Visible = False
                t_od.Value = tabela_lap.Rows(0).Item(0)
                t_do.Value = tabela_lap.Rows(0).Item(1)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks for an article by Art_ID, which the barcode handler passes the barcode to. Because of
    ''' the join with llojtatimesh, a row whose Art_Tatim_ID has no tax row counts as not found.
    ''' </summary>
    Public Function Art_ID_Egziston(ByVal artikulli_id As String) As Boolean
        'lexo databazen per artikuj
        Dim cnn_lex As New MySql.Data.MySqlClient.MySqlConnection
        Dim tabela_lap As New DataTable
        Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
        cnn_lex.ConnectionString = My.Settings.DBConnStr

        Dim sqll As String = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, " & _
                        " art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, " & _
                        " art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin  " & _
                        "FROM art , llojtatimesh  WHERE art.Art_ID = @artid AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        Try
        cnn_lex.Open()
        adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, cnn_lex)
        adapRr.SelectCommand.Parameters.AddWithValue("@artid", If(artikulli_id, ""))
        adapRr.Fill(tabela_lap)
        Finally
        cnn_lex.Close()
        End Try

        If tabela_lap.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function


    Private Sub txt_Sifra_Leave(sender As System.Object, e As System.EventArgs) Handles txt_Sifra.Leave
        'kontrollo nese artikulli egziston
        Select Case Lloj_Forme
            Case "Insert"
                Try
                    ' Pads first so the lookup uses the same six-digit form that Next_Konto
                    ' produces, e.g. "42" is looked up as "000042". A non-numeric entry throws
                    ' here and the empty Catch leaves the text as typed.
                    txt_Sifra.Text = GenerateID(txt_Sifra.Text)
                    If Art_ID_nrintern_Egziston(txt_Sifra.Text) = True Then
                        ' Only "sq" and "mk" get a message; for any other language the code is
                        ' still cleared without a message.
                        Dim A_txt As String = _gjuha()
                        Select Case A_txt
                            Case "sq"
                                MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "KUJDES !!!")
                            Case "mk"
                                MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "ВНИМАНИЕ !!!")
                        End Select
                        txt_Sifra.Text = ""
                        ' Returns focus to the emptied box so the user has to enter a different
                        ' code.
                        txt_Sifra.Select()
                    Else
                        If txt_Bkode.Text = Nothing Then
                            ' Builds a barcode only when none was typed: "9" followed by the code
                            ' twice, e.g. "000042" gives "9000042000042".
                            txt_Bkode.Text = "9" + txt_Sifra.Text + txt_Sifra.Text
                        End If
                    End If

                Catch ex As Exception

                End Try

            Case "Update"

                ' An unchanged code needs no check; only a changed one is padded and looked up.
                If txt_Sifra.Text = Art_NRIntern Then
                Else
                    txt_Sifra.Text = GenerateID(txt_Sifra.Text)
                    If Art_ID_nrintern_Egziston(txt_Sifra.Text) = True Then
                        Dim A_txt As String = _gjuha()
                        Select Case A_txt
                            Case "sq"
                                MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "KUJDES !!!")
                            Case "mk"
                                MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "ВНИМАНИЕ !!!")
                        End Select
                        txt_Sifra.Text = ""
                        txt_Sifra.Select()
                    Else
                        If txt_Bkode.Text = Nothing Then
                            txt_Bkode.Text = "9" + txt_Sifra.Text + txt_Sifra.Text
                        End If

                    End If

                End If
        End Select



    End Sub

    Private Sub txt_Bkode_Leave(sender As System.Object, e As System.EventArgs) Handles txt_Bkode.Leave

        Select Case Lloj_Forme

            Case "Insert"
                If txt_Bkode.Text = Nothing Then
                Else
                    ' The normalised barcode is what gets checked and kept, so the lookup and the
                    ' saved value agree.
                    txt_Bkode.Text = FixBarKod(txt_Bkode.Text)
                    If Art_ID_Egziston(txt_Bkode.Text) = True Then
                        Dim A_txt As String = _gjuha()
                        Select Case A_txt
                            Case "sq"
                                MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "KUJDES !!!")
                            Case "mk"
                                MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "ВНИМАНИЕ !!!")
                        End Select
                        txt_Bkode.Text = ""
                        txt_Bkode.Select()
                    Else
                        ' A new unique barcode replaces whatever code is in txt_Sifra with the
                        ' lowest free internal code. Next_Konto returns Nothing when the code list
                        ' cannot be read, which leaves the box empty.
                        txt_Sifra.Text = Next_Konto()
                    End If
                End If

            Case "Update"
                ' In Update mode an unchanged barcode is skipped, and a changed unique barcode
                ' does not reassign the internal code.
                If txt_Bkode.Text = Art_ID Then
                Else
                    If txt_Bkode.Text = Nothing Then
                    Else
                        txt_Bkode.Text = FixBarKod(txt_Bkode.Text)
                        If Art_ID_Egziston(txt_Bkode.Text) = True Then
                            Dim A_txt As String = _gjuha()
                            Select Case A_txt
                                Case "sq"
                                    MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "KUJDES !!!")
                                Case "mk"
                                    MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "ВНИМАНИЕ !!!")
                            End Select
                            txt_Bkode.Text = ""
                            txt_Bkode.Select()
                        End If
                    End If
                End If
        End Select

        ' An empty or cleared barcode leaves txt_MakProiz unchanged.
        If txt_Bkode.Text = Nothing Then
            Exit Sub
        End If

        ' Leading zeros are ignored before testing the prefix, e.g. "0035123" becomes "35123",
        ' whose first three digits "351" give "D". Fewer than three digits after trimming leave
        ' txt_MakProiz as it was.
        Dim trimmedString As String = txt_Bkode.Text.TrimStart("0"c)
        If trimmedString.Length > 2 Then
            trimmedString = trimmedString.Substring(0, 3)
            If trimmedString = "351" Then
                txt_MakProiz.Value = "D"
            Else
                txt_MakProiz.Value = "N"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the lowest six-digit internal code not yet in art. If every code in the range is
    ''' taken, or the codes cannot be read, it returns Nothing.
    ''' </summary>
    Public Function Next_Konto() As String
        Dim TB1 As DataTable
        Dim tjetra As String

        ' All internal codes are read once, and every candidate below is searched in this
        ' in-memory table.
        Dim lexo_klientin As String = " SELECT art.Art_NrIntern FROM art "

        TB1 = New DataTable

        Try
            '''' New cmd
            Using cnn_lex As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnn_lex.Open() '' open
            Dim ReadCMD As New MySql.Data.MySqlClient.MySqlCommand
            TB1.Clear()

            Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
            adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(lexo_klientin, cnn_lex)
            adapRr.Fill(TB1)
            cnn_lex.Close() ''close
            End Using

        Catch ex As Exception
            Return Nothing
        End Try


        tjetra = ""

        ' In BUTIK mode the search starts at 100000, so only the last branch applies and codes are
        ' the plain number. Otherwise it starts at 1, e.g. 42 is tried as "000042".
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            For i As Integer = 100000 To 999999
                If i <= 9 Then
                    tjetra = "00000" + CStr(i)
                ElseIf i <= 99 Then
                    tjetra = "0000" + CStr(i)
                ElseIf i <= 999 Then
                    tjetra = "000" + CStr(i)
                ElseIf i <= 9999 Then
                    tjetra = "00" + CStr(i)
                ElseIf i <= 99999 Then
                    tjetra = "0" + CStr(i)
                ElseIf i <= 999999 Then
                    tjetra = CStr(i)
                End If

                ' An exact string match on the padded form, so an existing code stored without
                ' padding does not block its padded candidate.
                Dim SelektoLM = TB1.Select("Art_NrIntern = '" & tjetra & "'")
                If SelektoLM.Count <= 0 Then
                    Return tjetra
                End If
            Next
        Else
            For i As Integer = 1 To 999999
                If i <= 9 Then
                    tjetra = "00000" + CStr(i)
                ElseIf i <= 99 Then
                    tjetra = "0000" + CStr(i)
                ElseIf i <= 999 Then
                    tjetra = "000" + CStr(i)
                ElseIf i <= 9999 Then
                    tjetra = "00" + CStr(i)
                ElseIf i <= 99999 Then
                    tjetra = "0" + CStr(i)
                ElseIf i <= 999999 Then
                    tjetra = CStr(i)
                End If

                Dim SelektoLM = TB1.Select("Art_NrIntern = '" & tjetra & "'")
                If SelektoLM.Count <= 0 Then
                    Return tjetra
                End If
            Next
        End If

    End Function

    ''' <summary>
    ''' The column indexes below follow the SELECT order: 0 is the ID used as the value and 1 is the
    ''' name shown. On a read error the message is shown and the combo is left unbound.
    ''' </summary>
    Public Sub mbush_txt_grupa()
        Dim query_ As String
        query_ = " SELECT artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri FROM artgrup"

        Dim TB1 = New DataSet
        Try
            '''' New cmd
            Using cnn_ins As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnn_ins.Open() '' open
            Dim InsertCMD As New MySql.Data.MySqlClient.MySqlCommand
            TB1.Clear()

            Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
            adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(query_, cnn_ins)
            adapRr.Fill(TB1, "TABELA")
            cnn_ins.Close() ''close
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Binding happens only after a successful read; on failure the Exit Sub above leaves the
        ' combo's previous data source in place.
        t_kon_grupa.DataSource = TB1
        t_kon_grupa.DataMember = ""
        t_kon_grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        t_kon_grupa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        t_kon_grupa.ValueMember = "ArtGrup_ID"
        t_kon_grupa.DisplayMember = "ArtGrup_Emri"
        t_kon_grupa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are set by position, so the SELECT must keep the ID first and the name second.
        t_kon_grupa.DisplayLayout.Bands(0).Columns(0).Width = 80
        t_kon_grupa.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра / Shifra"
        t_kon_grupa.DisplayLayout.Bands(0).Columns(1).Width = 200
        t_kon_grupa.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име  /  Emri"
        t_kon_grupa.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' Binds the colour combo from kat_boja the same way as the group combo: ID as the value, name
    ''' shown, two fixed-width columns, and a message with the previous binding kept on a read
    ''' error.
    ''' </summary>
    Public Sub mbush_txt_Kon_Boja()
        Dim query_ As String
        query_ = " SELECT kat_boja.Kon_Boja_ID, kat_boja.Kon_Boja_Ime FROM kat_boja"

        Dim TB1 = New DataSet
        Try
            '''' New cmd
            Using cnn_ins As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnn_ins.Open() '' open
            Dim InsertCMD As New MySql.Data.MySqlClient.MySqlCommand
            TB1.Clear()

            Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
            adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(query_, cnn_ins)
            adapRr.Fill(TB1, "TABELA")
            cnn_ins.Close() ''close
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        t_Kon_Boja.DataSource = TB1
        t_Kon_Boja.DataMember = ""
        t_Kon_Boja.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        t_Kon_Boja.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        t_Kon_Boja.ValueMember = "Kon_Boja_ID"
        t_Kon_Boja.DisplayMember = "Kon_Boja_Ime"
        t_Kon_Boja.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(0).Width = 80
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра / Shifra"
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(1).Width = 200
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име  /  Emri"
        t_Kon_Boja.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' Binds the tax combo from llojtatimesh with Tatim_ID as the value, the same key the article
    ''' query joins on through Art_Tatim_ID; a read error is shown and the combo is left as it was.
    ''' </summary>
    Public Sub mbush_txt_danok()
        Dim query_ As String
        query_ = " SELECT llojtatimesh.Tatim_ID, llojtatimesh.Tatim_Emri FROM llojtatimesh;"

        Dim TB1 = New DataSet
        Try
            '''' New cmd
            Using cnn_ins As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cnn_ins.Open() '' open
            Dim InsertCMD As New MySql.Data.MySqlClient.MySqlCommand
            TB1.Clear()

            Dim adapRr As MySql.Data.MySqlClient.MySqlDataAdapter
            adapRr = New MySql.Data.MySqlClient.MySqlDataAdapter(query_, cnn_ins)
            adapRr.Fill(TB1, "TABELA")
            cnn_ins.Close() ''close
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        txt_Tarifa.DataSource = TB1
        txt_Tarifa.DataMember = ""
        txt_Tarifa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        txt_Tarifa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        txt_Tarifa.ValueMember = "Tatim_ID"
        txt_Tarifa.DisplayMember = "Tatim_Emri"
        txt_Tarifa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        txt_Tarifa.DisplayLayout.Bands(0).Columns(0).Width = 80
        txt_Tarifa.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра / Shifra"
        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Width = 200
        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име  /  Emri"
        txt_Tarifa.MaxDropDownItems = 20
    End Sub

    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

    Public Sub OpenImage()

        ' Clearing the name keeps the dialog from preselecting the previously chosen file.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Dim file As String = OpenFileDialog1.FileName
            ' Image.FromFile keeps the file open for as long as the image exists, so the file
            ' stays locked while it is shown.
            Dim newImage As Image = Image.FromFile(file)
            ' The old image is disposed before it is replaced, which releases its memory and its
            ' file handle.
            If Pic_Box.Image IsNot Nothing Then Pic_Box.Image.Dispose()
            Pic_Box.Image = newImage
            ' The label holds the full path of the chosen file, the only record of the picture's
            ' source on this form.
            lbl_PicSelect.Text = file

        End If
    End Sub
End Class
