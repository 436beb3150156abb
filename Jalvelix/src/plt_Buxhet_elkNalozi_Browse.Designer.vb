<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Buxhet_elkNalozi_Browse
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
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.c_VidObrazec = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_Datum = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_DatumValuta = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otvori = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VidObrazec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_Datum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_DatumValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DG.Location = New System.Drawing.Point(10, 10)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(740, 330)
        Me.DG.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Барање"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column2
        '
        Me.Column2.HeaderText = "Датум"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 95
        '
        'Column3
        '
        Me.Column3.HeaderText = "Валута"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 95
        '
        'Column4
        '
        Me.Column4.HeaderText = "Образец"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 70
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ставки"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 70
        '
        'Column6
        '
        Me.Column6.HeaderText = "Износ"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 120
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 355)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel1.Text = "Образец"
        '
        'c_VidObrazec
        '
        ValueListItem1.DataValue = "60"
        ValueListItem1.DisplayText = "60"
        ValueListItem2.DataValue = "62"
        ValueListItem2.DisplayText = "62"
        ValueListItem3.DataValue = "70"
        ValueListItem3.DisplayText = "70"
        ValueListItem4.DataValue = "76"
        ValueListItem4.DisplayText = "76"
        ValueListItem5.DataValue = "80"
        ValueListItem5.DisplayText = "80"
        Me.c_VidObrazec.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        Me.c_VidObrazec.Location = New System.Drawing.Point(120, 352)
        Me.c_VidObrazec.Name = "c_VidObrazec"
        Me.c_VidObrazec.Size = New System.Drawing.Size(200, 24)
        Me.c_VidObrazec.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(10, 385)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel2.Text = "Датум"
        '
        'c_Datum
        '
        Me.c_Datum.Location = New System.Drawing.Point(120, 382)
        Me.c_Datum.Name = "c_Datum"
        Me.c_Datum.Size = New System.Drawing.Size(120, 24)
        Me.c_Datum.TabIndex = 2
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(10, 415)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel3.Text = "Валута"
        '
        'c_DatumValuta
        '
        Me.c_DatumValuta.Location = New System.Drawing.Point(120, 412)
        Me.c_DatumValuta.Name = "c_DatumValuta"
        Me.c_DatumValuta.Size = New System.Drawing.Size(120, 24)
        Me.c_DatumValuta.TabIndex = 3
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(10, 450)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(110, 36)
        Me.btn_NovUpis.TabIndex = 4
        Me.btn_NovUpis.Text = "Нов налог"
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Location = New System.Drawing.Point(130, 450)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(110, 36)
        Me.btn_Otvori.TabIndex = 5
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(250, 450)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 6
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(640, 450)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 7
        Me.btn_izlez.Text = "Излез"
        '
        'plt_Buxhet_elkNalozi_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 500)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.c_VidObrazec)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.c_Datum)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.c_DatumValuta)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "plt_Buxhet_elkNalozi_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Електронски налози"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VidObrazec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_Datum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_DatumValuta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_VidObrazec As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_Datum As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_DatumValuta As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otvori As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
