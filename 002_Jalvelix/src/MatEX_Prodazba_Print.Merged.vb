Option Compare Text
' Members that only 003_CalriFen's copy of MatEX_Prodazba_Print holds, merged into the copy that is built
' (002_Jalvelix's; the other copy is left out of the build, README).



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MatEX_Prodazba_Print
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(797, 556)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Telerik.ReportViewer.WinForms.ZoomMode.FullPage
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(592, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "E-Mail"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MatEX_Prodazba_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 556)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "MatEX_Prodazba_Print"
        Me.Text = "Print"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private _par_Emri As String
    Private _Par_RPT_SQL2 As String
    Private _Par_RPT_SQL3 As String
    Private _par_Email As String
    Private _Par_PrVrednost As Double
    Private _Par_GUI As String
    Private _Par_Datum As Date
    Private _Par_llojPrint As String
    '''Print
    '/////
    Private Sub MatEX_Prodazba_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chooses the layout. A value other than the two names, including Nothing, leaves the
        ' viewer empty, and only the E-Mail button works.
        Select Case Par_llojPrint

            Case "Ispratnica"
                Call Print_Ispratnica()
                Exit Select
            Case "Faktura"
                Call Print_Faktura()
                Exit Select
            Case Else
                Exit Select
        End Select
        ' Both print routines bring the docked viewer to the front, and it fills the whole form.
        ' The button must be raised again afterwards or the viewer would cover it.
        Button1.BringToFront()
    End Sub
    Public Property par_Emri() As String
        Get
            Return _par_Emri
        End Get
        Set(ByVal value As String)
            _par_Emri = value
        End Set
    End Property
    Public Property Par_RPT_SQL2() As String
        Get
            Return _Par_RPT_SQL2
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL2 = value
        End Set
    End Property
    Public Property Par_RPT_SQL3() As String
        Get
            Return _Par_RPT_SQL3
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL3 = value
        End Set
    End Property
    Public Property par_Email() As String
        Get
            Return _par_Email
        End Get
        Set(ByVal value As String)
            _par_Email = value
        End Set
    End Property
    Public Property Par_PrVrednost() As Double
        Get
            Return _Par_PrVrednost
        End Get
        Set(ByVal value As Double)
            _Par_PrVrednost = value
        End Set
    End Property
    Public Property Par_GUI() As String
        Get
            Return _Par_GUI
        End Get
        Set(ByVal value As String)
            _Par_GUI = value
        End Set
    End Property
    Public Property Par_Datum() As Date
        Get
            Return _Par_Datum
        End Get
        Set(ByVal value As Date)
            _Par_Datum = value
        End Set
    End Property
    ''''''print
    Public Property Par_llojPrint() As String
        Get
            Return _Par_llojPrint
        End Get
        Set(ByVal value As String)
            _Par_llojPrint = value
        End Set
    End Property

End Class
