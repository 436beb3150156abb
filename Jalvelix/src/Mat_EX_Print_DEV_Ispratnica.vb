' A Telerik report whose constructor adapts the designed layout to application settings. It sizes
' the detail band, toggles the article description and barcode, positions the client and info
' panels, and switches between a full-width memo image and the regular company header with its
' logo. It can also turn on a per-row article picture, and it fills the header text boxes from
' company settings. The public properties only store values for callers; the constructor never
' reads them. Option Compare Text makes the "D" test case-insensitive.
Option Compare Text
Partial Public Class Mat_EX_Print_DEV_Ispratnica
    Inherits Telerik.Reporting.Report

    Private _Par_llojforme As String

    Private _Par_OldFID As String
    Private _Par_OldGUI As String
    Private _Par_Clen32 As Int32
    Private _Par_Kupuvac As String
    Public Property Par_llojforme As String
        Get
            Return _Par_llojforme
        End Get
        Set(value As String)
            _Par_llojforme = value
        End Set
    End Property
    Private _Par_Copy As String
    Private _Par_ZaostanatDolg As Double
    Private _Par_Dev_Iznos As Integer
    Public Property Par_Dev_Iznos As Integer
        Get
            Return _Par_Dev_Iznos
        End Get
        Set(value As Integer)
            _Par_Dev_Iznos = value
        End Set
    End Property
    Private _Par_PrikazNaCeni As Integer
    Public Property Par_PrikazNaCeni As Integer
        Get
            Return _Par_PrikazNaCeni
        End Get
        Set(value As Integer)
            _Par_PrikazNaCeni = value
        End Set
    End Property
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.01)
        ' The detail band starts at 0.01 cm, set just above. Only the two optional-row settings
        ' below change that.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            Me.t_art_Opis.Visible = True
        Else
            Me.t_art_Opis.Visible = False
        End If
        If My.Settings.Prg_Fakt_Barcode = 1 Then

            Me.txt_BarCode.Visible = True
        Else
            Me.txt_BarCode.Visible = False
        End If

        ' Only when both the barcode and the description are off does the band get a fixed 5.74 mm
        ' height. In every other case it keeps the 0.01 cm set earlier.
        If My.Settings.Prg_Fakt_Barcode = 0 And My.Settings.Prg_Opr_Art_Opis = 0 Then
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(5.740)
        End If

        ' "D" or "d" puts the client panel on the right (x 10 or 9.5 cm) and the info panel on the
        ' left (x 0.3 cm). Any other value swaps them to x 0.1 and 8.7 cm.
        If My.Settings.Prg_Print_Klient_Pozita = "D" Then
            ' In memo mode both panels sit 0.1 cm below the memo image. For example,
            ' Prg_Print_Memo_Isp_Cm = 4 gives y = 4.1 cm. Otherwise they sit at a fixed 2.7 cm.
            If My.Settings.Prg_Opt_MemoFakt = 1 Then
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.5, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
            End If
        Else
            If My.Settings.Prg_Opt_MemoFakt = 1 Then
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
            End If
        End If

        ' Memo mode hides the logo and every company text box, because the memo image replaces
        ' that header.
        If My.Settings.Prg_Opt_MemoFakt = 1 Then
            Me.PictureBox1.Visible = False
            Me.t_FEmriFirmes.Visible = False
            Me.t_FAdresa.Visible = False
            Me.t_Femail.Visible = False
            Me.t_JZiro.Visible = False
            Me.t_JDeponent.Visible = False
            Me.j_edb.Visible = False
            Me.t_fZiro.Visible = False
            Me.t_FDeponent.Visible = False
            Me.t_Ziro2.Visible = False
            Me.t_deponent2.Visible = False
            Me.txt_FEDB.Visible = False

            Me.PicMemo.Visible = True
            ' Bitmap.FromFile keeps its file locked while the image lives. Copying it into a new
            ' Bitmap inside Using lets the disposal release the file. If the file is missing,
            ' PicMemo keeps its designed value.
            If IO.File.Exists(AppStartup & "\" & "MemoLogo_" & My.Settings.Firma_Emri & ".jpg") Then
                Using img As Image = Bitmap.FromFile(AppStartup & "\" & "MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
                    Me.PicMemo.Value = New Bitmap(img)
                End Using

            End If
            ' With a 4 cm memo height, PicMemo is 4 cm tall and Panel2 starts at 7.1 cm. The
            ' header becomes 7.9 cm, leaving 0.8 cm from Panel2's top to the header's end.
            Me.PicMemo.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 3.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 3.1 + 0.8, Telerik.Reporting.Drawing.UnitType.Cm)
        Else
            Me.PicMemo.Visible = False
            ' Outside memo mode the logo is read from "<Firma_Emri>.jpg" in AppStartup, using the
            ' same copy-and-dispose pattern.
            If IO.File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                Using img As Image = Bitmap.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
                    Me.PictureBox1.Value = New Bitmap(img)
                End Using
            End If
        End If


        ' Picture mode blanks the row-number and code boxes with a single space and hides the
        ' barcode. It shows a 25 × 18 mm image bound to ArtFoto and moves the code into the name
        ' box, joined to the name by two spaces.
        If My.Settings.Prg_Opt_Isp_Slika = 1 Then
            Me.txt_rbr.Value = " "
            Me.txt_rbrShifra.Value = " "
            Me.txt_BarCode.Visible = False
            Me.PicArt.Visible = True
            Me.PicArt.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(25, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(18, Telerik.Reporting.Drawing.UnitType.Mm))
            Me.PicArt.Value = "=Fields.ArtFoto"
            Me.txt_nazivArt.Value = "=Fields.Mat_Isprat_Out_Sifra + ""  "" + Fields.Mat_Isprat_Out_Naziv "
        Else
            Me.PicArt.Visible = False
        End If


        ' These boxes are filled even in memo mode, where they stay hidden.
        Me.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' The address joins street and number with two spaces, then adds town and zip separated by
        ' " * ".
        Me.t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        Me.t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web

        Me.t_fZiro.Value = My.Settings.Firma_Ziro1
        Me.t_FDeponent.Value = My.Settings.Firma_Depo1

        Me.t_Ziro2.Value = My.Settings.Firma_Ziro2
        Me.t_deponent2.Value = My.Settings.Firma_Depo2
        Me.txt_iban_Swift.Value = My.Settings.Firma_IBAN1 + " / " + My.Settings.Firma_SWIFT1


        Me.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB

        ' This runs after the picture block, so with barcodes on it shows the barcode again and
        ' rebinds the code box to Art_ID. That replaces the blank and hidden state picture mode
        ' set.
        If My.Settings.Prg_Fakt_Barcode = 1 Then
            Me.txt_BarCode.Visible = True
            Me.txt_rbrShifra.Value = "=Fields.Art_ID"
        Else
            Me.txt_BarCode.Visible = False
        End If

    End Sub


End Class
