' Runs a form that creates or edits catalogue articles in a MySQL database and keeps each net
' price in step with its tax-inclusive price. Load prepares the controls from the mode in
' Lloj_Forme and the program-type setting, and locks key fields when editing in BUTIK mode. The
' tax percentage in lbl_tatim_vlera is shared state: txt_Tarifa_Leave fills it from the
' llojtatimesh table, and the four price handlers read it to convert between net and gross. On
' save, kontrollo must pass before anything is written. Inserts then compose one barcode per size
' in a range and write an article for each barcode not already stored. Option Compare Text makes
' every string comparison here case-insensitive, so mode and setting checks match whatever the
' letter case.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_Art_NewPar_Butik
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_EdMera As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_Cena_malo_SoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_cena_malo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nabCenaSoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nabCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' Its text holds the chosen tariff's tax percentage. The price handlers divide this text by
    ''' 100, so it must stay convertible to a number for any conversion to happen.
    ''' </summary>
    Friend WithEvents lbl_tatim_vlera As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_kon_Sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Pershkrimi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_tezina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_kon_golemina As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Read as the leading part of every barcode composed on insert, as it stands rather than from
    ''' t_kon_Sifra's text.
    ''' </summary>
    Private kon_Sifra As String
    ''' <summary>
    ''' Overwritten for each size in the insert loop, so after saving it holds the last barcode
    ''' composed.
    ''' </summary>
    Private kon_barkod_ID As String

    ''' <summary>
    ''' Any mode other than Insert or Update closes the form at once. The defaults for unit, group
    ''' and own-production flag are set before update_Mbush runs. In Update mode the loaded article
    ''' can replace them; in Insert mode they remain.
    ''' </summary>
    Private Sub Mat_Kat_Art_NewPar_Butik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Lloj_Forme = "Insert" Or Lloj_Forme = "Update" Then
            mbush_txt_Kon_Boja()
            mbush_txt_grupa()
            Dim gjuha As String = _gjuha()
            If gjuha = "sq" Then
                UltraLabel13.Text = "Shifra"
                UltraLabel1.Text = "Shifra Interne"
            ElseIf gjuha = "mk" Then
                UltraLabel13.Text = "Шифра"
                UltraLabel1.Text = "Интерна Шифра"
            End If
            Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
            mbush_txt_danok()

            ' When Firma_EdbMK is 0 the percentage starts at 3, so a net price of 100 converts to
            ' 103 until txt_Tarifa_Leave sets the label again.
            If My.Settings.Firma_EdbMK = 0 Then
                lbl_tatim_vlera.Text = 3
            End If
            txt_EdMera.Value = 0
            t_kon_grupa.Value = 1
            txt_MakProiz.Value = "N"
            Art_NRIntern = BarKodiNgaInretnID(Art_ID)
            Select Case Lloj_Forme
                Case "Insert"      '''''''''' Insert
                    If My.Settings.Prg_llojProgrami = "BUTIK" Then
                        txt_Bkode.Visible = False
                        txt_Sifra.ReadOnly = True
                        txt_Sifra.TabStop = False
                        t_kon_Sifra.Focus()
                        t_kon_Sifra.Select()
                        ' Tariff 1 is preselected for BUTIK inserts. Because it is not 0, the
                        ' price handlers apply the label's percentage instead of copying net to
                        ' gross.
                        txt_Tarifa.Value = 1
                    End If
                Case "Update"      '''''''''''' Update
                    ' Fills the controls from the stored article before the fields below are
                    ' locked.
                    update_Mbush(Art_ID)
                    If My.Settings.Prg_llojProgrami = "BUTIK" Then
                        txt_Bkode.Visible = False
                        txt_Sifra.ReadOnly = True
                        txt_Sifra.TabStop = False
                        ' These fields become read-only and are skipped by Tab in BUTIK edits; the
                        ' Update save path calls Update_ART_Kon and never composes a barcode.
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.TabStop = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.TabStop = False
                        t_kon_golemina.ReadOnly = True
                        t_kon_golemina.TabStop = False
                        t_kon_grupa.ReadOnly = True
                        t_kon_grupa.TabStop = False
                        ' Receives whatever group value is in the control after update_Mbush, not
                        ' necessarily the default 1 set above.
                        Kthe_NUmrat_Sipas_Grupes(t_kon_grupa.Value)
                    End If
                    update_tarifaddv()
                    txt_Sifra.ReadOnly = True
                    txt_Bkode.ReadOnly = True
                    txt_naziv.Select()
                    txt_naziv.Focus()
            End Select
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, colouring only that field
    ''' salmon; fields after it keep their previous colour. Comparing a string with Nothing is also
    ''' true for an empty string, so a blank unit, tariff or name fails. In BUTIK mode the code,
    ''' group and t_Kon_Boja values must be numeric because they are padded into the barcode.
    ''' </summary>
    Public Function kontrollo() As Boolean
        If txt_EdMera.Text = Nothing Then
            txt_EdMera.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_EdMera.Appearance.BackColor = Color.White
        End If

        If txt_Tarifa.Text = Nothing Then
            txt_Tarifa.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_Tarifa.Appearance.BackColor = Color.White
        End If

        If txt_naziv.Text = Nothing Then
            txt_naziv.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_naziv.Appearance.BackColor = Color.White
        End If

        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            If IsNumeric(t_kon_Sifra.Text) Then
                t_kon_Sifra.Appearance.BackColor = Color.White
            Else
                t_kon_Sifra.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
            If IsNumeric(t_kon_grupa.Value) Then
                t_kon_grupa.Appearance.BackColor = Color.White
            Else
                t_kon_grupa.Appearance.BackColor = Color.LightSalmon
                Return False
            End If

            If IsNumeric(t_Kon_Boja.Value) Then
                t_Kon_Boja.Appearance.BackColor = Color.White
            Else
                t_Kon_Boja.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Resolves the tariff's percentage into lbl_tatim_vlera when the field is left. When
    ''' Firma_EdbMK is 0 the percentage is set to 0 without a lookup. An empty tariff, or a lookup
    ''' that does not return exactly one row, sends focus back to txt_Tarifa and leaves the label
    ''' unchanged.
    ''' </summary>
    Private Sub txt_Tarifa_Leave(sender As Object, e As EventArgs) Handles txt_Tarifa.Leave
        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
        ElseIf txt_Tarifa.Value = Nothing Then
            txt_Tarifa.Focus()
            txt_Tarifa.Select()
            Exit Sub
        Else
            Dim Sql As String = " SELECT llojtatimesh.Tatim_Perqin FROM llojtatimesh WHERE llojtatimesh.Tatim_ID = @Tatim_ID"
            Dim Dttbl As New DataTable
            Try
                Using MSSQLCon As New MySqlConnection(My.Settings.DBConnStr)
                MSSQLCon.Open()
                Dim MSSQLcmd As New MySqlCommand
                Dttbl.Clear()

                Dim MSSQLDta As MySqlDataAdapter
                MSSQLDta = New MySqlDataAdapter(Sql, MSSQLCon)
                ' The tariff ID goes in as a parameter rather than being joined into the SQL text.
                MSSQLDta.SelectCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
                MSSQLDta.Fill(Dttbl)
                MSSQLCon.Close()
                ' Zero rows (unknown ID) and several rows are both treated as invalid.
                If Dttbl.Rows.Count = 1 Then
                    lbl_tatim_vlera.Text = Dttbl.Rows(0).Item(0)
                Else
                    txt_Tarifa.Focus()
                    txt_Tarifa.Select()
                    Exit Sub
                End If
                End Using
            Catch ex As Exception
                ' Connection or query errors are shown in full, and the label keeps its old value.
                MsgBox(ex.ToString)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Converts net retail to gross. With a percentage of 18, a net of 100 gives 100 × (18/100 + 1)
    ''' = 118. Tariff 0 copies the value unchanged. Errors, such as non-numeric label text, are
    ''' swallowed and leave the gross field as it was.
    ''' </summary>
    Private Sub txt_cena_malo_ValueChanged(sender As Object, e As EventArgs) Handles txt_cena_malo.ValueChanged
        Try
            If txt_Tarifa.Value = 0 Then
                txt_Cena_malo_SoDDV.Value = txt_cena_malo.Value
            Else
                txt_Cena_malo_SoDDV.Value = txt_cena_malo.Value * (lbl_tatim_vlera.Text / 100 + 1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same conversion to the purchase price, on every change, so the gross purchase
    ''' field follows edits to the net one.
    ''' </summary>
    Private Sub txt_nabCena_ValueChanged(sender As Object, e As EventArgs) Handles txt_nabCena.ValueChanged
        Try
            If txt_Tarifa.Value = 0 Then
                txt_nabCenaSoDDV.Value = txt_nabCena.Value
            Else
                txt_nabCenaSoDDV.Value = txt_nabCena.Value * (lbl_tatim_vlera.Text / 100 + 1)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Converts gross retail back to net: with 18 percent, a gross of 118 / 1.18 gives 100. Both
    ''' retail fields react to ValueChanged, so an update here can raise the opposite handler, which
    ''' recomputes in the other direction.
    ''' </summary>
    Private Sub txt_Cena_malo_SoDDV_ValueChanged(sender As Object, e As EventArgs) Handles txt_Cena_malo_SoDDV.ValueChanged
        Try
            If txt_Tarifa.Value = 0 Then
                txt_cena_malo.Value = txt_Cena_malo_SoDDV.Value
            Else
                txt_cena_malo.Value = (txt_Cena_malo_SoDDV.Value / (lbl_tatim_vlera.Text / 100 + 1))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the retail pair, the gross purchase price converts back to net only when editing
    ''' ends. The net value it sets can then raise txt_nabCena_ValueChanged, which recomputes gross
    ''' from that net value.
    ''' </summary>
    Private Sub txt_nabCenaSoDDV_AfterExitEditMode(sender As Object, e As EventArgs) Handles txt_nabCenaSoDDV.AfterExitEditMode
        Try
            If txt_Tarifa.Value = 0 Then
                txt_nabCena.Value = txt_nabCenaSoDDV.Value
            Else
                txt_nabCena.Value = (txt_nabCenaSoDDV.Value / (lbl_tatim_vlera.Text / 100 + 1))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is written unless kontrollo passes. A failure shows a message in the current
    ''' language and returns focus to the name field.
    ''' </summary>
    Private Sub BTN_PRODOLZI_Click(sender As Object, e As EventArgs) Handles BTN_PRODOLZI.Click
        If kontrollo() = False Then
            Select Case _gjuha()
                Case "mk"
                    MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Case "sq"
                    MsgBox("Kontrolloni Fushat e Mbushura ... ", MsgBoxStyle.Critical, "KUJDES !!!")
            End Select
            txt_naziv.Select()
            Exit Sub
        End If

        ' Stays empty when there is no picture or saving it fails, so the article is stored
        ' without a photo path.
        Dim FIancat As String = ""
        Dim SopstP As Integer

        ' D gives 1 and N gives 0; any other value leaves SopstP at its default of 0. Under Option
        ' Compare Text, lower-case d and n match too.
        If txt_MakProiz.Value = "D" Then
            SopstP = 1
        ElseIf txt_MakProiz.Value = "N" Then
            SopstP = 0
        End If
        If Not Pic_Box.Image Is Nothing Then
            Try
                Dim id As String = Krijo_FID()
                Dim zipPath As String = lbl_PicSelect.Text
                ' The file name is a new ID from Krijo_FID under AppStartup\images, and this full
                ' path becomes the stored photo reference.
                id = AppStartup & "\images\" & id & ".png"
                ' The image is resized to 116 by 100 before saving; the Using block disposes the
                ' resized image after it is written.
                Using img1 As Image = ResizeImage(Pic_Box.Image, 116, 100)
                img1.Save(id, System.Drawing.Imaging.ImageFormat.Png)
                End Using
                FIancat = id
            Catch ex As Exception

            End Try
        Else
            FIancat = ""
        End If

        Select Case Lloj_Forme
            Case "Insert"      '''''''''' Insert
                Dim ArtStore As String = ""
                ' With t_shkronja hidden, sizes run from t_od to t_do; otherwise the fixed eight
                ' sizes 200, 202, … 214 are used.
                If t_shkronja.Visible = False Then
                    For zinc As Object = t_od.Value To t_do.Value
                        ' The barcode is kon_Sifra, a literal 1, t_Kon_Boja padded to two digits,
                        ' the size padded to three, and the group padded to two. For example, 123,
                        ' 5, 38 and 1 give 123·1·05·038·01 = 12310503801. PadLeft only widens, so
                        ' a value longer than its width lengthens the barcode.
                        kon_barkod_ID = kon_Sifra & "1" & t_Kon_Boja.Value.ToString.PadLeft(2, "0") _
                         & zinc.ToString.PadLeft(3, "0") & t_kon_grupa.Value.ToString.PadLeft(2, "0")
                        ' An existing barcode is reported and skipped while the loop continues, so
                        ' one save can create some articles and skip others.
                        If Art_ID_Egziston(kon_barkod_ID) = True Then
                            Select Case _gjuha()
                                Case "mk"
                                    MsgBox("Артикал со оваа веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                Case "sq"
                                    MsgBox("Artikull egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                            End Select
                        Else
                            ' Each new article gets its own ID from Next_Konto. AABrowse and
                            ' AABarkodBrowse end up holding the last article created.
                            ArtStore = Next_Konto()
                            incizo_ART_Kon(SopstP, 0, 0, FIancat, kon_barkod_ID, ArtStore)
                            AABrowse = ArtStore
                            AABarkodBrowse = kon_barkod_ID
                        End If
                    Next
                    ' The form closes after the loop even if every barcode already existed.
                    Close()
                Else
                    ' zinc already has three digits here, so PadLeft(3) changes nothing.
                    For zinc As Integer = 200 To 214 Step 2
                        kon_barkod_ID = kon_Sifra & "1" & t_Kon_Boja.Value.ToString.PadLeft(2, "0") _
                        & zinc.ToString.PadLeft(3, "0") & t_kon_grupa.Value.ToString.PadLeft(2, "0")
                        If Art_ID_Egziston(kon_barkod_ID) = True Then
                            Select Case _gjuha()
                                Case "mk"
                                    MsgBox("Артикал со оваа веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                Case "sq"
                                    MsgBox("Artikull egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                            End Select
                        Else
                            ArtStore = Next_Konto()
                            incizo_ART_Kon(SopstP, 0, 0, FIancat, kon_barkod_ID, ArtStore)
                            AABrowse = ArtStore
                            AABarkodBrowse = kon_barkod_ID
                        End If
                    Next
                    Close()


                End If
            Case "Update"     '''''''''''''''''' Update
                ' In Update mode only BUTIK writes anything; other program types close the form
                ' without saving.
                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                    Update_ART_Kon(t_kon_Sifra.Text, 0, SopstP, 0, FIancat)
                End If

                Close()
        End Select
    End Sub

    ''' <summary>
    ''' Inserts one art row from the current control values plus the given flags and ID. Insert
    ''' errors are shown with a trailing 2. The four setpicture calls run afterwards whether or not
    ''' the insert succeeded.
    ''' </summary>
    Public Sub incizo_ART(artMK As Integer, usluga As Integer, sopstvenp As Byte, fotoID As String, ArtID As String)
        Try
            Using MSSQLCon As New MySqlConnection(My.Settings.DBConnStr)
            Dim MSSQLcmd As New MySqlCommand
            Dim Sql As String = "INSERT INTO art ( Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, Art_Cmimi_Pakic, Art_Prodhim,  Art_Cmimi_Furnizues, Art_MK, Art_Sherbim, Art_Delete, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV, Art_Foto_ID, Art_Cmimi_Weekend, Art_Cmimi_Weekend_DDV, Art_Cmimi_Extra, Art_Cmimi_Extra_DDV, Art_ZaRest, Art_Pershkrim, Art_BrutoTezina  )  VALUES (  @Art_ID, @Art_NrIntern, @Art_Emri, @Art_Tatim_ID, @Art_Grup_ID, @Art_Njesia, @Art_Cmimi_Pakic, @Art_Prodhim, @Art_Cmimi_Furnizues, @Art_MK, @Art_Sherbim, @Art_Delete, @Art_Cmimi_Pakic_DDV, @Art_Cmimi_Furnizues_DDV, @Art_Foto_ID , @Art_Cmimi_Weekend, @Art_Cmimi_Weekend_DDV, @Art_Cmimi_Extra, @Art_Cmimi_Extra_DDV, @Art_ZaRest, @Art_Pershkrim, @Art_BrutoTezina  ) "
            MSSQLCon.Open()
            ' Line breaks in the description are replaced by the marker !@#$, so the text is
            ' stored on one line.
            Dim Pershkrimi As String = txt_Pershkrimi.Text.Replace(vbCrLf, "!@#$")
            ' In RES mode, the purchase prices go into the Extra columns and the supplier columns
            ' get 0. In every other mode it is the other way round.
            ' The form has no wholesale price and no restaurant (ZaRest) choice, so the weekend
            ' prices and Art_ZaRest are 0 in both.
            If My.Settings.Prg_llojProgrami = "RES" Then
                With MSSQLcmd
                    .CommandText = Sql
                    .Connection = MSSQLCon
                    .Parameters.AddWithValue("@Art_ID", ArtID)
                    .Parameters.AddWithValue("@Art_NrIntern", txt_Sifra.Text)
                    .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                    .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                    .Parameters.AddWithValue("@Art_Grup_ID", t_kon_grupa.Value)
                    .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", 0)
                    .Parameters.AddWithValue("@Art_MK", artMK)
                    .Parameters.AddWithValue("@Art_Sherbim", usluga)
                    .Parameters.AddWithValue("@Art_Delete", 0)
                    .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                    .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Extra", NUmDec2(txt_nabCena.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_ZaRest", 0)
                    .Parameters.AddWithValue("@Art_Pershkrim", Pershkrimi)
                    .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                    .ExecuteNonQuery()
                End With
            Else
                With MSSQLcmd
                    .CommandText = Sql
                    .Connection = MSSQLCon
                    .Parameters.AddWithValue("@Art_ID", ArtID)
                    ' Art_NrIntern is taken from txt_Sifra's text, independent of the ArtID passed
                    ' in.
                    .Parameters.AddWithValue("@Art_NrIntern", txt_Sifra.Text)
                    .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                    .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                    .Parameters.AddWithValue("@Art_Grup_ID", t_kon_grupa.Value)
                    .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(txt_nabCena.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_MK", artMK)
                    .Parameters.AddWithValue("@Art_Sherbim", usluga)
                    .Parameters.AddWithValue("@Art_Delete", 0)
                    .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                    .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                    .Parameters.AddWithValue("@Art_ZaRest", 0)
                    .Parameters.AddWithValue("@Art_Pershkrim", Pershkrimi)
                    .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                    .ExecuteNonQuery()
                End With
            End If
            MSSQLCon.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString & "2")
        End Try
        setpicture1(ArtID)
        setpicture2(ArtID)
        setpicture3(ArtID)
        setpicture4(ArtID)
    End Sub
End Class
