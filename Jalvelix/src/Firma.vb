' Sets up the company settings form. Loading it removes a stale image file named after the
' company, refreshes the decision picture, and shows or hides controls by program type. It then
' fills the activity combo from the dejnost table through mbush_Dejnost. Option Compare Text makes
' every string "=" and Select Case here case-insensitive, so "knig" matches "KNIG". ProcessCmdKey
' turns Enter into Tab so the user can move through the fields by keyboard.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Firma
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_arkaNum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_regjistri As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lbl_promeni_Konten_plan As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_tip_pret_Promeni As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_AnalitikaBudzet As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Each UltraOptionSet below sits directly after the UltraGroupBox declared before it.
    ''' </summary>
    Friend WithEvents UltraGroupBox8 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Opt_Art_Paket As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_maloprodazba As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Opt_Art_Opis As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_Barcode As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_fin As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents pic_Box_Odluka As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opt_NabCena As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btn_Snimi_odluka As System.Windows.Forms.Button
    Friend WithEvents btn_Prikaci_Odluka As System.Windows.Forms.Button
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_Vid_zadolzuvanje As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Vid_Konto As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Opt_Analitika As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Opt_Mesecen_DDV As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox28 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_grup_art_fakt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox29 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_Knig_prg As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGroupBox30 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents opt_AnalitikaBrKar As Infragistics.Win.UltraWinEditors.UltraOptionSet

    Private Sub Firma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim str_tocno_mesto_slika As String
            ' For example, with Firma_Emri "ABC" the path is AppStartup followed by "\ABC.jpg".
            str_tocno_mesto_slika = AppStartup & "\" & My.Settings.Firma_Emri & ".jpg"

            ' Any old copy is deleted before get_Odluka_Picture runs. Because the Catch is empty,
            ' a locked or missing file does not stop the form from loading.
            If System.IO.File.Exists(str_tocno_mesto_slika) Then
                System.IO.File.Delete(str_tocno_mesto_slika)
            End If
        Catch ex As Exception

        End Try

        get_Odluka_Picture()

        ' For KNIG and PLTB the cash-register number and its label are hidden and the
        ' chart-of-accounts and budget buttons are shown. For any other type the buttons are
        ' hidden and txt_arkaNum keeps its designer visibility.
        If My.Settings.Prg_llojProgrami = "KNIG" Or My.Settings.Prg_llojProgrami = "PLTB" Then
            txt_arkaNum.Visible = False
            UltraLabel15.Visible = False
            btn_tip_pret_Promeni.Visible = True
            lbl_promeni_Konten_plan.Visible = True
            btn_AnalitikaBudzet.Visible = True
        Else
            btn_tip_pret_Promeni.Visible = False
            lbl_promeni_Konten_plan.Visible = False
            btn_AnalitikaBudzet.Visible = False
        End If
        ' The activity register (dejnost) is made by regullo_Dejnost, which nothing else calls.
        regullo_Dejnost()
        ' This must run after regullo_Dejnost, because it reads the dejnost table that
        ' regullo_Dejnost creates.
        mbush_Dejnost()
        lexodb_Print()
    End Sub
    Public Sub mbush_Dejnost()
        Dim ds As New DataSet()
        Dim slqStringsPP As String
        ' The column order matters: Columns(0) and Columns(1) below are Dejnost_ID and
        ' Dejnost_emri only because of the order in this SELECT.
        slqStringsPP = "SELECT dejnost.Dejnost_ID, dejnost.Dejnost_emri FROM dejnost"
        Dim sqlconPP As MySqlConnection = Nothing
        Try
            sqlconPP = New MySqlConnection(My.Settings.DBConnStr)
            sqlconPP.Open()
            Dim cmdPP As New MySqlCommand
            ds.Clear()
            Dim dapterPP As New MySqlDataAdapter(slqStringsPP, sqlconPP)
            dapterPP.Fill(ds, "SQLDATASET")
            sqlconPP.Close()
        Catch ex As Exception
            ' When the query fails, the error is shown and the combo is left unbound.
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            ' Finally still runs after Exit Sub in the Catch, so the connection is disposed on
            ' both the success path and the error path.
            If sqlconPP IsNot Nothing Then sqlconPP.Dispose()
        End Try
        cmb_regjistri.DataSource = ds
        cmb_regjistri.DataMember = ""
        cmb_regjistri.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_regjistri.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The combo's Value is the ID and its text is the name, so code that reads Value gets
        ' Dejnost_ID.
        cmb_regjistri.ValueMember = "Dejnost_ID"
        cmb_regjistri.DisplayMember = "Dejnost_emri"
        cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Width = 60
        cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Width = 450
        ' The If chain below sets the captions again and decides the final result. "tr" gets
        ' Turkish headers there, and any other language falls back to the Macedonian ones.
        Select Case _gjuha()

            Case "mk"
                cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
            Case "sq"
                cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Shifra"
                cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Emri"
        End Select


        If _gjuha() = "mk" Then
            cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
            cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        ElseIf _gjuha() = "sq" Then
            cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Shifra"
            cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Emri"
        ElseIf _gjuha() = "tr" Then
            cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Şifre"
            cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Adı"
        Else
            cmb_regjistri.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
            cmb_regjistri.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        End If
        ' At most 20 rows show before the drop-down scrolls.
        cmb_regjistri.MaxDropDownItems = 20
        ' The filter is built on the name column, with the combo as its target.
        Dim clsDataSetFilter As New IComboFilter(cmb_regjistri, "Dejnost_emri")

    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
                                           ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Enter on Button1 or Button2 is left unhandled here, so those buttons can react to Enter
        ' instead of it being turned into Tab.
        If Button1.Focused = True Or Button2.Focused = True Then
        Else
            If keyData = Windows.Forms.Keys.Enter Then
                ' SendKeys queues a Tab, which moves focus to the next control. Returning True
                ' marks the Enter as handled so it goes no further.
                System.Windows.Forms.SendKeys.Send("{Tab}")
                Return True
            End If
        End If
    End Function

End Class
