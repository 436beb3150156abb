' Option Compare Text makes every string "=" test below ignore case, so mode and program-type
' values such as "update" or "res" match their capitalised forms. Load drives everything: it
' scales the font, shows or hides controls according to the program-type setting, fills the lookup
' combos from MySQL, sets common defaults, and then branches on Insert or Update. Each lookup
' filler opens its own connection, fills one DataSet table, and binds its combo only when the
' query succeeded. Update mode reloads the item through update_Mbush first, and only then locks
' fields and derives the foreign-currency prices from the loaded values.
Option Compare Text

Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load fills this combo only for program types KON and KONX. For every other type it is
    ''' hidden, in both Insert and Update.
    ''' </summary>
    Friend WithEvents t_Kon_Boja As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' The two planned-price editors and their labels are visible only when Prg_Odluka_NabCeni
    ''' equals 3. Load hides them for any other value.
    ''' </summary>
    Friend WithEvents txt_cena_Plan_Shit As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl_Planski_Ceni_Prodazna As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_cena_Plan_Furn As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl_PlanskiCeniNab As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Shows the exchange rate and the currency when Prg_Dev_Kurs is positive. Otherwise Load hides
    ''' it together with all foreign-currency editors.
    ''' </summary>
    Friend WithEvents lbl_deviza As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The foreign-currency editors are computed only in Update mode: each domestic price is
    ''' divided by Prg_Dev_Kurs and passed to NUmDec2 with 6. For example, a price of 123 at a rate
    ''' of 61.5 gives 2.
    ''' </summary>
    Friend WithEvents txt_Dev_Prod_663 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_dev_prod_660 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Dev_Nab As Infragistics.Win.UltraWinEditors.UltraNumericEditor

    ''' <summary>
    ''' Read during Load. In Insert mode it is copied into txt_Sifra; in Update mode it selects the
    ''' item to load.
    ''' </summary>
    ''' <summary>
    ''' Must be "Insert" or "Update" before the form loads. Otherwise Load closes the form.
    ''' </summary>


    Public Sub mbush_txt_grupa()

        ' *** TXT_GRUPA   ***
        Dim sqll As String
        ' No ORDER BY here, so groups are listed in whatever order the server returns them. The
        ' producer query below, by contrast, sorts by name.
        sqll = " SELECT artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri FROM artgrup"
        ' Declared outside the Try so the binding after End Try can use the filled DataSet.
        Dim ds As DataSet = New DataSet
        Try
            Dim disms As MySql.Data.MySqlClient.MySqlDataAdapter
            Using ws_conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ws_conn.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            disms = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, ws_conn)
            ' The single table is named "TABELA", and the combo is bound to the DataSet with an
            ' empty DataMember, so this table becomes band 0 below.
            disms.Fill(ds, "TABELA")
            ws_conn.Close()
            End Using
        Catch ex As Exception
            ' On any failure the full exception text is shown and the method returns before
            ' binding, so the combo keeps whatever data source it had before.
            MsgBox(ex.ToString)
            Return
        End Try
        ' The binding runs only after a successful load.
        txt_Grupa.DataSource = ds
        txt_Grupa.DataMember = ""
        txt_Grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        txt_Grupa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        txt_Grupa.ValueMember = "ArtGrup_ID"
        txt_Grupa.DisplayMember = "ArtGrup_Emri"
        txt_Grupa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column 0 is the ID because it comes first in the SELECT list. Reordering the SELECT
        ' would hide the name instead and show the ID.
        txt_Grupa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        txt_Grupa.DisplayLayout.Bands(0).Columns(1).Width = 200
        ' A blank caption leaves the single visible column without a heading in the dropdown.
        txt_Grupa.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        txt_Grupa.MaxDropDownItems = 20
    End Sub

    Public Sub mbush_txt_Kon_Boja()

        Dim sqll As String
        ' Follows the same load-then-bind pattern as the group lookup: the ID is hidden, and the
        ' colour name is shown and used as the display text.
        sqll = " SELECT kat_boja.Kon_Boja_ID, kat_boja.Kon_Boja_Ime FROM kat_boja"
        Dim ds As DataSet = New DataSet
        Try
            Dim disms As MySql.Data.MySqlClient.MySqlDataAdapter
            Using ws_conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ws_conn.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            disms = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, ws_conn)
            disms.Fill(ds, "TABELA")
            ws_conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try
        t_Kon_Boja.DataSource = ds
        t_Kon_Boja.DataMember = ""
        t_Kon_Boja.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        t_Kon_Boja.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        t_Kon_Boja.ValueMember = "Kon_Boja_ID"
        t_Kon_Boja.DisplayMember = "Kon_Boja_Ime"
        t_Kon_Boja.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(0).Hidden = True
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(1).Width = 200
        t_Kon_Boja.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        t_Kon_Boja.MaxDropDownItems = 20
    End Sub

    Public Sub mbush_txt_Proizvoditel()

        Dim sqll As String
        ' The only lookup sorted by name, so producers appear alphabetically in the dropdown.
        sqll = " SELECT Proiz_ID,Proiz_Emri FROM kat_proiz ORDER BY Proiz_Emri ASC;"
        Dim ds As DataSet = New DataSet
        Try
            Dim disms As MySql.Data.MySqlClient.MySqlDataAdapter
            Using ws_conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ws_conn.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            disms = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, ws_conn)
            disms.Fill(ds, "TABELA")
            ws_conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try
        cmb_Prodhimtar.DataSource = ds
        cmb_Prodhimtar.DataMember = ""
        cmb_Prodhimtar.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Prodhimtar.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Prodhimtar.ValueMember = "Proiz_ID"
        cmb_Prodhimtar.DisplayMember = "Proiz_Emri"
        cmb_Prodhimtar.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(1).Width = 200
        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        cmb_Prodhimtar.MaxDropDownItems = 20
    End Sub

    Public Sub mbush_txt_danok()


        Dim sqll As String
        ' Tax types follow the same pattern. Load's Insert branch then preselects the row whose
        ' Tatim_ID is 1.
        sqll = " SELECT llojtatimesh.Tatim_ID, llojtatimesh.Tatim_Emri FROM llojtatimesh;"
        Dim ds As DataSet = New DataSet
        Try
            Dim disms As MySql.Data.MySqlClient.MySqlDataAdapter
            Using ws_conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ws_conn.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            disms = New MySql.Data.MySqlClient.MySqlDataAdapter(sqll, ws_conn)
            disms.Fill(ds, "TABELA")
            ws_conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try
        txt_Tarifa.DataSource = ds
        txt_Tarifa.DataMember = ""
        txt_Tarifa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        txt_Tarifa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        txt_Tarifa.ValueMember = "Tatim_ID"
        txt_Tarifa.DisplayMember = "Tatim_Emri"
        txt_Tarifa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        txt_Tarifa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Width = 200
        ' Three spaces instead of one, but the effect is the same: the dropdown column has no
        ' visible heading.
        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Header.Caption = "   "
        txt_Tarifa.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything entered.
    ''' </summary>
    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub


    Sub OpenImage()

        Dim Foto_file As String

        ' Clearing FileName stops the dialog from pre-filling the previously chosen path. If the
        ' user cancels, nothing on the form changes.
        OpenFileDialog1.FileName = ""
        If (OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            Foto_file = OpenFileDialog1.FileName
            ' Image.FromFile keeps the file locked for as long as the image lives, which is why
            ' the old image is disposed before it is replaced.
            Dim newImage As Image = Image.FromFile(Foto_file)
            ' The previous image is disposed only after the new file has loaded, so a load that
            ' throws leaves the old picture in place.
            If Pic_Box.Image IsNot Nothing Then Pic_Box.Image.Dispose()
            Pic_Box.Image = newImage
            ' The label shows the full path of the chosen file.
            lbl_PicSelect.Text = Foto_file

        End If
    End Sub

    Private Sub Mat_Kat_Art_NewPar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the current font family and takes only the size from settings.
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)

        ' Any mode other than Insert or Update goes to the Else branch at the end.
        If Lloj_Forme = "Insert" Or Lloj_Forme = "Update" Then

            mbush_cmb_ProdMesto()

            Dim ggg As String

            ' In RES mode, Macedonian and Albanian get localised labels for the two extra prices.
            ' Any other language keeps the designer text.
            If My.Settings.Prg_llojProgrami = "RES" Then
                lbl_ZaRest.Visible = True
                txt_ZaRestDane.Visible = True
                ggg = _gjuha()
                If ggg = "mk" Then
                    lbl_cmimiexta1.Text = "Weekend цена :"
                    lbl_cmimiextra0.Text = "Празнична цена :"

                ElseIf ggg = "sq" Then
                    lbl_cmimiexta1.Text = "Çmimi Weekend :"
                    lbl_cmimiextra0.Text = "Çmimi festiv :"
                End If
            Else
                ' KNIG changes nothing here, so the restaurant fields keep their designer
                ' visibility.
                If My.Settings.Prg_llojProgrami = "KNIG" Then

                ElseIf My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    ' The colour lookup is loaded only in this branch, so t_Kon_Boja stays unbound
                    ' for every other program type.
                    mbush_txt_Kon_Boja()
                    Dim Gjuha_TXT As String  'shkarkon ne menyre dinamike gjuhen
                    Gjuha_TXT = _gjuha()
                    If Gjuha_TXT = "sq" Then
                        UltraLabel13.Text = "Shifra"
                        UltraLabel1.Text = "Shifra Interne"
                    ElseIf Gjuha_TXT = "mk" Then
                        UltraLabel13.Text = "Шифра"
                        UltraLabel1.Text = "Интерна Шифра"

                    End If
                Else
                    ' Any program type not named above shows the restaurant fields, just as RES
                    ' does.
                    lbl_ZaRest.Visible = True
                    txt_ZaRestDane.Visible = True

                End If
            End If

            ' These three lookups are filled for every program type, after the type-specific setup
            ' and before the defaults below select rows in them.
            mbush_txt_Proizvoditel()
            mbush_txt_grupa()
            mbush_txt_danok()

            'KUR SHFRYTEZUESI PERDOR NE EURO ... Ka gabime ne cmimin me DDV
            If My.Settings.Firma_EdbMK = 0 Then
                ' The integer 3 is converted to the text "3" on assignment.
                lbl_tatim_vlera.Text = 3 ' gje nj gabim llogaritjesh ne cmim ne zbrthim te DDV
            End If


            ' These defaults apply in both modes. In Update, update_Mbush runs later, so any value
            ' it assigns replaces them.
            txt_EdMera.Value = 0
            txt_Grupa.Value = 1
            txt_MatUsl.Value = "M"
            txt_MakProiz.Value = "N"
            txt_Sop_Proizvod.Value = "N"

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                txt_cena_Plan_Furn.Visible = True
                txt_cena_Plan_Shit.Visible = True
                lbl_PlanskiCeniNab.Visible = True
                lbl_Planski_Ceni_Prodazna.Visible = True
            Else
                txt_cena_Plan_Furn.Visible = False
                txt_cena_Plan_Shit.Visible = False
                lbl_PlanskiCeniNab.Visible = False
                lbl_Planski_Ceni_Prodazna.Visible = False
            End If


            ' The outer If has already limited Lloj_Forme to these two values, so exactly one case
            ' runs.
            Select Case Lloj_Forme
                Case "Insert"


                    txt_NextSifra.Text = Next_Konto()
                    txt_NextSifraText.Visible = True
                    txt_ZaRestDane.Value = 0
                    ' Preselects tax type 1 for a new item. Update leaves the tax value to
                    ' update_Mbush and update_tarifaddv.
                    txt_Tarifa.Value = 1


                    txt_Sifra.Text = Art_ID

                    ' A new item starts with producer ID 1 selected.
                    cmb_Prodhimtar.Value = 1


                    'tarifat per energjine magjinerike
                    DDV_Tarifa()

                    If My.Settings.Prg_Dev_Kurs > 0 Then
                        ' The label text is the rate, two spaces, then the currency setting.
                        lbl_deviza.Text = My.Settings.Prg_Dev_Kurs & "  " & My.Settings.Prg_Dev_Valuta
                    Else
                        lbl_deviza.Visible = False
                        txt_Dev_Nab.Visible = False
                        txt_dev_prod_660.Visible = False
                        txt_Dev_Prod_663.Visible = False
                        txt_dev_Gar.Visible = False

                    End If

                    ' For KON and KONX the code field is locked and skipped by Tab, the barcode is
                    ' hidden, and entry starts at t_kon_Sifra.
                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                        txt_Bkode.Visible = False
                        txt_Sifra.ReadOnly = True
                        txt_Sifra.TabStop = False
                        t_kon_Sifra.Focus()
                        t_kon_Sifra.Select()
                    ElseIf My.Settings.Prg_llojProgrami = "KNIG" Then
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.Visible = False
                        t_kon_MZ.ReadOnly = True
                        t_kon_MZ.Visible = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.Visible = False
                        t_Kon_Golemina.ReadOnly = True
                        t_Kon_Golemina.Visible = False
                        txt_Sifra.Focus()
                        txt_Sifra.Select()
                    ElseIf My.Settings.Prg_llojProgrami = "RES" Then
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.Visible = False
                        t_kon_MZ.ReadOnly = True
                        t_kon_MZ.Visible = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.Visible = False
                        t_Kon_Golemina.ReadOnly = True
                        t_Kon_Golemina.Visible = False
                        txt_Sifra.Focus()
                        txt_Sifra.Select()
                    Else
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.Visible = False
                        t_kon_MZ.ReadOnly = True
                        t_kon_MZ.Visible = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.Visible = False
                        t_Kon_Golemina.ReadOnly = True
                        t_Kon_Golemina.Visible = False
                        txt_Bkode.Focus()
                        txt_Bkode.Select()

                    End If


                Case "Update"

                    ' Loads the selected item before any locking, so the rest of this case works
                    ' on its saved values.
                    update_Mbush(Art_ID)
                    ' For KON and KONX the four type-specific fields stay visible but read-only
                    ' and out of the Tab order. The next-code fields are hidden and cleared.
                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                        txt_Bkode.Visible = False
                        txt_Sifra.ReadOnly = True
                        txt_Sifra.TabStop = False
                        txt_NextSifraText.Visible = False
                        txt_NextSifraText.Text = ""
                        txt_NextSifra.Visible = False
                        txt_NextSifra.Text = ""
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.TabStop = False
                        t_kon_MZ.ReadOnly = True
                        t_kon_MZ.TabStop = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.TabStop = False
                        t_Kon_Golemina.ReadOnly = True
                        t_Kon_Golemina.TabStop = False
                    Else
                        t_kon_Sifra.ReadOnly = True
                        t_kon_Sifra.Visible = False
                        t_kon_MZ.ReadOnly = True
                        t_kon_MZ.Visible = False
                        t_Kon_Boja.ReadOnly = True
                        t_Kon_Boja.Visible = False
                        t_Kon_Golemina.ReadOnly = True
                        t_Kon_Golemina.Visible = False
                    End If
                    update_tarifaddv()
                    ' The normativ lookup runs only when the mat_normativ table exists. Otherwise
                    ' txt_Sop_Proizvod keeps the "N" default or whatever update_Mbush set.
                    If Kontrollo_Egziston_Tabela("mat_normativ") Then

                        If A_Egziston_Normativ(txt_Sifra.Value) Then

                            txt_Sop_Proizvod.Value = "D"
                        Else

                            txt_Sop_Proizvod.Value = "N"
                        End If
                    End If

                    If My.Settings.Prg_Dev_Kurs > 0 Then
                        lbl_deviza.Text = My.Settings.Prg_Dev_Kurs & "  " & My.Settings.Prg_Dev_Valuta
                        ' The Prg_Dev_Kurs > 0 test guards these divisions against a zero rate.
                        ' Each value is derived from a price loaded by update_Mbush.
                        txt_Dev_Nab.Value = NUmDec2(txt_nabCenaSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                        txt_dev_prod_660.Value = NUmDec2(txt_CenGolemoSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                        txt_Dev_Prod_663.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                        txt_dev_Gar.Value = NUmDec2(txt_cena_Gar.Value / My.Settings.Prg_Dev_Kurs, 6)
                    Else

                        lbl_deviza.Visible = False
                        txt_Dev_Nab.Visible = False
                        txt_dev_prod_660.Visible = False
                        txt_Dev_Prod_663.Visible = False
                        txt_dev_Gar.Visible = False
                    End If

                    ' In Update the code is read-only for every program type, while the barcode
                    ' stays editable.
                    txt_Sifra.ReadOnly = True
                    txt_Bkode.ReadOnly = False      ' ndryshimi i barkodi mundet
                    ' Editing starts at the name field once loading is complete.
                    txt_naziv.Select()
                    txt_naziv.Focus()
            End Select
        Else
            Me.Close()
        End If

    End Sub
End Class
