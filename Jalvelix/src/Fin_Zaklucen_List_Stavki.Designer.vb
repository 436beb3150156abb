<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Zaklucen_List_Stavki))
        Me.UltraFormManager1 = New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components)
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadMenuButtonItem1 = New Telerik.WinControls.UI.RadMenuButtonItem()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem5 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem7 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem8 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem6 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadMenuItem9 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem10 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem11 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem12 = New Telerik.WinControls.UI.RadMenuItem()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left
        '
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left, "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left")
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left.Name = "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left"
        '
        '_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right
        '
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right, "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right")
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right.Name = "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right"
        '
        '_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top
        '
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        resources.ApplyResources(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top, "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top")
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top.Name = "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top"
        '
        '_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom
        '
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom, "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom")
        Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom.Name = "_Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column13, Me.Column2, Me.Column3, Me.Column14, Me.Column4, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column5, Me.Column6, Me.Column15})
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column13
        '
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = "0"
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column8
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = "0"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column9
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column10
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = "0"
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column11
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = "0"
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column12
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = "0"
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = "0"
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = "0"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column15
        '
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'RadMenuButtonItem1
        '
        resources.ApplyResources(Me.RadMenuButtonItem1, "RadMenuButtonItem1")
        Me.RadMenuButtonItem1.ButtonElement.AccessibleDescription = resources.GetString("RadMenuButtonItem1.ButtonElement.AccessibleDescription")
        Me.RadMenuButtonItem1.ButtonElement.AccessibleName = resources.GetString("RadMenuButtonItem1.ButtonElement.AccessibleName")
        Me.RadMenuButtonItem1.ButtonElement.Alignment = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Alignment"), System.Drawing.ContentAlignment)
        Me.RadMenuButtonItem1.ButtonElement.AngleTransform = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.AngleTransform"), Single)
        Me.RadMenuButtonItem1.ButtonElement.FlipText = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.FlipText"), Boolean)
        Me.RadMenuButtonItem1.ButtonElement.Image = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Image"), System.Drawing.Image)
        Me.RadMenuButtonItem1.ButtonElement.ImageIndex = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.ImageIndex"), Integer)
        Me.RadMenuButtonItem1.ButtonElement.ImageKey = resources.GetString("RadMenuButtonItem1.ButtonElement.ImageKey")
        Me.RadMenuButtonItem1.ButtonElement.Margin = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Margin"), System.Windows.Forms.Padding)
        Me.RadMenuButtonItem1.ButtonElement.Padding = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Padding"), System.Windows.Forms.Padding)
        Me.RadMenuButtonItem1.ButtonElement.RightToLeft = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.RightToLeft"), Boolean)
        Me.RadMenuButtonItem1.ButtonElement.TextAlignment = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.TextAlignment"), System.Drawing.ContentAlignment)
        Me.RadMenuButtonItem1.ButtonElement.TextOrientation = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.TextOrientation"), System.Windows.Forms.Orientation)
        Me.RadMenuButtonItem1.Image = My.Resources.Resources.print_32
        Me.RadMenuButtonItem1.Name = "RadMenuButtonItem1"
        Me.RadMenuButtonItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).Image = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Image1"), System.Drawing.Image)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).ImageIndex = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.ImageIndex1"), Integer)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).ImageKey = resources.GetString("RadMenuButtonItem1.ButtonElement.ImageKey1")
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).TextAlignment = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.TextAlignment1"), System.Drawing.ContentAlignment)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).TextOrientation = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.TextOrientation1"), System.Windows.Forms.Orientation)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).FlipText = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.FlipText1"), Boolean)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).Padding = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Padding1"), System.Windows.Forms.Padding)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).Margin = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Margin1"), System.Windows.Forms.Padding)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).Alignment = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.Alignment1"), System.Drawing.ContentAlignment)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).RightToLeft = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.RightToLeft1"), Boolean)
        CType(Me.RadMenuButtonItem1.GetChildAt(2), Telerik.WinControls.UI.RadButtonElement).AngleTransform = CType(resources.GetObject("RadMenuButtonItem1.ButtonElement.AngleTransform1"), Single)
        '
        'RadMenuItem1
        '
        resources.ApplyResources(Me.RadMenuItem1, "RadMenuItem1")
        Me.RadMenuItem1.Image = My.Resources.Resources._exit
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem3
        '
        resources.ApplyResources(Me.RadMenuItem3, "RadMenuItem3")
        Me.RadMenuItem3.Image = My.Resources.Resources.print_32
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem5
        '
        resources.ApplyResources(Me.RadMenuItem5, "RadMenuItem5")
        Me.RadMenuItem5.Image = My.Resources.Resources._exit
        Me.RadMenuItem5.Name = "RadMenuItem5"
        Me.RadMenuItem5.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem2
        '
        resources.ApplyResources(Me.RadMenuItem2, "RadMenuItem2")
        Me.RadMenuItem2.Image = My.Resources.Resources._115
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem7
        '
        resources.ApplyResources(Me.RadMenuItem7, "RadMenuItem7")
        Me.RadMenuItem7.Name = "RadMenuItem7"
        Me.RadMenuItem7.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem8
        '
        resources.ApplyResources(Me.RadMenuItem8, "RadMenuItem8")
        Me.RadMenuItem8.Name = "RadMenuItem8"
        Me.RadMenuItem8.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem4
        '
        resources.ApplyResources(Me.RadMenuItem4, "RadMenuItem4")
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem6
        '
        resources.ApplyResources(Me.RadMenuItem6, "RadMenuItem6")
        Me.RadMenuItem6.Name = "RadMenuItem6"
        Me.RadMenuItem6.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem3, Me.RadMenuItem5, Me.RadMenuItem7, Me.RadMenuItem8, Me.RadMenuItem4, Me.RadMenuItem6, Me.RadMenuItem9, Me.RadMenuItem10, Me.RadMenuItem11, Me.RadMenuItem12})
        resources.ApplyResources(Me.RadMenu1, "RadMenu1")
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.RootElement.AccessibleDescription = resources.GetString("RadMenu1.RootElement.AccessibleDescription")
        Me.RadMenu1.RootElement.AccessibleName = resources.GetString("RadMenu1.RootElement.AccessibleName")
        Me.RadMenu1.RootElement.Alignment = CType(resources.GetObject("RadMenu1.RootElement.Alignment"), System.Drawing.ContentAlignment)
        Me.RadMenu1.RootElement.AngleTransform = CType(resources.GetObject("RadMenu1.RootElement.AngleTransform"), Single)
        Me.RadMenu1.RootElement.FlipText = CType(resources.GetObject("RadMenu1.RootElement.FlipText"), Boolean)
        Me.RadMenu1.RootElement.Margin = CType(resources.GetObject("RadMenu1.RootElement.Margin"), System.Windows.Forms.Padding)
        Me.RadMenu1.RootElement.Padding = CType(resources.GetObject("RadMenu1.RootElement.Padding"), System.Windows.Forms.Padding)
        Me.RadMenu1.RootElement.Text = resources.GetString("RadMenu1.RootElement.Text")
        Me.RadMenu1.RootElement.TextOrientation = CType(resources.GetObject("RadMenu1.RootElement.TextOrientation"), System.Windows.Forms.Orientation)
        '
        'RadMenuItem9
        '
        resources.ApplyResources(Me.RadMenuItem9, "RadMenuItem9")
        Me.RadMenuItem9.Name = "RadMenuItem9"
        Me.RadMenuItem9.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem10
        '
        resources.ApplyResources(Me.RadMenuItem10, "RadMenuItem10")
        Me.RadMenuItem10.Name = "RadMenuItem10"
        Me.RadMenuItem10.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem11
        '
        resources.ApplyResources(Me.RadMenuItem11, "RadMenuItem11")
        Me.RadMenuItem11.Name = "RadMenuItem11"
        Me.RadMenuItem11.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'RadMenuItem12
        '
        resources.ApplyResources(Me.RadMenuItem12, "RadMenuItem12")
        Me.RadMenuItem12.Name = "RadMenuItem12"
        Me.RadMenuItem12.Visibility = Telerik.WinControls.ElementVisibility.Visible
        '
        'DG2
        '
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.AllowUserToOrderColumns = True
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DG2.ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.DG2, "DG2")
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = "0"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = "0"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = "0"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = "0"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = "0"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = "0"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = "0"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn15
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'Fin_Zaklucen_List_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DG2)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom)
        Me.KeyPreview = True
        Me.Name = "Fin_Zaklucen_List_Stavki"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
