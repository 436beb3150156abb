<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateForm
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateForm))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._taskJalvelix = New System.ComponentModel.BackgroundWorker()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me._TaskKontplananal = New System.ComponentModel.BackgroundWorker()
        Me._TaskNewFirma = New System.ComponentModel.BackgroundWorker()
        Me._taskDownUpdate = New System.ComponentModel.BackgroundWorker()
        Me._Task_5 = New System.ComponentModel.BackgroundWorker()
        Me._Task_6 = New System.ComponentModel.BackgroundWorker()
        Me._Task_itextdll = New System.ComponentModel.BackgroundWorker()
        Me._Task_8 = New System.ComponentModel.BackgroundWorker()
        Me._Task_9 = New System.ComponentModel.BackgroundWorker()
        Me._Task_10 = New System.ComponentModel.BackgroundWorker()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me._Task4 = New System.ComponentModel.BackgroundWorker()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(457, 54)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 22)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(30, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(495, 41)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Save to:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(30, 241)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(495, 33)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Downloading:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 398)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "lbl4"
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(457, 27)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(68, 23)
        Me.btnDownload.TabIndex = 16
        Me.btnDownload.Text = "Update"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(30, 372)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(495, 23)
        Me.ProgressBar1.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 315)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "File size:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 342)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Download speed:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "File to download:"
        '
        '_taskJalvelix
        '
        Me._taskJalvelix.WorkerReportsProgress = True
        Me._taskJalvelix.WorkerSupportsCancellation = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"http://vendor.example/prg/DownUpdate.exe", "http://vendor.example/prg/Jalvelix.exe", "http://vendor.example/prg/mysql.exe", "http://vendor.example/prg/newfirma.sql"})
        Me.ListBox1.Location = New System.Drawing.Point(85, 124)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(338, 69)
        Me.ListBox1.TabIndex = 21
        '
        '_TaskKontplananal
        '
        Me._TaskKontplananal.WorkerReportsProgress = True
        Me._TaskKontplananal.WorkerSupportsCancellation = True
        '
        '_TaskNewFirma
        '
        Me._TaskNewFirma.WorkerReportsProgress = True
        Me._TaskNewFirma.WorkerSupportsCancellation = True
        '
        '_taskDownUpdate
        '
        Me._taskDownUpdate.WorkerReportsProgress = True
        Me._taskDownUpdate.WorkerSupportsCancellation = True
        '
        '_Task_5
        '
        Me._Task_5.WorkerReportsProgress = True
        Me._Task_5.WorkerSupportsCancellation = True
        '
        '_Task_6
        '
        Me._Task_6.WorkerReportsProgress = True
        Me._Task_6.WorkerSupportsCancellation = True
        '
        '_Task_itextdll
        '
        Me._Task_itextdll.WorkerReportsProgress = True
        Me._Task_itextdll.WorkerSupportsCancellation = True
        '
        '_Task_8
        '
        Me._Task_8.WorkerReportsProgress = True
        Me._Task_8.WorkerSupportsCancellation = True
        '
        '_Task_9
        '
        Me._Task_9.WorkerReportsProgress = True
        Me._Task_9.WorkerSupportsCancellation = True
        '
        '_Task_10
        '
        Me._Task_10.WorkerReportsProgress = True
        Me._Task_10.WorkerSupportsCancellation = True
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(30, 25)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.Size = New System.Drawing.Size(411, 213)
        Me.DG.TabIndex = 22
        '
        '_Task4
        '
        Me._Task4.WorkerReportsProgress = True
        Me._Task4.WorkerSupportsCancellation = True
        '
        'UpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 418)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdateForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JALVELIX UPDATE"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents _taskJalvelix As System.ComponentModel.BackgroundWorker
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents _TaskKontplananal As System.ComponentModel.BackgroundWorker
    Friend WithEvents _TaskNewFirma As System.ComponentModel.BackgroundWorker
    Friend WithEvents _taskDownUpdate As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_6 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_itextdll As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_8 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_9 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _Task_10 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents _Task4 As System.ComponentModel.BackgroundWorker

End Class
