' Prepares the article grid DG for display and provides a zero-padding helper for numeric codes.
' rregulloshikim sets the column headers from the shared language setting, then applies the same
' alignment, number formats, widths and edit rules to every column. It then switches between
' showing the barcode column or the position column depending on the program type. GenerateID
' turns a number into a code of at least six characters. Option Compare Text makes string tests
' such as the language Select Case and the "RES" check ignore letter case.
Option Compare Text
Option Explicit On
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinTabControl
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinChart
Partial Public Class Mat_Kat_art
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Mat_Kat_art_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Mat_Kat_art_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Mat_Kat_art_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Mat_Kat_art_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' rregulloshikim addresses DG columns by position 0 through 11, so DG must already hold at
    ''' least twelve columns in that order when it runs, or the indexer throws.
    ''' </summary>
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG2 As Jalvelix.EnterAsTabDataGridView
    Friend WithEvents DG3 As Jalvelix.EnterAsTabDataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chk_Usluga As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_proizvod As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Pro_no_Norm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' img_down and img_Up are shown or hidden only by rregulloshikim, and are visible only when
    ''' the program type is "RES", where the position column is shown.
    ''' </summary>
    Friend WithEvents img_down As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents img_Up As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents cmb_cena As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Proiz As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' Applies all DG column settings in one pass and can be called again; each call rebuilds the
    ''' bold fonts and resets headers, widths and visibility.
    ''' </summary>
    Private Sub rregulloshikim()

        Dim gjuha As String
        ' The language is read once per call, so a later change to _gjuha does not relabel the
        ' grid until this method runs again.
        gjuha = Jalvelix.Funkcionet_Perbashketa._gjuha
        ' There is no Case Else, so for any code other than mk, sq or tr, the headers keep
        ' whatever text the grid already had. Under Option Compare Text, "MK" also matches "mk".
        Select Case gjuha
            Case "mk"
                DG.Columns(0).HeaderText = "БарКод / Шифра"
                DG.Columns(1).HeaderText = "Интерна шифра"
                DG.Columns(2).HeaderText = "Име на Артикал "
                DG.Columns(3).HeaderText = "Модел"
                DG.Columns(4).HeaderText = "ДДВ % "
                DG.Columns(5).HeaderText = "Група на Артикал"
                DG.Columns(6).HeaderText = "Ед мера"
                DG.Columns(7).HeaderText = "Цена без ДДВ "
                DG.Columns(8).HeaderText = "Цена со ДДВ "
                DG.Columns(9).HeaderText = "Мак. производ"
                DG.Columns(10).HeaderText = "Услуга"
                DG.Columns(11).HeaderText = "Позиција"



            Case "sq"
                DG.Columns(0).HeaderText = "Barkodi"
                DG.Columns(1).HeaderText = "Shifra"
                DG.Columns(2).HeaderText = "Emri i artikullit"
                DG.Columns(3).HeaderText = "Modeli"
                DG.Columns(4).HeaderText = "TVSH % "
                DG.Columns(5).HeaderText = "Grupa e artikullit"
                DG.Columns(6).HeaderText = "Njësia "
                DG.Columns(7).HeaderText = "Çmimi shitës pa TVSH"
                DG.Columns(8).HeaderText = "Çmimi shitës me TVSH"
                DG.Columns(9).HeaderText = "Prodhim MK"
                DG.Columns(10).HeaderText = "Shërbim / Kuzhinë"
                DG.Columns(11).HeaderText = "Pozita"


            Case "tr"
                DG.Columns(0).HeaderText = "Barkodi"
                DG.Columns(1).HeaderText = "Şifra"
                DG.Columns(2).HeaderText = "Ürün adı"
                DG.Columns(3).HeaderText = "Model"
                DG.Columns(4).HeaderText = "KDV % "
                DG.Columns(5).HeaderText = "Gruplara göre :"
                DG.Columns(6).HeaderText = "Stok birimi"
                DG.Columns(7).HeaderText = "Fiyatı KDVsiz"
                DG.Columns(8).HeaderText = "Fiyatı KDVli"
                DG.Columns(9).HeaderText = "Yerli ürünü"
                DG.Columns(10).HeaderText = "Servis / Mutfak"
                DG.Columns(11).HeaderText = "Pozision"


        End Select
        ' Everything from here on runs regardless of language, so alignment, format, width and
        ' edit rules are identical across translations.
        DG.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DG.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        DG.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DG.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Each bold font is derived from DG's default cell font, so changing that font before this
        ' call changes the size and family of columns 8 and 10 too.
        DG.Columns(8).DefaultCellStyle.Font = New Font(DG.DefaultCellStyle.Font, FontStyle.Bold)
        DG.Columns(10).DefaultCellStyle.Font = New Font(DG.DefaultCellStyle.Font, FontStyle.Bold)
        ' Columns 4 to 8 show two decimals and 9 to 10 none; for example, a numeric value 18 in
        ' column 4 displays as 18.00 with the current culture's separators. Formats apply only to
        ' formattable values such as numbers, not to text.
        DG.Columns(4).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Format = "N2"
        DG.Columns(6).DefaultCellStyle.Format = "N2"
        DG.Columns(7).DefaultCellStyle.Format = "N2"
        DG.Columns(8).DefaultCellStyle.Format = "N2"
        DG.Columns(9).DefaultCellStyle.Format = "N0"
        DG.Columns(10).DefaultCellStyle.Format = "N0"
        DG.Columns(0).Width = 120
        DG.Columns(1).Width = 80
        DG.Columns(2).Width = 200
        DG.Columns(3).Width = 150
        DG.Columns(4).Width = 70
        DG.Columns(5).Width = 70
        DG.Columns(6).Width = 70
        DG.Columns(7).Width = 80
        DG.Columns(8).Width = 80
        DG.Columns(9).Width = 80
        DG.Columns(10).Width = 80
        DG.Columns(11).Width = 50
        ' Only the first four columns, codes, name and model, accept edits; prices, tax and the
        ' other derived columns are locked.
        DG.Columns(0).ReadOnly = False
        DG.Columns(1).ReadOnly = False
        DG.Columns(2).ReadOnly = False
        DG.Columns(3).ReadOnly = False
        DG.Columns(4).ReadOnly = True
        DG.Columns(5).ReadOnly = True
        DG.Columns(6).ReadOnly = True
        DG.Columns(7).ReadOnly = True
        DG.Columns(8).ReadOnly = True
        DG.Columns(9).ReadOnly = True
        DG.Columns(10).ReadOnly = True
        DG.Columns(11).ReadOnly = True

        ' In "RES" mode the barcode column is hidden and the position column is moved to the far
        ' left. DisplayIndex changes only the on-screen order, so code that reads Columns(11) by
        ' index is unaffected.
        If My.Settings.Prg_llojProgrami = "RES" Then
            DG.Columns(0).Visible = False
            DG.Columns(11).Visible = True
            DG.Columns(11).DisplayIndex = 0
            img_Up.Visible = True
            img_down.Visible = True


        Else
            ' The position column is hidden here, so any DisplayIndex it kept from an earlier
            ' "RES" call has no visible effect.
            DG.Columns(11).Visible = False
            DG.Columns(0).Visible = True
            img_Up.Visible = False
            img_down.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Pads a number with leading zeros to six characters by picking the zero prefix from the
    ''' magnitude and concatenating the number's string form. For example, 42 falls in the &lt;= 99
    ''' branch and gives "000042", 5 gives "000005", and 123456 is returned as "123456". Values over
    ''' 99999 are never truncated, so 1234567 stays seven characters.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String

        ' rez stays empty only if no branch matches, which for a Double happens only for NaN,
        ' since every comparison with NaN is false.
        Dim rez As String = ""
        If vlera <= 9 Then
            ' Any value up to 9, including negatives and fractions, takes this branch, so 7.5
            ' becomes "000007.5" and -3 becomes "00000-3". The length is six only for whole
            ' numbers from 0 to 999999.
            rez = "00000" & vlera
        ElseIf vlera <= 99 Then
            rez = "0000" & vlera
        ElseIf vlera <= 999 Then
            rez = "000" & vlera
        ElseIf vlera <= 9999 Then
            rez = "00" & vlera
        ElseIf vlera <= 99999 Then
            rez = "0" & vlera
        ElseIf vlera > 99999 Then
            rez = vlera.ToString
        End If
        Return rez


    End Function
End Class
