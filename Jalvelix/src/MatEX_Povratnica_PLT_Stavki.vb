' Sets up a line-items form for one return document, in insert or update mode, chosen on Load by
' Par_llojforme. The caller must set the Par_ properties before the form loads, because every
' setup step reads them. Both setup methods fill the header controls from those properties. They
' hide or lock grid columns depending on whether Firma_EdbMK is zero, and they derive PLT_Tip from
' the account prefix. Insert mode asks for the next document number, either from a shared routine
' or from BrNaDok_Vlezen's MAX+1 query. Option Compare Text makes every string comparison here
' case-insensitive, including the Select Case on the mode.
Option Compare Text

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShites As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShumic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_Sherbim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkTovaren As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel

    ''' <summary>
    ''' Caller-supplied inputs, read only during Load; assigning them after the form has loaded
    ''' changes nothing on screen.
    ''' </summary>
    Public Property Par_Analitika As String
    Public Property Par_OldFid As String
    Public Property Par_TipDok As String
    Public Property Par_Pr1 As String
    Public Property Par_dobavuvac As String

    ''' <summary>
    ''' Selects the Load branch: "Insert" or "Update" (any letter case). Any other value, including
    ''' Nothing, leaves the form without setup.
    ''' </summary>
    Public Property Par_llojforme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal Value As String)
            _Par_llojForme = Value
        End Set
    End Property
    Private _Par_llojForme As String

    ''' <summary>
    ''' The property is a String but the backing field is a Double, so each set converts the text to
    ''' a number and each get converts it back to text; a non-numeric value raises an
    ''' InvalidCastException on set.
    ''' </summary>
    Public Property Par_FakturasoDDV() As String
        Get
            Return _Par_FakturasoDDV
        End Get
        Set(ByVal Value As String)
            _Par_FakturasoDDV = Value
        End Set
    End Property
    Private _Par_FakturasoDDV As Double

    Public Property Par_FakturaBr As String
    Public Property Par_Datanal As Date

    ''' <summary>
    ''' In update mode this becomes the shown document number and is passed, together with
    ''' Par_TipDok, to Update_Mbushe_DG to load the existing rows.
    ''' </summary>
    Public Property Par_BrDok() As Integer
        Get
            Return _Par_BrDOk
        End Get
        Set(ByVal Value As Integer)
            _Par_BrDOk = Value
        End Set
    End Property
    Private _Par_BrDOk As Integer

    Public Property Par_RokDena As Integer

    Private Sub MatEX_Povratnica_PLT_Stavki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps the current font family and only takes the size from settings.
        Me.Font = New Drawing.Font(Font.FontFamily, My.MySettings.Default.Prg_MadhsiaFont)

        Select Case Par_llojforme
            Case "Insert"
                Lexo_Fillim_Insert()
                DG.Focus()
                DG.Select()
            ' Order matters: the header and column setup runs first, then the grid is filled for
            ' Par_TipDok/Par_BrDok, and only after that is mat_Shumat_Gjithsej called.
            Case "Update"
                Lexo_Fillim_Update()
                Update_Mbushe_DG(Par_TipDok, Par_BrDok)
                mat_Shumat_Gjithsej()
                DG.Focus()
                DG.Select()
            ' Delete has no setup, so the form opens with its designer defaults.
            Case "Delete"

        End Select

    End Sub

    Public Sub Lexo_Fillim_Insert()

        ' DDVMK is True for any nonzero Firma_EdbMK, for example 1 or 2, and False only for 0.
        If My.MySettings.Default.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Rok.Value = Par_RokDena

        ' Columns are addressed by position, so reordering the grid columns in the designer
        ' changes which ones get hidden or locked here and in Lexo_Fillim_Update. The zero branch
        ' hides the 18 and 5 controls and labels and one set of columns; the nonzero branch hides
        ' a different set and makes others read-only.
        If My.MySettings.Default.Firma_EdbMK = 0 Then

            V_Vkalk18.Visible = False
            V_Vkalk5.Visible = False

            lbl_t18.Visible = False
            lbl_t5.Visible = False

            lbl_o18.Visible = False
            lbl_o5.Visible = False

            lbl_tt18.Visible = False
            lbl_tt5.Visible = False

            txt_Osnovica5.Visible = False
            txt_Osnovica18.Visible = False
            txt_Vlezen_18.Visible = False
            txt_Vlezen_5.Visible = False

            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal

            txt_Faktura_BR.Text = Par_FakturaBr

            ' V_Vkupno is read once here and rounded with rumb; later changes to V_Vkupno are not
            ' copied back by this method.
            txt_Iznos_Faktura_SoDDB.Value = Funkcionet_Perbashketa.rumb(V_Vkupno.Value)


            ' Columns 23 and 24 are hidden in both branches.
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

        Else

            'HIDE COLLUMNS AND LABELS 

            DG.Columns(3).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(27).Visible = False
            DG.Columns(28).Visible = False
            DG.Columns(29).Visible = False
            DG.Columns(30).Visible = False
            DG.Columns(31).Visible = False

            ' These columns stay visible but cannot be edited by the user.
            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(13).ReadOnly = True
            DG.Columns(14).ReadOnly = True
            DG.Columns(15).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(20).ReadOnly = True

            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_dobavuvac)


            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal

            txt_Faktura_BR.Text = Par_FakturaBr

            txt_Iznos_Faktura_SoDDB.Value = Funkcionet_Perbashketa.rumb(V_Vkupno.Value)

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

        End If

        ' Both paths key on the account set just above, since txt_PR1_konto.Text already equals
        ' Par_Pr1, and both use the type code "663201". If BrNaDok_Vlezen fails it returns 0, and
        ' 0 becomes the shown number.
        If My.MySettings.Default.Prg_llojProgrami = "KNIG" Then
            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN("663201", txt_PR1_konto.Text)
        Else
            txt_Br_Kalk.Value = BrNaDok_Vlezen(Par_Pr1, "663201")
        End If

        ' Classifies by the first three characters: "663100" gives "663", "660200" gives "660",
        ' and anything else, such as "220100", gives "310". An account shorter than three
        ' characters makes Substring throw.
        If txt_PR1_konto.Text.Substring(0, 3) = "663" Then
            PLT_Tip = "663"
        Else
            If txt_PR1_konto.Text.Substring(0, 3) = "660" Then
                PLT_Tip = "660"
            Else
                PLT_Tip = "310"
            End If
        End If


    End Sub

    ''' <summary>
    ''' Mirrors Lexo_Fillim_Insert, with two differences: it uses the existing Par_BrDok instead of
    ''' generating a number, and it does not set txt_Iznos_Faktura_SoDDB.
    ''' </summary>
    Public Sub Lexo_Fillim_Update()

        If My.MySettings.Default.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        ' The number comes from the caller and is not recalculated, so editing an existing
        ' document keeps its original number.
        txt_Br_Kalk.Value = Par_BrDok
        txt_Rok.Value = Par_RokDena


        If My.MySettings.Default.Firma_EdbMK = 0 Then

            V_Vkalk18.Visible = False
            V_Vkalk5.Visible = False

            lbl_t18.Visible = False
            lbl_t5.Visible = False

            lbl_o18.Visible = False
            lbl_o5.Visible = False

            lbl_tt18.Visible = False
            lbl_tt5.Visible = False

            txt_Osnovica5.Visible = False
            txt_Osnovica18.Visible = False
            txt_Vlezen_18.Visible = False
            txt_Vlezen_5.Visible = False

            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_dobavuvac)


            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal

            txt_Faktura_BR.Text = Par_FakturaBr

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

        Else

            'hide collumns and labels

            DG.Columns(3).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(27).Visible = False
            DG.Columns(28).Visible = False
            DG.Columns(29).Visible = False
            DG.Columns(30).Visible = False

            DG.Columns(31).Visible = False


            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(13).ReadOnly = True
            DG.Columns(14).ReadOnly = True
            DG.Columns(15).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(20).ReadOnly = True

            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Funkcionet_Perbashketa.Nama_Emrin_Konto_Klient(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1

            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal

            txt_Faktura_BR.Text = Par_FakturaBr

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

        End If

        If txt_PR1_konto.Text.Substring(0, 3) = "663" Then
            PLT_Tip = "663"
        Else
            If txt_PR1_konto.Text.Substring(0, 3) = "660" Then
                PLT_Tip = "660"
            Else
                PLT_Tip = "310"
            End If
        End If

        DG.Focus()
        DG.Select()

        ' This runs before Load calls Update_Mbushe_DG, so it depends on the grid already having a
        ' row at index 0; with no rows, the indexer throws.
        DG.Item(0, 0).Selected = True

    End Sub

    ''' <summary>
    ''' Returns the next document number for a selling point and type: the highest existing
    ''' Mat_Stavki_Out_BrDok plus one. For example, a highest value of 41 gives 42. It returns 0 on
    ''' any error.
    ''' </summary>
    Public Function BrNaDok_Vlezen(ByVal prodmesto As String, ByVal tipdok As String) As Integer

        ' The values are bound as parameters, not concatenated. When no rows match, MAX yields
        ' NULL, and that case is handled below.
        Dim strsql As String = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto = @prodmesto  AND mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok;"

        Dim dt As DataTable = New DataTable

        Try

            ' The Using block closes the connection even if Fill throws; the explicit Close is
            ' only reached on success.
            Using Sqlkonekcioni As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.MySettings.Default.DBConnStr)
            Sqlkonekcioni.Open()
            Dim Sqlkomanda As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()

            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(strsql, Sqlkonekcioni)
            da.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            da.Fill(dt)
            Sqlkonekcioni.Close()
            End Using

            ' An aggregate query without GROUP BY returns exactly one row, so the outer Else is
            ' only a fallback that also yields 1.
            If dt.Rows.Count = 1 Then
                If IsDBNull(dt.Rows(0).Item(0)) = True Then
                    Return 1
                Else
                    ' CInt converts the database value; a stored value beyond Integer range would
                    ' throw, and that lands in the Catch below.
                    Return CInt(dt.Rows(0).Item(0)) + 1
                End If
            Else
                Return 1
            End If

        Catch ex As Exception
            ' The full exception text is shown to the user, and 0 is returned so the caller still
            ' gets a number.
            MsgBox(ex.ToString)
            Return 0
        End Try


    End Function

End Class
