<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Buxhet_UplatniSmetki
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
        Me.t_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.c_VidSmetka = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Primatel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ZiroSmetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Banka = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_UplatSmetka1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_UplatSmetka2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_UplatSmetka3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PrihodnaSifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_RashodnaSifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Nacin = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Mesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_EDB = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_LicKarta = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PodPrograma = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izberi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VidSmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Primatel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ZiroSmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Banka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_UplatSmetka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_UplatSmetka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_UplatSmetka3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PrihodnaSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_RashodnaSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Nacin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Mesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_EDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_LicKarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PodPrograma, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.DG.Size = New System.Drawing.Size(800, 220)
        Me.DG.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "Вид"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Примач"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 260
        '
        'Column4
        '
        Me.Column4.HeaderText = "Жиро сметка"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 140
        '
        'Column5
        '
        Me.Column5.HeaderText = "Банка"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 150
        '
        'Column6
        '
        Me.Column6.HeaderText = "Место"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 110
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 245)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel1.Text = "Шифра"
        '
        't_sifra
        '
        Me.t_sifra.Location = New System.Drawing.Point(150, 242)
        Me.t_sifra.Name = "t_sifra"
        Me.t_sifra.Size = New System.Drawing.Size(80, 24)
        Me.t_sifra.TabIndex = 1
        Me.t_sifra.ReadOnly = True
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(420, 245)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel2.Text = "Вид на сметка"
        '
        'c_VidSmetka
        '
        ValueListItem1.DataValue = "FAK"
        ValueListItem1.DisplayText = "FAK - Фактури"
        ValueListItem2.DataValue = "BUC"
        ValueListItem2.DisplayText = "BUC - Буџетски корисник"
        ValueListItem3.DataValue = "PRPIO"
        ValueListItem3.DisplayText = "PRPIO - Придонес ПИО"
        ValueListItem4.DataValue = "PRZO"
        ValueListItem4.DisplayText = "PRZO - Придонес ЗО"
        ValueListItem5.DataValue = "PRDZO"
        ValueListItem5.DisplayText = "PRDZO - Дополнително ЗО"
        ValueListItem6.DataValue = "PRVRB"
        ValueListItem6.DisplayText = "PRVRB - Вработување"
        ValueListItem7.DataValue = "PRPD"
        ValueListItem7.DisplayText = "PRPD - Персонален данок"
        ValueListItem8.DataValue = "PREPD"
        ValueListItem8.DisplayText = "PREPD - е-ПДД"
        Me.c_VidSmetka.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.c_VidSmetka.Location = New System.Drawing.Point(560, 242)
        Me.c_VidSmetka.Name = "c_VidSmetka"
        Me.c_VidSmetka.Size = New System.Drawing.Size(250, 24)
        Me.c_VidSmetka.TabIndex = 2
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(10, 275)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel3.Text = "Примач"
        '
        't_Primatel
        '
        Me.t_Primatel.Location = New System.Drawing.Point(150, 272)
        Me.t_Primatel.Name = "t_Primatel"
        Me.t_Primatel.Size = New System.Drawing.Size(250, 24)
        Me.t_Primatel.TabIndex = 3
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(420, 275)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel4.Text = "Жиро сметка"
        '
        't_ZiroSmetka
        '
        Me.t_ZiroSmetka.Location = New System.Drawing.Point(560, 272)
        Me.t_ZiroSmetka.Name = "t_ZiroSmetka"
        Me.t_ZiroSmetka.Size = New System.Drawing.Size(250, 24)
        Me.t_ZiroSmetka.TabIndex = 4
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(10, 305)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel5.Text = "Банка"
        '
        't_Banka
        '
        Me.t_Banka.Location = New System.Drawing.Point(150, 302)
        Me.t_Banka.Name = "t_Banka"
        Me.t_Banka.Size = New System.Drawing.Size(250, 24)
        Me.t_Banka.TabIndex = 5
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(420, 305)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel6.Text = "Уплатна сметка 1"
        '
        't_UplatSmetka1
        '
        Me.t_UplatSmetka1.Location = New System.Drawing.Point(560, 302)
        Me.t_UplatSmetka1.Name = "t_UplatSmetka1"
        Me.t_UplatSmetka1.Size = New System.Drawing.Size(250, 24)
        Me.t_UplatSmetka1.TabIndex = 6
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(10, 335)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel7.Text = "Уплатна сметка 2"
        '
        't_UplatSmetka2
        '
        Me.t_UplatSmetka2.Location = New System.Drawing.Point(150, 332)
        Me.t_UplatSmetka2.Name = "t_UplatSmetka2"
        Me.t_UplatSmetka2.Size = New System.Drawing.Size(250, 24)
        Me.t_UplatSmetka2.TabIndex = 7
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(420, 335)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel8.Text = "Уплатна сметка 3"
        '
        't_UplatSmetka3
        '
        Me.t_UplatSmetka3.Location = New System.Drawing.Point(560, 332)
        Me.t_UplatSmetka3.Name = "t_UplatSmetka3"
        Me.t_UplatSmetka3.Size = New System.Drawing.Size(250, 24)
        Me.t_UplatSmetka3.TabIndex = 8
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(10, 365)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel9.Text = "Приходна шифра"
        '
        't_PrihodnaSifra
        '
        Me.t_PrihodnaSifra.Location = New System.Drawing.Point(150, 362)
        Me.t_PrihodnaSifra.Name = "t_PrihodnaSifra"
        Me.t_PrihodnaSifra.Size = New System.Drawing.Size(250, 24)
        Me.t_PrihodnaSifra.TabIndex = 9
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(420, 365)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel10.Text = "Расходна шифра"
        '
        't_RashodnaSifra
        '
        Me.t_RashodnaSifra.Location = New System.Drawing.Point(560, 362)
        Me.t_RashodnaSifra.Name = "t_RashodnaSifra"
        Me.t_RashodnaSifra.Size = New System.Drawing.Size(250, 24)
        Me.t_RashodnaSifra.TabIndex = 10
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(10, 395)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel11.Text = "Начин"
        '
        't_Nacin
        '
        Me.t_Nacin.Location = New System.Drawing.Point(150, 392)
        Me.t_Nacin.Name = "t_Nacin"
        Me.t_Nacin.Size = New System.Drawing.Size(250, 24)
        Me.t_Nacin.TabIndex = 11
        '
        'UltraLabel12
        '
        Me.UltraLabel12.Location = New System.Drawing.Point(420, 395)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel12.Text = "Место"
        '
        't_Mesto
        '
        Me.t_Mesto.Location = New System.Drawing.Point(560, 392)
        Me.t_Mesto.Name = "t_Mesto"
        Me.t_Mesto.Size = New System.Drawing.Size(250, 24)
        Me.t_Mesto.TabIndex = 12
        '
        'UltraLabel13
        '
        Me.UltraLabel13.Location = New System.Drawing.Point(10, 425)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel13.Text = "ЕДБ"
        '
        't_EDB
        '
        Me.t_EDB.Location = New System.Drawing.Point(150, 422)
        Me.t_EDB.Name = "t_EDB"
        Me.t_EDB.Size = New System.Drawing.Size(250, 24)
        Me.t_EDB.TabIndex = 13
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Location = New System.Drawing.Point(420, 425)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel14.Text = "Лична карта"
        '
        't_LicKarta
        '
        Me.t_LicKarta.Location = New System.Drawing.Point(560, 422)
        Me.t_LicKarta.Name = "t_LicKarta"
        Me.t_LicKarta.Size = New System.Drawing.Size(250, 24)
        Me.t_LicKarta.TabIndex = 14
        '
        'UltraLabel15
        '
        Me.UltraLabel15.Location = New System.Drawing.Point(10, 455)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(135, 20)
        Me.UltraLabel15.Text = "Потпрограма"
        '
        't_PodPrograma
        '
        Me.t_PodPrograma.Location = New System.Drawing.Point(150, 452)
        Me.t_PodPrograma.Name = "t_PodPrograma"
        Me.t_PodPrograma.Size = New System.Drawing.Size(250, 24)
        Me.t_PodPrograma.TabIndex = 15
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(10, 495)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(110, 36)
        Me.btn_NovUpis.TabIndex = 16
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(130, 495)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Snimi.TabIndex = 17
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(250, 495)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 18
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_Izberi
        '
        Me.btn_Izberi.Location = New System.Drawing.Point(370, 495)
        Me.btn_Izberi.Name = "btn_Izberi"
        Me.btn_Izberi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Izberi.TabIndex = 19
        Me.btn_Izberi.Text = "Избери"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(700, 495)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 20
        Me.btn_izlez.Text = "Излез"
        '
        'plt_Buxhet_UplatniSmetki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 540)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_sifra)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.c_VidSmetka)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.t_Primatel)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.t_ZiroSmetka)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.t_Banka)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.t_UplatSmetka1)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.t_UplatSmetka2)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.t_UplatSmetka3)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.t_PrihodnaSifra)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.t_RashodnaSifra)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.t_Nacin)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.t_Mesto)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.t_EDB)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.t_LicKarta)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.t_PodPrograma)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_Izberi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "plt_Buxhet_UplatniSmetki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Сметки на примачи"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VidSmetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Primatel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ZiroSmetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Banka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_UplatSmetka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_UplatSmetka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_UplatSmetka3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PrihodnaSifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_RashodnaSifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Nacin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Mesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_EDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_LicKarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PodPrograma, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents t_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_VidSmetka As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Primatel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ZiroSmetka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Banka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_UplatSmetka1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_UplatSmetka2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_UplatSmetka3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_PrihodnaSifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_RashodnaSifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Nacin As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Mesto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_EDB As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_LicKarta As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_PodPrograma As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izberi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
