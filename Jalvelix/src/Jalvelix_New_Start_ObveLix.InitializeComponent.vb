' InitializeComponent of the main window Jalvelix_New_Start_ObveLix: its Designer files hold only the fields.
' The ribbon's tabs, groups and buttons (each button captioned by what its handler opens), the
' list bars with the item keys the handlers test (their captions come from _GjuhaMenuMajt), the
' status bar and the side and centre panels, in their plainest working form.
Partial Class Jalvelix_New_Start_ObveLix

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RadRibbonBar1 = New Telerik.WinControls.UI.RadRibbonBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RibbonTab2 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab3 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab7 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab8 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab9 = New Telerik.WinControls.UI.RibbonTab()
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.lbl_Tip = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_viti = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_emri = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPictureBox1 = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LBMat = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.UltraListBar2 = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.RadRibbonBarGroup6 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup8 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement20 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement22 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup8 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup4 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement11 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement29 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement30 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup11 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement31 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement32 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement33 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup9 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup12 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement34 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement35 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement36 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RibbonTab11 = New Telerik.WinControls.UI.RibbonTab()
        Me.RadRibbonBarGroup10 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement37 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement38 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement39 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement40 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement41 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup3 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement42 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup11 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup16 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement43 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup12 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup13 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement44 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement45 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement46 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup14 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup15 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement49 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement50 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement51 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup15 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup17 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement52 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup16 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup18 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement54 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement55 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup19 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup31 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement74 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement75 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement4 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup32 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement5 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement6 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement8 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup2 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadRibbonBarGroup20 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup3 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement76 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement77 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement78 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup2 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup34 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement79 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement80 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement81 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup22 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup35 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement82 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup23 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup36 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement83 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement84 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement85 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup25 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup38 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement88 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement89 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup39 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement90 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup40 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement91 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup26 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup41 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement92 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement93 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup27 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement94 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement97 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup29 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup43 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement98 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement99 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup34 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup50 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement109 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement110 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement111 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup51 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement112 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement113 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement114 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup35 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup46 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement115 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement116 = New Telerik.WinControls.UI.RadButtonElement()
        Me.LBRest = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.RadButtonElement117 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement119 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement121 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement124 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement128 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement127 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement130 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement134 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement53 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement1 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement2 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement3 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup1 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement7 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement9 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement10 = New Telerik.WinControls.UI.RadButtonElement()
        Me.SuspendLayout()
        '
        ' ribbon buttons
        '
        Me.RadButtonElement20.Name = "RadButtonElement20"
        Me.RadButtonElement20.Text = "ПЛТ Калкулации"
        Me.RadButtonElement22.Name = "RadButtonElement22"
        Me.RadButtonElement22.Text = "Девизна Калкулација"
        Me.RadButtonElement11.Name = "RadButtonElement11"
        Me.RadButtonElement11.Text = "Трговска Книга ЕТ"
        Me.RadButtonElement29.Name = "RadButtonElement29"
        Me.RadButtonElement29.Text = "Залиха"
        Me.RadButtonElement30.Name = "RadButtonElement30"
        Me.RadButtonElement30.Text = "Материјална Картица"
        Me.RadButtonElement31.Name = "RadButtonElement31"
        Me.RadButtonElement31.Text = "Должници по Објекти"
        Me.RadButtonElement32.Name = "RadButtonElement32"
        Me.RadButtonElement32.Text = "Промет"
        Me.RadButtonElement34.Name = "RadButtonElement34"
        Me.RadButtonElement34.Text = "Попис"
        Me.RadButtonElement36.Name = "RadButtonElement36"
        Me.RadButtonElement36.Text = "Нивелација"
        Me.RadButtonElement37.Name = "RadButtonElement37"
        Me.RadButtonElement37.Text = "Дневен Извештај"
        Me.RadButtonElement38.Name = "RadButtonElement38"
        Me.RadButtonElement38.Text = "Службен Внес на пари"
        Me.RadButtonElement39.Name = "RadButtonElement39"
        Me.RadButtonElement39.Text = "Краток Извештај од Фискална"
        Me.RadButtonElement40.Name = "RadButtonElement40"
        Me.RadButtonElement40.Text = "Детален Извештај од Фискална"
        Me.RadButtonElement41.Name = "RadButtonElement41"
        Me.RadButtonElement41.Text = "Затварање на Дневен Промет"
        Me.RadButtonElement42.Name = "RadButtonElement42"
        Me.RadButtonElement42.Text = "Датум и Време на Фискална"
        Me.RadButtonElement43.Name = "RadButtonElement43"
        Me.RadButtonElement43.Text = "Главна Книга"
        Me.RadButtonElement44.Name = "RadButtonElement44"
        Me.RadButtonElement44.Text = "Нов Налог"
        Me.RadButtonElement45.Name = "RadButtonElement45"
        Me.RadButtonElement45.Text = "Исправка на налог"
        Me.RadButtonElement46.Name = "RadButtonElement46"
        Me.RadButtonElement46.Text = "Небалансирани Налози"
        Me.RadButtonElement49.Name = "RadButtonElement49"
        Me.RadButtonElement49.Text = "Салдо Конто"
        Me.RadButtonElement50.Name = "RadButtonElement50"
        Me.RadButtonElement50.Text = "Картица Конто"
        Me.RadButtonElement51.Name = "RadButtonElement51"
        Me.RadButtonElement51.Text = "Заклучен лист"
        Me.RadButtonElement52.Name = "RadButtonElement52"
        Me.RadButtonElement52.Text = "Завршна Сметка"
        Me.RadButtonElement54.Name = "RadButtonElement54"
        Me.RadButtonElement54.Text = "Пренесени Салда"
        Me.RadButtonElement55.Name = "RadButtonElement55"
        Me.RadButtonElement55.Text = "Пренос во Нова Година"
        Me.RadButtonElement74.Name = "RadButtonElement74"
        Me.RadButtonElement74.Text = "Артикли"
        Me.RadButtonElement75.Name = "RadButtonElement75"
        Me.RadButtonElement75.Text = "ДДВ Тарифи"
        Me.RadButtonElement4.Name = "RadButtonElement4"
        Me.RadButtonElement4.Text = "Групи Артикли"
        Me.RadButtonElement5.Name = "RadButtonElement5"
        Me.RadButtonElement5.Text = "Добавувачи"
        Me.RadButtonElement6.Name = "RadButtonElement6"
        Me.RadButtonElement6.Text = "Купувачи"
        Me.RadButtonElement76.Name = "RadButtonElement76"
        Me.RadButtonElement76.Text = "Синтетички Конта"
        Me.RadButtonElement77.Name = "RadButtonElement77"
        Me.RadButtonElement77.Text = "Класи Конта"
        Me.RadButtonElement78.Name = "RadButtonElement78"
        Me.RadButtonElement78.Text = "Типови Налози"
        Me.RadButtonElement79.Name = "RadButtonElement79"
        Me.RadButtonElement79.Text = "Податоци на Фирма"
        Me.RadButtonElement80.Name = "RadButtonElement80"
        Me.RadButtonElement80.Text = "Организациони Единици"
        Me.RadButtonElement81.Name = "RadButtonElement81"
        Me.RadButtonElement81.Text = "Промена на Фирма"
        Me.RadButtonElement82.Name = "RadButtonElement82"
        Me.RadButtonElement82.Text = "Корисници"
        Me.RadButtonElement83.Name = "RadButtonElement83"
        Me.RadButtonElement83.Text = "Параметри на програмата"
        Me.RadButtonElement84.Name = "RadButtonElement84"
        Me.RadButtonElement84.Text = "Update"
        Me.RadButtonElement85.Name = "RadButtonElement85"
        Me.RadButtonElement85.Text = "Backup"
        Me.RadButtonElement88.Name = "RadButtonElement88"
        Me.RadButtonElement88.Text = "Логин"
        Me.RadButtonElement89.Name = "RadButtonElement89"
        Me.RadButtonElement89.Text = "Промена на Корисник"
        Me.RadButtonElement90.Name = "RadButtonElement90"
        Me.RadButtonElement90.Text = "Параметри на Клиент"
        Me.RadButtonElement91.Name = "RadButtonElement91"
        Me.RadButtonElement91.Text = "Teamviewer"
        Me.RadButtonElement92.Name = "RadButtonElement92"
        Me.RadButtonElement92.Text = "За Програмата"
        Me.RadButtonElement93.Name = "RadButtonElement93"
        Me.RadButtonElement93.Text = "Правна Регулатива"
        Me.RadButtonElement98.Name = "RadButtonElement98"
        Me.RadButtonElement98.Text = "Основни Средства"
        Me.RadButtonElement99.Name = "RadButtonElement99"
        Me.RadButtonElement99.Text = "Пресметка на Амортизација"
        Me.RadButtonElement109.Name = "RadButtonElement109"
        Me.RadButtonElement109.Text = "К А С А"
        Me.RadButtonElement110.Name = "RadButtonElement110"
        Me.RadButtonElement110.Text = "Профактура"
        Me.RadButtonElement111.Name = "RadButtonElement111"
        Me.RadButtonElement111.Text = "Фактура"
        Me.RadButtonElement112.Name = "RadButtonElement112"
        Me.RadButtonElement112.Text = "Попратница"
        Me.RadButtonElement113.Name = "RadButtonElement113"
        Me.RadButtonElement113.Text = "Повратница"
        Me.RadButtonElement114.Name = "RadButtonElement114"
        Me.RadButtonElement114.Text = "Профактура"
        Me.RadButtonElement115.Name = "RadButtonElement115"
        Me.RadButtonElement115.Text = "Конверзија на Конто"
        Me.RadButtonElement116.Name = "RadButtonElement116"
        Me.RadButtonElement116.Text = "Промена на Конто"
        Me.RadButtonElement119.Name = "RadButtonElement119"
        Me.RadButtonElement119.Text = "Форма на Сметка"
        Me.RadButtonElement121.Name = "RadButtonElement121"
        Me.RadButtonElement121.Text = "Објекти"
        Me.RadButtonElement124.Name = "RadButtonElement124"
        Me.RadButtonElement124.Text = "Промет"
        Me.RadButtonElement128.Name = "RadButtonElement128"
        Me.RadButtonElement128.Text = "Приемници"
        Me.RadButtonElement127.Name = "RadButtonElement127"
        Me.RadButtonElement127.Text = "Поврат од Купувачи"
        Me.RadButtonElement130.Name = "RadButtonElement130"
        Me.RadButtonElement130.Text = "Девизни Фактури"
        Me.RadButtonElement134.Name = "RadButtonElement134"
        Me.RadButtonElement134.Text = "Транспортери"
        Me.RadButtonElement1.Name = "RadButtonElement1"
        Me.RadButtonElement1.Text = "Клиенти"
        Me.RadButtonElement2.Name = "RadButtonElement2"
        Me.RadButtonElement2.Text = "Фактури"
        Me.RadButtonElement3.Name = "RadButtonElement3"
        Me.RadButtonElement3.Text = "Опомени"
        Me.RadButtonElement7.Name = "RadButtonElement7"
        Me.RadButtonElement7.Text = "Аналитички Конта"
        Me.RadButtonElement10.Name = "RadButtonElement10"
        Me.RadButtonElement10.Text = "Каса Прими"
        '
        ' ribbon: tabs, groups, rows of buttons
        '
        Me.RadRibbonBarButtonGroup8.Name = "RadRibbonBarButtonGroup8"
        Me.RadRibbonBarButtonGroup8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement20, Me.RadButtonElement22, Me.RadButtonElement113, Me.RadButtonElement128})
        Me.RadRibbonBarGroup6.Name = "RadRibbonBarGroup6"
        Me.RadRibbonBarGroup6.Text = "Влез"
        Me.RadRibbonBarGroup6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup8})
        Me.RadRibbonBarButtonGroup50.Name = "RadRibbonBarButtonGroup50"
        Me.RadRibbonBarButtonGroup50.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement109, Me.RadButtonElement110, Me.RadButtonElement111})
        Me.RadRibbonBarButtonGroup51.Name = "RadRibbonBarButtonGroup51"
        Me.RadRibbonBarButtonGroup51.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement112, Me.RadButtonElement114, Me.RadButtonElement127, Me.RadButtonElement130, Me.RadButtonElement134})
        Me.RadRibbonBarGroup34.Name = "RadRibbonBarGroup34"
        Me.RadRibbonBarGroup34.Text = "Каса и Документи"
        Me.RadRibbonBarGroup34.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup50, Me.RadRibbonBarButtonGroup51})
        Me.RadRibbonBarButtonGroup46.Name = "RadRibbonBarButtonGroup46"
        Me.RadRibbonBarButtonGroup46.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement1, Me.RadButtonElement121, Me.RadButtonElement2, Me.RadButtonElement3, Me.RadButtonElement10})
        Me.RadRibbonBarGroup35.Name = "RadRibbonBarGroup35"
        Me.RadRibbonBarGroup35.Text = "ObveLix"
        Me.RadRibbonBarGroup35.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup46})
        Me.RadRibbonBarButtonGroup4.Name = "RadRibbonBarButtonGroup4"
        Me.RadRibbonBarButtonGroup4.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement11, Me.RadButtonElement29, Me.RadButtonElement30})
        Me.RadRibbonBarButtonGroup11.Name = "RadRibbonBarButtonGroup11"
        Me.RadRibbonBarButtonGroup11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement31, Me.RadButtonElement32, Me.RadButtonElement124})
        Me.RadRibbonBarGroup8.Name = "RadRibbonBarGroup8"
        Me.RadRibbonBarGroup8.Text = "Извештаи"
        Me.RadRibbonBarGroup8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup4, Me.RadRibbonBarButtonGroup11})
        Me.RadRibbonBarButtonGroup12.Name = "RadRibbonBarButtonGroup12"
        Me.RadRibbonBarButtonGroup12.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement34, Me.RadButtonElement36})
        Me.RadRibbonBarGroup9.Name = "RadRibbonBarGroup9"
        Me.RadRibbonBarGroup9.Text = "Попис"
        Me.RadRibbonBarGroup9.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup12})
        Me.RibbonTab2.Name = "RibbonTab2"
        Me.RibbonTab2.Text = "Материјално"
        Me.RibbonTab2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup6, Me.RadRibbonBarGroup34, Me.RadRibbonBarGroup35, Me.RadRibbonBarGroup8, Me.RadRibbonBarGroup9})
        Me.RadRibbonBarButtonGroup13.Name = "RadRibbonBarButtonGroup13"
        Me.RadRibbonBarButtonGroup13.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement44, Me.RadButtonElement45, Me.RadButtonElement46})
        Me.RadRibbonBarGroup12.Name = "RadRibbonBarGroup12"
        Me.RadRibbonBarGroup12.Text = "Налози"
        Me.RadRibbonBarGroup12.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup13})
        Me.RadRibbonBarButtonGroup16.Name = "RadRibbonBarButtonGroup16"
        Me.RadRibbonBarButtonGroup16.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement43})
        Me.RadRibbonBarGroup11.Name = "RadRibbonBarGroup11"
        Me.RadRibbonBarGroup11.Text = "Книги"
        Me.RadRibbonBarGroup11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup16})
        Me.RadRibbonBarButtonGroup15.Name = "RadRibbonBarButtonGroup15"
        Me.RadRibbonBarButtonGroup15.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement49, Me.RadButtonElement50, Me.RadButtonElement51})
        Me.RadRibbonBarGroup14.Name = "RadRibbonBarGroup14"
        Me.RadRibbonBarGroup14.Text = "Салда"
        Me.RadRibbonBarGroup14.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup15})
        Me.RadRibbonBarButtonGroup17.Name = "RadRibbonBarButtonGroup17"
        Me.RadRibbonBarButtonGroup17.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement52})
        Me.RadRibbonBarGroup15.Name = "RadRibbonBarGroup15"
        Me.RadRibbonBarGroup15.Text = "Завршна Сметка"
        Me.RadRibbonBarGroup15.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup17})
        Me.RadRibbonBarButtonGroup18.Name = "RadRibbonBarButtonGroup18"
        Me.RadRibbonBarButtonGroup18.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement54, Me.RadButtonElement55})
        Me.RadRibbonBarGroup16.Name = "RadRibbonBarGroup16"
        Me.RadRibbonBarGroup16.Text = "Година"
        Me.RadRibbonBarGroup16.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup18})
        Me.RadRibbonBarButtonGroup43.Name = "RadRibbonBarButtonGroup43"
        Me.RadRibbonBarButtonGroup43.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement98, Me.RadButtonElement99})
        Me.RadRibbonBarGroup29.Name = "RadRibbonBarGroup29"
        Me.RadRibbonBarGroup29.Text = "Основни Средства"
        Me.RadRibbonBarGroup29.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup43})
        Me.RadRibbonBarButtonGroup3.Name = "RadRibbonBarButtonGroup3"
        Me.RadRibbonBarButtonGroup3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement7, Me.RadButtonElement76, Me.RadButtonElement77, Me.RadButtonElement78})
        Me.RadRibbonBarButtonGroup1.Name = "RadRibbonBarButtonGroup1"
        Me.RadRibbonBarButtonGroup1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement115, Me.RadButtonElement116})
        Me.RadRibbonBarGroup20.Name = "RadRibbonBarGroup20"
        Me.RadRibbonBarGroup20.Text = "Контен План"
        Me.RadRibbonBarGroup20.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup3, Me.RadRibbonBarButtonGroup1})
        Me.RibbonTab3.Name = "RibbonTab3"
        Me.RibbonTab3.Text = "Финансиско"
        Me.RibbonTab3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup12, Me.RadRibbonBarGroup11, Me.RadRibbonBarGroup14, Me.RadRibbonBarGroup15, Me.RadRibbonBarGroup16, Me.RadRibbonBarGroup29, Me.RadRibbonBarGroup20})
        Me.RadRibbonBarButtonGroup31.Name = "RadRibbonBarButtonGroup31"
        Me.RadRibbonBarButtonGroup31.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement74, Me.RadButtonElement75, Me.RadButtonElement4})
        Me.RadRibbonBarButtonGroup32.Name = "RadRibbonBarButtonGroup32"
        Me.RadRibbonBarButtonGroup32.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement5, Me.RadButtonElement6})
        Me.RadRibbonBarGroup19.Name = "RadRibbonBarGroup19"
        Me.RadRibbonBarGroup19.Text = "Каталози"
        Me.RadRibbonBarGroup19.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup31, Me.RadRibbonBarButtonGroup32})
        Me.RibbonTab7.Name = "RibbonTab7"
        Me.RibbonTab7.Text = "Каталози"
        Me.RibbonTab7.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup19})
        Me.RadRibbonBarButtonGroup34.Name = "RadRibbonBarButtonGroup34"
        Me.RadRibbonBarButtonGroup34.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement79, Me.RadButtonElement80, Me.RadButtonElement81})
        Me.RadRibbonBarGroup2.Name = "RadRibbonBarGroup2"
        Me.RadRibbonBarGroup2.Text = "Фирма"
        Me.RadRibbonBarGroup2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup34})
        Me.RadRibbonBarButtonGroup35.Name = "RadRibbonBarButtonGroup35"
        Me.RadRibbonBarButtonGroup35.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement82})
        Me.RadRibbonBarGroup22.Name = "RadRibbonBarGroup22"
        Me.RadRibbonBarGroup22.Text = "Корисници"
        Me.RadRibbonBarGroup22.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup35})
        Me.RadRibbonBarButtonGroup36.Name = "RadRibbonBarButtonGroup36"
        Me.RadRibbonBarButtonGroup36.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement83, Me.RadButtonElement84, Me.RadButtonElement85})
        Me.RadRibbonBarGroup23.Name = "RadRibbonBarGroup23"
        Me.RadRibbonBarGroup23.Text = "Програма"
        Me.RadRibbonBarGroup23.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup36})
        Me.RibbonTab8.Name = "RibbonTab8"
        Me.RibbonTab8.Text = "Параметри"
        Me.RibbonTab8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup2, Me.RadRibbonBarGroup22, Me.RadRibbonBarGroup23})
        Me.RadRibbonBarButtonGroup38.Name = "RadRibbonBarButtonGroup38"
        Me.RadRibbonBarButtonGroup38.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement88, Me.RadButtonElement89})
        Me.RadRibbonBarButtonGroup39.Name = "RadRibbonBarButtonGroup39"
        Me.RadRibbonBarButtonGroup39.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement90})
        Me.RadRibbonBarButtonGroup40.Name = "RadRibbonBarButtonGroup40"
        Me.RadRibbonBarButtonGroup40.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement91})
        Me.RadRibbonBarGroup25.Name = "RadRibbonBarGroup25"
        Me.RadRibbonBarGroup25.Text = "Логин"
        Me.RadRibbonBarGroup25.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup38, Me.RadRibbonBarButtonGroup39, Me.RadRibbonBarButtonGroup40})
        Me.RadRibbonBarButtonGroup41.Name = "RadRibbonBarButtonGroup41"
        Me.RadRibbonBarButtonGroup41.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement92, Me.RadButtonElement93})
        Me.RadRibbonBarGroup26.Name = "RadRibbonBarGroup26"
        Me.RadRibbonBarGroup26.Text = "Помош"
        Me.RadRibbonBarGroup26.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup41})
        Me.RibbonTab9.Name = "RibbonTab9"
        Me.RibbonTab9.Text = "Помош"
        Me.RibbonTab9.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup25, Me.RadRibbonBarGroup26})
        Me.RadRibbonBarGroup10.Name = "RadRibbonBarGroup10"
        Me.RadRibbonBarGroup10.Text = "Фискална"
        Me.RadRibbonBarGroup10.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement37, Me.RadButtonElement38, Me.RadButtonElement39, Me.RadButtonElement40, Me.RadButtonElement41})
        Me.RadRibbonBarGroup3.Name = "RadRibbonBarGroup3"
        Me.RadRibbonBarGroup3.Text = "Поставки"
        Me.RadRibbonBarGroup3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement42, Me.RadButtonElement119})
        Me.RibbonTab11.Name = "RibbonTab11"
        Me.RibbonTab11.Text = "Фискална"
        Me.RibbonTab11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup10, Me.RadRibbonBarGroup3})
        Me.RadRibbonBar1.Name = "RadRibbonBar1"
        Me.RadRibbonBar1.CommandTabs.AddRange(New Telerik.WinControls.RadItem() {Me.RibbonTab2, Me.RibbonTab3, Me.RibbonTab7, Me.RibbonTab8, Me.RibbonTab9, Me.RibbonTab11})
        Me.RadRibbonBar1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'LBMat: the group and item keys its ItemSelected handler tests
        '
        Me.LBMat.Name = "LBMat"
        Me.LBMat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBMat.Visible = False
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "Материјално"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("11", "К А С А"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("12", "ПЛТ Калкулации"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("13", "Фактура"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("14", "Испратница"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("15", "Повратница"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("16", "Девизна Калкулација"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "Рапорти"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("21", "Трговска Книга ЕТ"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("22", "Залиха"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("23", "Дневен Промет"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("24", "Материјална Картица"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("25", "Промет"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G2", "Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Дневен Извештај"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Службен Внес на пари"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Краток Извештај од Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Детален Извештај од Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("35", "Затварање на Дневен Промет"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G3", "Параметри"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци на Фирма"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Фирма"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'UltraListBar2: the group and item keys its ItemSelected handler tests
        '
        Me.UltraListBar2.Name = "UltraListBar2"
        Me.UltraListBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraListBar2.Visible = False
        Me.UltraListBar2.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "МАТЕРИЈАЛНО"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("11", "ПЛТ - Калкулации"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("12", "Девизни Калкулации"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("13", "Приемници"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("14", "Влезни Трошоци"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("15", "Излезни Фактури"))
        Me.UltraListBar2.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.UltraListBar2.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "ФИНАНСИСКО"))
        Me.UltraListBar2.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("21", "Нов Налог"))
        Me.UltraListBar2.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("22", "Исправка на налог"))
        Me.UltraListBar2.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("23", "Салдо Конто"))
        Me.UltraListBar2.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("24", "Заклучен лист"))
        Me.UltraListBar2.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.UltraListBar2.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G2", "ПЛАТА"))
        Me.UltraListBar2.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Податоци за Месец"))
        Me.UltraListBar2.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Пресметка на Плата"))
        Me.UltraListBar2.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Вработени"))
        Me.UltraListBar2.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Субјекти"))
        Me.UltraListBar2.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.UltraListBar2.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G3", "ПАРАМЕТРИ"))
        Me.UltraListBar2.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци за Субјектот"))
        Me.UltraListBar2.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.UltraListBar2.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.UltraListBar2.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'LBRest: the group and item keys its ItemSelected handler tests
        '
        Me.LBRest.Name = "LBRest"
        Me.LBRest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBRest.Visible = False
        Me.LBRest.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Дневен Извештај"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Службен Внес на пари"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Краток Извештај од Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Детален Извештај од Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("35", "Затварање на Дневен Промет"))
        Me.LBRest.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "Параметри"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци на Фирма"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Фирма"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        Me.UltraStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraStatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()})
        'company labels
        Me.UltraLabel1.Text = "Фирма :"
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Size = New System.Drawing.Size(90, 20)
        Me.lbl_emri.Location = New System.Drawing.Point(100, 8)
        Me.lbl_emri.Size = New System.Drawing.Size(400, 20)
        Me.UltraLabel3.Text = "Година :"
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 30)
        Me.UltraLabel3.Size = New System.Drawing.Size(90, 20)
        Me.lbl_viti.Location = New System.Drawing.Point(100, 30)
        Me.lbl_viti.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel5.Text = "Програма :"
        Me.UltraLabel5.Location = New System.Drawing.Point(8, 52)
        Me.UltraLabel5.Size = New System.Drawing.Size(90, 20)
        Me.lbl_Tip.Location = New System.Drawing.Point(100, 52)
        Me.lbl_Tip.Size = New System.Drawing.Size(400, 20)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel1.Height = 78
        Me.UltraPanel1.ClientArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.lbl_emri, Me.UltraLabel3, Me.lbl_viti, Me.UltraLabel5, Me.lbl_Tip})
        '
        'centre: the background picture and the news page
        Me.UltraPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Width = 420
        Me.Panel2.Controls.Add(Me.WebBrowser1)
        Me.UltraPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraPictureBox1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.Panel2)
        '
        'side: the list bars
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Width = 220
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LBMat, Me.UltraListBar2, Me.LBRest})
        Me.LBMat.Visible = True
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Controls.Add(Me.UltraPanel2)
        Me.Panel3.Controls.Add(Me.UltraPanel1)
        '
        'Jalvelix_New_Start_ObveLix
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RadRibbonBar1)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Name = "Jalvelix_New_Start_ObveLix"
        Me.Text = "Jalvelix ObveLix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
