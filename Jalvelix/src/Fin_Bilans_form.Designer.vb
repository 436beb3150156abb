<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_form))
        Me.UltraFormManager1 = New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components)
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left = New Infragistics.Win.UltraWinForm.UltraFormDockArea
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right = New Infragistics.Win.UltraWinForm.UltraFormDockArea
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top = New Infragistics.Win.UltraWinForm.UltraFormDockArea
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom = New Infragistics.Win.UltraWinForm.UltraFormDockArea
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.btn1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.btn2 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.btn4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.btn5 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.btn6 = New Infragistics.Win.Misc.UltraButton
        Me.data_deri = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.data_prej = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.btn33 = New Infragistics.Win.Misc.UltraButton
        Me.btn7 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.KOnto810 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.DanoknaDobivka = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.DBVP_PErqingja = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.chk_600 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Chk_Zak_Klizenja = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.TP_dan_Oslob = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_deri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_prej, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOnto810, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DanoknaDobivka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBVP_PErqingja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_Zak_Klizenja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TP_dan_Oslob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Fin_Bilans_form_UltraFormManager_Dock_Area_Left
        '
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left, "_Fin_Bilans_form_UltraFormManager_Dock_Area_Left")
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left.Name = "_Fin_Bilans_form_UltraFormManager_Dock_Area_Left"
        '
        '_Fin_Bilans_form_UltraFormManager_Dock_Area_Right
        '
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right, "_Fin_Bilans_form_UltraFormManager_Dock_Area_Right")
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right.Name = "_Fin_Bilans_form_UltraFormManager_Dock_Area_Right"
        '
        '_Fin_Bilans_form_UltraFormManager_Dock_Area_Top
        '
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        resources.ApplyResources(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top, "_Fin_Bilans_form_UltraFormManager_Dock_Area_Top")
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top.Name = "_Fin_Bilans_form_UltraFormManager_Dock_Area_Top"
        '
        '_Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom
        '
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom, "_Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom")
        Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom.Name = "_Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'btn1
        '
        Me.btn1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn1, "btn1")
        Me.btn1.Name = "btn1"
        Me.btn1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'btn2
        '
        Me.btn2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn2, "btn2")
        Me.btn2.Name = "btn2"
        Me.btn2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'btn4
        '
        Me.btn4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn4, "btn4")
        Me.btn4.Name = "btn4"
        Me.btn4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'btn5
        '
        Me.btn5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn5, "btn5")
        Me.btn5.Name = "btn5"
        Me.btn5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'btn6
        '
        Me.btn6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn6, "btn6")
        Me.btn6.Name = "btn6"
        Me.btn6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'data_deri
        '
        Me.data_deri.DateTime = New Date(2013, 10, 17, 0, 0, 0, 0)
        resources.ApplyResources(Me.data_deri, "data_deri")
        Me.data_deri.Name = "data_deri"
        Me.data_deri.Value = New Date(2013, 10, 17, 0, 0, 0, 0)
        '
        'data_prej
        '
        Me.data_prej.DateTime = New Date(2013, 10, 17, 0, 0, 0, 0)
        resources.ApplyResources(Me.data_prej, "data_prej")
        Me.data_prej.Name = "data_prej"
        Me.data_prej.Value = New Date(2013, 10, 17, 0, 0, 0, 0)
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraButton7
        '
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_prodolzi
        '
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn33
        '
        Me.btn33.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn33, "btn33")
        Me.btn33.Name = "btn33"
        Me.btn33.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn7
        '
        Me.btn7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        resources.ApplyResources(Me.btn7, "btn7")
        Me.btn7.Name = "btn7"
        Me.btn7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'KOnto810
        '
        resources.ApplyResources(Me.KOnto810, "KOnto810")
        Me.KOnto810.MaskInput = "nnnnnnnnn"
        Me.KOnto810.Name = "KOnto810"
        Me.KOnto810.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.KOnto810.Value = 810000
        '
        'DanoknaDobivka
        '
        resources.ApplyResources(Me.DanoknaDobivka, "DanoknaDobivka")
        Me.DanoknaDobivka.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.DanoknaDobivka.Name = "DanoknaDobivka"
        Me.DanoknaDobivka.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.DanoknaDobivka.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DanoknaDobivka.Value = 10.0R
        '
        'DBVP_PErqingja
        '
        resources.ApplyResources(Me.DBVP_PErqingja, "DBVP_PErqingja")
        Me.DBVP_PErqingja.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.DBVP_PErqingja.Name = "DBVP_PErqingja"
        Me.DBVP_PErqingja.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.DBVP_PErqingja.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DBVP_PErqingja.Value = 1.0R
        '
        'UltraLabel11
        '
        resources.ApplyResources(appearance3, "Appearance3")
        Me.UltraLabel11.Appearance = appearance3
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel12
        '
        resources.ApplyResources(appearance4, "Appearance4")
        Me.UltraLabel12.Appearance = appearance4
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel13
        '
        resources.ApplyResources(appearance5, "Appearance5")
        Me.UltraLabel13.Appearance = appearance5
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'chk_600
        '
        resources.ApplyResources(Me.chk_600, "chk_600")
        Me.chk_600.Name = "chk_600"
        '
        'Chk_Zak_Klizenja
        '
        appearance1.FontData.BoldAsString = resources.GetString("resource.BoldAsString")
        Me.Chk_Zak_Klizenja.Appearance = appearance1
        resources.ApplyResources(Me.Chk_Zak_Klizenja, "Chk_Zak_Klizenja")
        Me.Chk_Zak_Klizenja.Name = "Chk_Zak_Klizenja"
        '
        'UltraLabel15
        '
        resources.ApplyResources(appearance2, "Appearance2")
        Me.UltraLabel15.Appearance = appearance2
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'TP_dan_Oslob
        '
        resources.ApplyResources(Me.TP_dan_Oslob, "TP_dan_Oslob")
        Me.TP_dan_Oslob.MaskInput = "nnn,nnn,nnn"
        Me.TP_dan_Oslob.Name = "TP_dan_Oslob"
        Me.TP_dan_Oslob.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.TP_dan_Oslob.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.TP_dan_Oslob.Value = 1.0R
        '
        'Fin_Bilans_form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Chk_Zak_Klizenja)
        Me.Controls.Add(Me.chk_600)
        Me.Controls.Add(Me.KOnto810)
        Me.Controls.Add(Me.DanoknaDobivka)
        Me.Controls.Add(Me.TP_dan_Oslob)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.DBVP_PErqingja)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.btn33)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.UltraButton7)
        Me.Controls.Add(Me.data_deri)
        Me.Controls.Add(Me.data_prej)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom)
        Me.Name = "Fin_Bilans_form"
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_deri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.data_prej, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOnto810, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DanoknaDobivka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBVP_PErqingja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Zak_Klizenja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TP_dan_Oslob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraFormManager1 As Infragistics.Win.UltraWinForm.UltraFormManager
    Friend WithEvents _Fin_Bilans_form_UltraFormManager_Dock_Area_Left As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Bilans_form_UltraFormManager_Dock_Area_Right As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Bilans_form_UltraFormManager_Dock_Area_Top As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Bilans_form_UltraFormManager_Dock_Area_Bottom As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn5 As Infragistics.Win.Misc.UltraButton
End Class
