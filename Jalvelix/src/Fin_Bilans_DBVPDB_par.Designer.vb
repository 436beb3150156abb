<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_DBVPDB_par
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.opt_DB = New System.Windows.Forms.GroupBox()
        Me.opt_DB1 = New System.Windows.Forms.RadioButton()
        Me.opt_DB2 = New System.Windows.Forms.RadioButton()
        Me.opt_DB4 = New System.Windows.Forms.RadioButton()
        Me.btn_Prodolzi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'opt_DB
        '
        Me.opt_DB.Location = New System.Drawing.Point(12, 12)
        Me.opt_DB.Name = "opt_DB"
        Me.opt_DB.Size = New System.Drawing.Size(400, 140)
        Me.opt_DB.TabIndex = 0
        Me.opt_DB.Text = "Образец"
        Me.opt_DB.Controls.Add(Me.opt_DB1)
        Me.opt_DB.Controls.Add(Me.opt_DB2)
        Me.opt_DB.Controls.Add(Me.opt_DB4)
        '
        'opt_DB1
        '
        Me.opt_DB1.Checked = True
        Me.opt_DB1.Location = New System.Drawing.Point(10, 25)
        Me.opt_DB1.Name = "opt_DB1"
        Me.opt_DB1.AutoSize = True
        Me.opt_DB1.TabIndex = 1
        Me.opt_DB1.Text = "ДБ-ВП - данок на вкупен приход"
        '
        'opt_DB2
        '
        Me.opt_DB2.Location = New System.Drawing.Point(10, 55)
        Me.opt_DB2.Name = "opt_DB2"
        Me.opt_DB2.AutoSize = True
        Me.opt_DB2.TabIndex = 2
        Me.opt_DB2.Text = "ДБ - даночен биланс за данок на добивка"
        '
        'opt_DB4
        '
        Me.opt_DB4.Location = New System.Drawing.Point(10, 85)
        Me.opt_DB4.Name = "opt_DB4"
        Me.opt_DB4.AutoSize = True
        Me.opt_DB4.TabIndex = 3
        Me.opt_DB4.Text = "Пета група - вкупен приход до 3.000.000"
        '
        'btn_Prodolzi
        '
        Me.btn_Prodolzi.Location = New System.Drawing.Point(150, 175)
        Me.btn_Prodolzi.Name = "btn_Prodolzi"
        Me.btn_Prodolzi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prodolzi.TabIndex = 4
        Me.btn_Prodolzi.Text = "Продолжи"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 175)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 5
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Bilans_DBVPDB_par
        '
        Me.AcceptButton = Me.btn_Prodolzi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 230)
        Me.Controls.Add(Me.opt_DB)
        Me.Controls.Add(Me.btn_Prodolzi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Bilans_DBVPDB_par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Данок на добивка"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents opt_DB As System.Windows.Forms.GroupBox
    Friend WithEvents opt_DB1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_DB2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_DB4 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Prodolzi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
