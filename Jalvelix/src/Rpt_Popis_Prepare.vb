Partial Public Class Rpt_Popis_Prepare
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = " "
        '
        'TextBox142
        '
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.Font.Bold = True
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = " "
        '
        'TextBox143
        '
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.Font.Bold = True
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = " "
        '
        'TextBox144
        '
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Bold = True
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = " "
        '
        'Panel27
        '
        Me.Panel27.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149})
        Me.Panel27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(150.02674865722656!))
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox145
        '
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox145.Style.Font.Bold = True
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = " "
        '
        'TextBox146
        '
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Bold = True
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = " "
        '
        'TextBox147
        '
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Font.Bold = True
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = " "
        '
        'TextBox148
        '
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Font.Bold = True
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = " "
        '
        'TextBox149
        '
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.Font.Bold = True
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = " "
        '
        'Panel28
        '
        Me.Panel28.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154})
        Me.Panel28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(156.02774047851563!))
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox150
        '
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox150.Style.Font.Bold = True
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = " "
        '
        'TextBox151
        '
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.Font.Bold = True
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = " "
        '
        'TextBox152
        '
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Font.Bold = True
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = " "
        '
        'TextBox153
        '
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Font.Bold = True
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = " "
        '
        'TextBox154
        '
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Font.Bold = True
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = " "
        '
        'Panel29
        '
        Me.Panel29.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159})
        Me.Panel29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(162.02873229980469!))
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox155.Style.Font.Bold = True
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = " "
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Font.Bold = True
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = " "
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.Font.Bold = True
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = " "
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Font.Bold = True
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = " "
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Font.Bold = True
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = " "
        '
        'Panel30
        '
        Me.Panel30.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164})
        Me.Panel30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(168.02972412109375!))
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox160.Style.Font.Bold = True
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = " "
        '
        'TextBox161
        '
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Font.Bold = True
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = " "
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.Font.Bold = True
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = " "
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Font.Bold = True
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = " "
        '
        'TextBox164
        '
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.Font.Bold = True
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = " "
        '
        'Panel31
        '
        Me.Panel31.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169})
        Me.Panel31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(174.03071594238281!))
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox165
        '
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox165.Style.Font.Bold = True
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = " "
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.Font.Bold = True
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = " "
        '
        'TextBox167
        '
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.Font.Bold = True
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = " "
        '
        'TextBox168
        '
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.06882476806641!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.000005722045898!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.Font.Bold = True
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = " "
        '
        'TextBox169
        '
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000003814697266!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.Font.Bold = True
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = " "
        '
        'Panel32
        '
        Me.Panel32.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174})
        Me.Panel32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.62683510780334473!), Telerik.Reporting.Drawing.Unit.Mm(180.03170776367188!))
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37214660644531!), Telerik.Reporting.Drawing.Unit.Mm(5.9989914894104004!))
        Me.Panel32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox170
        '
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox170.Style.Font.Bold = True
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = " "
        '
        'TextBox171
        '
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.002166748046875!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.998001098632813!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.Font.Bold = True
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = " "
        '
        'TextBox172
        '
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.00841522216797!), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057!))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.99800491333008!), Telerik.Reporting.Drawing.Unit.Mm(5.9979906082153323!))
    End Sub
End Class
