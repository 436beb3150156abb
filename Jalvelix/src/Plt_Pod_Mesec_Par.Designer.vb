<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_Pod_Mesec_Par
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_mesec = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_godina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Vcitaj = New Infragistics.Win.Misc.UltraButton()
        Me.l_RabCasovi = New Infragistics.Win.Misc.UltraLabel()
        Me.t_RabCasovi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_Oslobod = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Oslobod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_ProsPlata = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ProsPlata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_MinOsn = New Infragistics.Win.Misc.UltraLabel()
        Me.t_MinOsn = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_PIO = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PIO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_ZO = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_DopZO = New Infragistics.Win.Misc.UltraLabel()
        Me.t_DopZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_Vrab = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Vrab = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_PD = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PD = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_PDD = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PDD = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.l_VredKoef = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VredKoef = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_RabCasovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Oslobod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ProsPlata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MinOsn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_DopZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Vrab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VredKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(80, 20)
        Me.UltraLabel1.Text = "Месец"
        '
        't_mesec
        '
        Me.t_mesec.Location = New System.Drawing.Point(90, 12)
        Me.t_mesec.Name = "t_mesec"
        Me.t_mesec.Size = New System.Drawing.Size(60, 24)
        Me.t_mesec.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(170, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(80, 20)
        Me.UltraLabel2.Text = "Година"
        '
        't_godina
        '
        Me.t_godina.Location = New System.Drawing.Point(250, 12)
        Me.t_godina.Name = "t_godina"
        Me.t_godina.Size = New System.Drawing.Size(80, 24)
        Me.t_godina.TabIndex = 1
        '
        'btn_Vcitaj
        '
        Me.btn_Vcitaj.Location = New System.Drawing.Point(350, 6)
        Me.btn_Vcitaj.Name = "btn_Vcitaj"
        Me.btn_Vcitaj.Size = New System.Drawing.Size(110, 36)
        Me.btn_Vcitaj.TabIndex = 2
        Me.btn_Vcitaj.Text = "Вчитај"
        '
        'l_RabCasovi
        '
        Me.l_RabCasovi.Location = New System.Drawing.Point(10, 60)
        Me.l_RabCasovi.Name = "l_RabCasovi"
        Me.l_RabCasovi.Size = New System.Drawing.Size(220, 20)
        Me.l_RabCasovi.Text = "Работни часови во месецот"
        '
        't_RabCasovi
        '
        Me.t_RabCasovi.Location = New System.Drawing.Point(240, 57)
        Me.t_RabCasovi.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_RabCasovi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_RabCasovi.Name = "t_RabCasovi"
        Me.t_RabCasovi.Size = New System.Drawing.Size(120, 24)
        Me.t_RabCasovi.TabIndex = 3
        '
        'l_Oslobod
        '
        Me.l_Oslobod.Location = New System.Drawing.Point(10, 90)
        Me.l_Oslobod.Name = "l_Oslobod"
        Me.l_Oslobod.Size = New System.Drawing.Size(220, 20)
        Me.l_Oslobod.Text = "Даночно ослободување"
        '
        't_Oslobod
        '
        Me.t_Oslobod.Location = New System.Drawing.Point(240, 87)
        Me.t_Oslobod.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_Oslobod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Oslobod.Name = "t_Oslobod"
        Me.t_Oslobod.Size = New System.Drawing.Size(120, 24)
        Me.t_Oslobod.TabIndex = 4
        '
        'l_ProsPlata
        '
        Me.l_ProsPlata.Location = New System.Drawing.Point(10, 120)
        Me.l_ProsPlata.Name = "l_ProsPlata"
        Me.l_ProsPlata.Size = New System.Drawing.Size(220, 20)
        Me.l_ProsPlata.Text = "Просечна плата"
        '
        't_ProsPlata
        '
        Me.t_ProsPlata.Location = New System.Drawing.Point(240, 117)
        Me.t_ProsPlata.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_ProsPlata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_ProsPlata.Name = "t_ProsPlata"
        Me.t_ProsPlata.Size = New System.Drawing.Size(120, 24)
        Me.t_ProsPlata.TabIndex = 5
        '
        'l_MinOsn
        '
        Me.l_MinOsn.Location = New System.Drawing.Point(10, 150)
        Me.l_MinOsn.Name = "l_MinOsn"
        Me.l_MinOsn.Size = New System.Drawing.Size(220, 20)
        Me.l_MinOsn.Text = "Минимална основица"
        '
        't_MinOsn
        '
        Me.t_MinOsn.Location = New System.Drawing.Point(240, 147)
        Me.t_MinOsn.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_MinOsn.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_MinOsn.Name = "t_MinOsn"
        Me.t_MinOsn.Size = New System.Drawing.Size(120, 24)
        Me.t_MinOsn.TabIndex = 6
        '
        'l_PIO
        '
        Me.l_PIO.Location = New System.Drawing.Point(10, 180)
        Me.l_PIO.Name = "l_PIO"
        Me.l_PIO.Size = New System.Drawing.Size(220, 20)
        Me.l_PIO.Text = "ПИО %"
        '
        't_PIO
        '
        Me.t_PIO.Location = New System.Drawing.Point(240, 177)
        Me.t_PIO.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_PIO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_PIO.Name = "t_PIO"
        Me.t_PIO.Size = New System.Drawing.Size(120, 24)
        Me.t_PIO.TabIndex = 7
        '
        'l_ZO
        '
        Me.l_ZO.Location = New System.Drawing.Point(10, 210)
        Me.l_ZO.Name = "l_ZO"
        Me.l_ZO.Size = New System.Drawing.Size(220, 20)
        Me.l_ZO.Text = "ЗО %"
        '
        't_ZO
        '
        Me.t_ZO.Location = New System.Drawing.Point(240, 207)
        Me.t_ZO.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_ZO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_ZO.Name = "t_ZO"
        Me.t_ZO.Size = New System.Drawing.Size(120, 24)
        Me.t_ZO.TabIndex = 8
        '
        'l_DopZO
        '
        Me.l_DopZO.Location = New System.Drawing.Point(10, 240)
        Me.l_DopZO.Name = "l_DopZO"
        Me.l_DopZO.Size = New System.Drawing.Size(220, 20)
        Me.l_DopZO.Text = "Дополнително ЗО %"
        '
        't_DopZO
        '
        Me.t_DopZO.Location = New System.Drawing.Point(240, 237)
        Me.t_DopZO.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_DopZO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_DopZO.Name = "t_DopZO"
        Me.t_DopZO.Size = New System.Drawing.Size(120, 24)
        Me.t_DopZO.TabIndex = 9
        '
        'l_Vrab
        '
        Me.l_Vrab.Location = New System.Drawing.Point(10, 270)
        Me.l_Vrab.Name = "l_Vrab"
        Me.l_Vrab.Size = New System.Drawing.Size(220, 20)
        Me.l_Vrab.Text = "Вработување %"
        '
        't_Vrab
        '
        Me.t_Vrab.Location = New System.Drawing.Point(240, 267)
        Me.t_Vrab.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_Vrab.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Vrab.Name = "t_Vrab"
        Me.t_Vrab.Size = New System.Drawing.Size(120, 24)
        Me.t_Vrab.TabIndex = 10
        '
        'l_PD
        '
        Me.l_PD.Location = New System.Drawing.Point(10, 300)
        Me.l_PD.Name = "l_PD"
        Me.l_PD.Size = New System.Drawing.Size(220, 20)
        Me.l_PD.Text = "Персонален данок %"
        '
        't_PD
        '
        Me.t_PD.Location = New System.Drawing.Point(240, 297)
        Me.t_PD.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_PD.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_PD.Name = "t_PD"
        Me.t_PD.Size = New System.Drawing.Size(120, 24)
        Me.t_PD.TabIndex = 11
        '
        'l_PDD
        '
        Me.l_PDD.Location = New System.Drawing.Point(10, 330)
        Me.l_PDD.Name = "l_PDD"
        Me.l_PDD.Size = New System.Drawing.Size(220, 20)
        Me.l_PDD.Text = "ПДД %"
        '
        't_PDD
        '
        Me.t_PDD.Location = New System.Drawing.Point(240, 327)
        Me.t_PDD.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_PDD.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_PDD.Name = "t_PDD"
        Me.t_PDD.Size = New System.Drawing.Size(120, 24)
        Me.t_PDD.TabIndex = 12
        '
        'l_VredKoef
        '
        Me.l_VredKoef.Location = New System.Drawing.Point(10, 360)
        Me.l_VredKoef.Name = "l_VredKoef"
        Me.l_VredKoef.Size = New System.Drawing.Size(220, 20)
        Me.l_VredKoef.Text = "Вредност на коефициент"
        '
        't_VredKoef
        '
        Me.t_VredKoef.Location = New System.Drawing.Point(240, 357)
        Me.t_VredKoef.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_VredKoef.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VredKoef.Name = "t_VredKoef"
        Me.t_VredKoef.Size = New System.Drawing.Size(120, 24)
        Me.t_VredKoef.TabIndex = 13
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(10, 400)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Snimi.TabIndex = 14
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(350, 400)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 15
        Me.btn_izlez.Text = "Излез"
        '
        'Plt_Pod_Mesec_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 450)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_mesec)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_godina)
        Me.Controls.Add(Me.btn_Vcitaj)
        Me.Controls.Add(Me.l_RabCasovi)
        Me.Controls.Add(Me.t_RabCasovi)
        Me.Controls.Add(Me.l_Oslobod)
        Me.Controls.Add(Me.t_Oslobod)
        Me.Controls.Add(Me.l_ProsPlata)
        Me.Controls.Add(Me.t_ProsPlata)
        Me.Controls.Add(Me.l_MinOsn)
        Me.Controls.Add(Me.t_MinOsn)
        Me.Controls.Add(Me.l_PIO)
        Me.Controls.Add(Me.t_PIO)
        Me.Controls.Add(Me.l_ZO)
        Me.Controls.Add(Me.t_ZO)
        Me.Controls.Add(Me.l_DopZO)
        Me.Controls.Add(Me.t_DopZO)
        Me.Controls.Add(Me.l_Vrab)
        Me.Controls.Add(Me.t_Vrab)
        Me.Controls.Add(Me.l_PD)
        Me.Controls.Add(Me.t_PD)
        Me.Controls.Add(Me.l_PDD)
        Me.Controls.Add(Me.t_PDD)
        Me.Controls.Add(Me.l_VredKoef)
        Me.Controls.Add(Me.t_VredKoef)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "Plt_Pod_Mesec_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Податоци за месец"
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_RabCasovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Oslobod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ProsPlata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MinOsn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_DopZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Vrab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VredKoef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_mesec As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_godina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Vcitaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents l_RabCasovi As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_RabCasovi As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_Oslobod As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Oslobod As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_ProsPlata As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ProsPlata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_MinOsn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_MinOsn As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_PIO As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_PIO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_ZO As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ZO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_DopZO As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_DopZO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_Vrab As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Vrab As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_PD As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_PD As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_PDD As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_PDD As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_VredKoef As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_VredKoef As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
