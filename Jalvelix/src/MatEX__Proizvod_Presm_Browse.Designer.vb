<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Proizvod_Presm_Browse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_OrgEd = New System.Windows.Forms.Label()
        Me.cmb_OrgEd = New System.Windows.Forms.ComboBox()
        Me.lbl_Partner = New System.Windows.Forms.Label()
        Me.cmb_Partner = New System.Windows.Forms.ComboBox()
        Me.lbl_Datum = New System.Windows.Forms.Label()
        Me.dtp_Datum = New System.Windows.Forms.DateTimePicker()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Nov = New System.Windows.Forms.Button()
        Me.btn_Izmeni = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_OrgEd
        '
        Me.lbl_OrgEd.Location = New System.Drawing.Point(12, 15)
        Me.lbl_OrgEd.Name = "lbl_OrgEd"
        Me.lbl_OrgEd.Size = New System.Drawing.Size(80, 21)
        Me.lbl_OrgEd.Text = "Орг. единица"
        '
        'cmb_OrgEd
        '
        Me.cmb_OrgEd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_OrgEd.Location = New System.Drawing.Point(95, 12)
        Me.cmb_OrgEd.Name = "cmb_OrgEd"
        Me.cmb_OrgEd.Size = New System.Drawing.Size(220, 21)
        Me.cmb_OrgEd.TabIndex = 0
        '
        'lbl_Partner
        '
        Me.lbl_Partner.Location = New System.Drawing.Point(330, 15)
        Me.lbl_Partner.Name = "lbl_Partner"
        Me.lbl_Partner.Size = New System.Drawing.Size(60, 21)
        Me.lbl_Partner.Text = "Партнер"
        '
        'cmb_Partner
        '
        Me.cmb_Partner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Partner.Location = New System.Drawing.Point(395, 12)
        Me.cmb_Partner.Name = "cmb_Partner"
        Me.cmb_Partner.Size = New System.Drawing.Size(250, 21)
        Me.cmb_Partner.TabIndex = 1
        '
        'lbl_Datum
        '
        Me.lbl_Datum.Location = New System.Drawing.Point(660, 15)
        Me.lbl_Datum.Name = "lbl_Datum"
        Me.lbl_Datum.Size = New System.Drawing.Size(50, 21)
        Me.lbl_Datum.Text = "Датум"
        '
        'dtp_Datum
        '
        Me.dtp_Datum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Datum.Location = New System.Drawing.Point(712, 12)
        Me.dtp_Datum.Name = "dtp_Datum"
        Me.dtp_Datum.Size = New System.Drawing.Size(160, 21)
        Me.dtp_Datum.TabIndex = 2
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(860, 447)
        Me.DG.TabIndex = 3
        '
        'btn_Nov
        '
        Me.btn_Nov.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Nov.Location = New System.Drawing.Point(522, 502)
        Me.btn_Nov.Name = "btn_Nov"
        Me.btn_Nov.Size = New System.Drawing.Size(110, 30)
        Me.btn_Nov.TabIndex = 4
        Me.btn_Nov.Text = "Нов"
        '
        'btn_Izmeni
        '
        Me.btn_Izmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izmeni.Location = New System.Drawing.Point(642, 502)
        Me.btn_Izmeni.Name = "btn_Izmeni"
        Me.btn_Izmeni.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izmeni.TabIndex = 5
        Me.btn_Izmeni.Text = "Измени"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.Location = New System.Drawing.Point(762, 502)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izlez.TabIndex = 6
        Me.btn_Izlez.Text = "Излез"
        '
        'MatEX__Proizvod_Presm_Browse
        '
        Me.ClientSize = New System.Drawing.Size(884, 542)
        Me.Controls.Add(Me.lbl_OrgEd)
        Me.Controls.Add(Me.cmb_OrgEd)
        Me.Controls.Add(Me.lbl_Partner)
        Me.Controls.Add(Me.cmb_Partner)
        Me.Controls.Add(Me.lbl_Datum)
        Me.Controls.Add(Me.dtp_Datum)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Nov)
        Me.Controls.Add(Me.btn_Izmeni)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Name = "MatEX__Proizvod_Presm_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Производство"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lbl_OrgEd As System.Windows.Forms.Label
    Friend WithEvents cmb_OrgEd As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Partner As System.Windows.Forms.Label
    Friend WithEvents cmb_Partner As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Datum As System.Windows.Forms.Label
    Friend WithEvents dtp_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Nov As System.Windows.Forms.Button
    Friend WithEvents btn_Izmeni As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
