' Form where item rows are entered in grid DG under a header of date, document number, client
' account and work-unit account. A caller sets the Par_ properties. Lexo_Fillim_Insert then copies
' them into the header controls, hides grid columns and price editors according to settings, and
' focuses the first article cell. Each finished cell edit is routed by column index in
' DG_CellEndEdit to an article lookup, a stock warning, a quantity conversion or the matching
' Matematika_DDVMK_ routine, and mat_Shumat_Gjithsej then recomputes totals. Option Compare Text
' makes string comparisons here, such as the language codes, ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zaliha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As Infragistics.Win.UltraDataGridView.UltraDateTimeEditorColumn
    Friend WithEvents Column28 As Infragistics.Win.UltraDataGridView.UltraMaskEditorColumn
    Friend WithEvents Column29 As Infragistics.Win.UltraDataGridView.UltraDateTimeEditorColumn
    Friend WithEvents Column30 As Infragistics.Win.UltraDataGridView.UltraMaskEditorColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents A_ProdCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents A_Marza As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents A_NabCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pr1_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_DataOD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txt_PR1_konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Kup_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Kup_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Usluga_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Br_Dok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents DG As EnterAsTabDataGridView

    ''' <summary>
    ''' Set by Lexo_Fillim_Insert: False when My.Settings.Firma_EdbMK is 0, True for any other
    ''' value.
    ''' </summary>
    Dim DDVMK As Boolean

    ''' <summary>
    ''' Backing fields for the Par_ properties. Lexo_Fillim_Insert reads Par_Data, Par_BrDok,
    ''' Par_llojDok, Par_Kupuvac and Par_ProdMesto, so the caller must set those before calling it.
    ''' </summary>
    Private _Par_llojForme As String
    Private _Par_BrDok As Integer
    Private _Par_ProdMesto As String
    Private _Par_Data As Date
    Private _Par_Kupuvac As String
    Private _Par_llojDok As String
    Private _Par_pod_proiz As DataTable
    Private _Par_Opis As String
    Private _Par_OldFID As String

    Property Par_Data() As Date
        Get
            Return Me._Par_Data
        End Get
        Set(ByVal value As Date)
            Me._Par_Data = value
        End Set
    End Property

    Property Par_pod_proiz() As DataTable
        Get
            Return Me._Par_pod_proiz
        End Get
        Set(ByVal value As DataTable)
            Me._Par_pod_proiz = value
        End Set
    End Property

    Property Par_Kupuvac() As String
        Get
            Return Me._Par_Kupuvac
        End Get
        Set(ByVal value As String)
            Me._Par_Kupuvac = value
        End Set
    End Property

    Property Par_ProdMesto() As String
        Get
            Return Me._Par_ProdMesto
        End Get
        Set(ByVal value As String)
            Me._Par_ProdMesto = value
        End Set
    End Property

    Property Par_llojDok() As String
        Get
            Return Me._Par_llojDok
        End Get
        Set(ByVal value As String)
            Me._Par_llojDok = value
        End Set
    End Property

    Property Par_Opis() As String
        Get
            Return Me._Par_Opis
        End Get
        Set(ByVal value As String)
            Me._Par_Opis = value
        End Set
    End Property

    Property Par_OldFID() As String
        Get
            Return Me._Par_OldFID
        End Get
        Set(ByVal value As String)
            Me._Par_OldFID = value
        End Set
    End Property

    Property Par_BrDok() As Integer
        Get
            Return Me._Par_BrDok
        End Get
        Set(ByVal value As Integer)
            Me._Par_BrDok = value
        End Set
    End Property


    Property Par_llojforme() As String
        Get
            Return Me._Par_llojForme
        End Get
        Set(ByVal value As String)
            Me._Par_llojForme = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the header from the Par_ values and shapes the grid. Call it after the properties are
    ''' set and after DG has at least one row.
    ''' </summary>
    Sub Lexo_Fillim_Insert()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        cmb_DataOD.Value = Par_Data
        txt_Br_Dok.Value = Par_BrDok
        txt_Usluga_Konto.Text = Par_llojDok

        ' Both branches fill the same header fields. The only difference is that when Firma_EdbMK
        ' is 0, grid columns 5, 9 and 11 are hidden.
        If My.Settings.Firma_EdbMK = 0 Then
            txt_Kup_Konto.Text = Par_Kupuvac
            ' The client name comes from a shared helper, while the work-unit name below comes
            ' from Nama_Emrin_Konto in this form.
            txt_Kup_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_Kupuvac)
            txt_PR1_konto.Text = Par_ProdMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdMesto)
            txt_Usluga_Konto.Text = Par_llojDok
            cmb_DataOD.Value = Par_Data
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
        Else
            txt_Kup_Konto.Text = Par_Kupuvac
            txt_Kup_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_Kupuvac)
            txt_PR1_konto.Text = Par_ProdMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdMesto)
            txt_Usluga_Konto.Text = Par_llojDok
            cmb_DataOD.Value = Par_Data
        End If


        ' At program level 14 the purchase price, margin and sale price editors are hidden
        ' together with their three labels.
        If My.Settings.Prg_Nivo = 14 Then
            A_NabCena.Visible = False
            A_Marza.Visible = False
            A_ProdCena.Visible = False

            UltraLabel13.Visible = False
            UltraLabel14.Visible = False
            UltraLabel8.Visible = False
        End If
        DG.Focus()
        DG.Select()
        ' Selecting cell (1, 0) starts entry in the article column of the first row. The indexer
        ' throws if DG has no rows.
        DG.Item(1, 0).Selected = True
    End Sub

    ''' <summary>
    ''' Looks up the work-unit name for an account through a parameterized query on njesia_pune. It
    ''' returns the name only when exactly one row matches; zero or several matches give "".
    ''' </summary>
    Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim cmd_Konto As String
        Dim SQL As MySqlDataAdapter
        Dim TEM As DataTable

        cmd_Konto = " SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE njesia_pune.NjesiaPune_Konto = @konto;"

        TEM = New DataTable
        Try
            Using conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd = New MySqlCommand()
            TEM.Clear()
            SQL = New MySqlDataAdapter(cmd_Konto, conn)
            SQL.SelectCommand.Parameters.AddWithValue("@konto", konto)
            SQL.Fill(TEM)
            conn.Close()
            If TEM.Rows.Count = 1 Then
                Nama_Emrin_Konto = TEM.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto = ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Renumbers column 0 of every row with its 1-based position whenever a row is entered. With
    ''' three rows, column 0 holds 1, 2 and 3.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim i As Integer
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next

    End Sub

    ''' <summary>
    ''' Handles an edit in the current row. It dispatches on the column of the current cell, and
    ''' every path ends with the totals being recomputed.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim rr As Integer = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex
            Case 0

            Case 1
                ' AABrowse is cleared first so that a value left over from an earlier lookup is
                ' not passed to ArtID_Kerko.
                AABrowse = ""
                Dim str As String = DG.Item(1, DG.CurrentRow.Index).Value
                ' A numeric entry is treated as an article code and first passed through
                ' GenerateID. Any other text is treated as an article name.
                If IsNumeric(str) Then
                    str = GenerateID(str)
                    Art_ID_Nuk_Egziston(str)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4(rr)


                Else
                    Art_Emri_Nuk_Egziston(str)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4(rr)
                    ' Only the name branch checks stock here. It warns when current stock for
                    ' AABrowse at the work unit and header date is below zero. The message is
                    ' shown only for language "mk" or "sq".
                    If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, AABrowse, cmb_DataOD.Value) < 0 Then
                        Dim lang As String = _gjuha()
                        If lang = "mk" Then
                            MsgBox("Нема залиха за артиклот: " & DG.Item(1, rr).Value & "    Ве молиме направете внес за артиклот ", MsgBoxStyle.Critical, "Внимание !!!!")
                        ElseIf lang = "sq" Then
                            MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, rr).Value & "    Ju lutemi bëni hyrje për artikullin ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        End If
                    End If
                End If

            Case 2
                AABrowse = ""
                Dim str As String = DG.Item(2, DG.CurrentRow.Index).Value
                ' In column 2 a numeric entry triggers nothing. Only text is looked up by name.
                If IsNumeric(str) Then

                Else
                    Art_Emri_Nuk_Egziston(str)
                    ArtID_Kerko(AABrowse)
                End If

            Case 3

            Case 4
                ' Compares stock for the code in column 1 of this row against the quantity in
                ' column 4. It only warns and does not change the quantity.
                If Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rr).Value, cmb_DataOD.Value) < DG.Item(4, rr).Value Then
                    Dim lang As String = _gjuha()
                    If lang = "mk" Then
                        ' The stock query runs again to include the current stock figure in the
                        ' message.
                        MsgBox("Нема залиха за артиклот: " & DG.Item(1, rr).Value & "    Ве молиме направете внес за артиклот. Моменталната залиха е : " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rr).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "Внимание !!!!")
                    ElseIf lang = "sq" Then
                        MsgBox("Nuk egziston rezervë për Artikullin : " & DG.Item(1, rr).Value & "    Ju lutemi bëni hyrje për artikullin. Rezerva momentale është: " & Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, rr).Value, cmb_DataOD.Value), MsgBoxStyle.Critical, "KUJDES !!!!")
                    End If
                End If

                ' Column 23 is derived from the quantity as column 4 divided by column 24. For
                ' example, quantity 12 with column 24 equal to 6 gives 2. A non-numeric quantity
                ' or a column 24 that is not above zero sets column 23 to 0, which also avoids
                ' division by zero.
                Dim vl As Double
                If IsNumeric(DG.Item(4, rr).Value) Then
                    If DG.Item(24, rr).Value > 0 Then ' Ketu pjestojme Nesosin me Njesi Themelore
                        vl = DG.Item(4, rr).Value
                        DG.Item(23, rr).Value = vl / DG.Item(24, rr).Value
                    Else
                        DG.Item(23, rr).Value = 0
                    End If

                Else
                    DG.Item(23, rr).Value = 0
                End If
                Matematika_DDVMK_4(rr)
            ' Columns 5 through 12, except 8, each recalculate the row through the routine with
            ' the matching number.
            Case 5
                Matematika_DDVMK_5(rr)

            Case 6
                Matematika_DDVMK_6(rr)
            Case 7
                Matematika_DDVMK_7(rr)


            Case 8

            Case 9
                Matematika_DDVMK_9(rr)

            Case 10
                Matematika_DDVMK_10(rr)

            Case 11
                Matematika_DDVMK_11(rr)

            Case 12
                Matematika_DDVMK_12(rr)
            ' Reverse of the column 4 case: the quantity becomes column 23 times column 24, so 2
            ' times 6 gives 12. Column 23 is written back as the parsed Double. A non-numeric
            ' entry zeroes both columns and skips the row recalculation.
            Case 23
                Dim vl As Double
                Dim nsh As Double
                If IsNumeric(DG.Item(23, rr).Value) Then
                    nsh = DG.Item(23, rr).Value
                    vl = nsh * DG.Item(24, rr).Value
                    DG.Item(4, rr).Value = vl
                    DG.Item(23, rr).Value = nsh
                    Matematika_DDVMK_4(rr)
                Else
                    DG.Item(4, rr).Value = 0
                    DG.Item(23, rr).Value = 0
                End If

        End Select

        ' Runs after every edit, including columns with no case of their own such as 0, 3 and 8,
        ' so the totals always reflect the current grid.
        mat_Shumat_Gjithsej()

    End Sub
End Class
