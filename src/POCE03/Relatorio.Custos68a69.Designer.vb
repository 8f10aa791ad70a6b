Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox314
        '
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox314.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox314.Style.Font.Name = "Times New Roman"
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.StyleName = ""
        Me.TextBox314.Value = " "
        '
        'TextBox315
        '
        Me.TextBox315.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox315.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox315.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox315.Style.Font.Name = "Times New Roman"
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox315.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.StyleName = ""
        Me.TextBox315.Value = "= Format(""{0:0.00}"", Fields.Total_A_N1)"
        '
        'Panel15
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields._68CustoPerdas_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule9.Style.Visible = False
        Me.Panel15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.Panel15.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.6327915191650391R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox316
        '
        Me.TextBox316.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox316.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox316.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox316.Style.Font.Name = "Times New Roman"
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.StyleName = ""
        Me.TextBox316.Value = "68"
        '
        'TextBox317
        '
        Me.TextBox317.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox317.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox317.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox317.Style.Font.Bold = False
        Me.TextBox317.Style.Font.Italic = False
        Me.TextBox317.Style.Font.Name = "Times New Roman"
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox317.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.StyleName = ""
        Me.TextBox317.Value = "Custos e perdas financeiras.............................................................................."
        '
        'TextBox318
        '
        Me.TextBox318.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox318.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox318.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox318.Style.Font.Name = "Times New Roman"
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.StyleName = ""
        Me.TextBox318.Value = " "
        '
        'TextBox319
        '
        Me.TextBox319.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox319.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox319.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox319.Style.Font.Name = "Times New Roman"
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox319.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.StyleName = ""
        Me.TextBox319.Value = "= Format(""{0:0.00}"",Fields._68_CustoPerdasFinanceiros_N)"
        '
        'TextBox320
        '
        Me.TextBox320.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox320.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox320.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox320.Style.Font.Name = "Times New Roman"
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.StyleName = ""
        Me.TextBox320.Value = " "
        '
        'TextBox321
        '
        Me.TextBox321.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox321.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox321.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox321.Style.Font.Name = "Times New Roman"
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox321.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.StyleName = ""
        Me.TextBox321.Value = "= Format(""{0:0.00}"",Fields._68_CustoPerdasFinanceiros_N1)"
        '
        'Panel16
        '
        Me.Panel16.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.1327915191650391R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox322
        '
        Me.TextBox322.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox322.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox322.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox322.Style.Font.Name = "Times New Roman"
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.StyleName = ""
        Me.TextBox322.Value = " "
        '
        'TextBox323
        '
        Me.TextBox323.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox323.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox323.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox323.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox323.Style.Font.Bold = False
        Me.TextBox323.Style.Font.Italic = True
        Me.TextBox323.Style.Font.Name = "Times New Roman"
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox323.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(100.0R)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.StyleName = ""
        Me.TextBox323.Value = "(C)....................................................................."
        '
        'TextBox324
        '
        Me.TextBox324.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox324.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox324.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox324.Style.Font.Name = "Times New Roman"
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.StyleName = ""
        Me.TextBox324.Value = " "
        '
        'TextBox325
        '
        Me.TextBox325.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox325.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox325.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox325.Style.Font.Name = "Times New Roman"
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.StyleName = ""
        Me.TextBox325.Value = "= Format(""{0:0.00}"", Fields.Total_C_N)"
        '
        'TextBox326
        '
        Me.TextBox326.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox326.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox326.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox326.Style.Font.Name = "Times New Roman"
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.StyleName = ""
        Me.TextBox326.Value = " "
        '
        'TextBox327
        '
        Me.TextBox327.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox327.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox327.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox327.Style.Font.Name = "Times New Roman"
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox327.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.StyleName = ""
        Me.TextBox327.Value = "= Format(""{0:0.00}"",Fields.Total_C_N1)"
        '
        'Panel17
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields._69_CustosPerdas_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule10.Style.Visible = False
        Me.Panel17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.Panel17.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.6327915191650391R))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox328
        '
        Me.TextBox328.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox328.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox328.Style.Font.Name = "Times New Roman"
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.StyleName = ""
        Me.TextBox328.Value = "69"
        '
        'TextBox329
        '
        Me.TextBox329.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox329.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox329.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox329.Style.Font.Bold = False
        Me.TextBox329.Style.Font.Italic = False
        Me.TextBox329.Style.Font.Name = "Times New Roman"
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.StyleName = ""
        Me.TextBox329.Value = "Custos e perdas extraordinarias........................................................................"
        '
        'TextBox330
        '
        Me.TextBox330.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox330.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox330.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox330.Style.Font.Name = "Times New Roman"
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.StyleName = ""
        Me.TextBox330.Value = " "
        '
        'TextBox331
        '
        Me.TextBox331.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox331.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox331.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox331.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox331.Style.Font.Name = "Times New Roman"
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox331.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.StyleName = ""
        Me.TextBox331.Value = "= Format(""{0:0.00}"",Fields._69_CustosPerdasExtraordinarios_N)"
        '
        'TextBox332
        '
        Me.TextBox332.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox332.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox332.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox332.Style.Font.Name = "Times New Roman"
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.StyleName = ""
        Me.TextBox332.Value = " "
        '
        'TextBox333
        '
        Me.TextBox333.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox333.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox333.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox333.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox333.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox333.Style.Font.Name = "Times New Roman"
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox333.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox333.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.StyleName = ""
        Me.TextBox333.Value = "= Format(""{0:0.00}"",Fields._69_CustosPerdasExtraordinarios_N1)"
        '
        'Panel18
        '
        Me.Panel18.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(10.132791519165039R))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox334
        '
        Me.TextBox334.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox334.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox334.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox334.Style.Font.Name = "Times New Roman"
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.StyleName = ""
        Me.TextBox334.Value = " "
        '
        'TextBox335
        '
        Me.TextBox335.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox335.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox335.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox335.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox335.Style.Font.Bold = False
        Me.TextBox335.Style.Font.Italic = True
        Me.TextBox335.Style.Font.Name = "Times New Roman"
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox335.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(100.0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.StyleName = ""
        Me.TextBox335.Value = "(E)......................................................................"
        '
        'TextBox336
        '
        Me.TextBox336.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox336.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox336.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox336.Style.Font.Name = "Times New Roman"
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.StyleName = ""
        Me.TextBox336.Value = " "
        '
        'TextBox337
        '
        Me.TextBox337.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox337.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox337.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox337.Style.Font.Name = "Times New Roman"
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox337.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.StyleName = ""
        Me.TextBox337.Value = "= Format(""{0:0.00}"",Fields.Total_E_N)"
        '
        'TextBox338
        '
        Me.TextBox338.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox338.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox338.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox338.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox338.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox338.Style.Font.Name = "Times New Roman"
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.StyleName = ""
        Me.TextBox338.Value = " "
        '
        'TextBox339
        '
        Me.TextBox339.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox339.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox339.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox339.Style.Font.Name = "Times New Roman"
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox339.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.StyleName = ""
        Me.TextBox339.Value = "= Format(""{0:0.00}"",Fields.Total_E_N1)"
        '
        'Panel19
        '
        Me.Panel19.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox340, Me.TextBox341, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345})
        Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(10.632791519165039R))
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox340
        '
        Me.TextBox340.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox340.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox340.Style.Font.Name = "Times New Roman"
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.StyleName = ""
        Me.TextBox340.Value = "88"
        '
        'TextBox341
        '
        Me.TextBox341.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox341.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox341.Style.Font.Bold = False
        Me.TextBox341.Style.Font.Italic = False
        Me.TextBox341.Style.Font.Name = "Times New Roman"
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox341.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.StyleName = ""
        Me.TextBox341.Value = "Resultado líquido do exercício ........................................................................"
        '
        'TextBox342
        '
        Me.TextBox342.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox342.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox342.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox342.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox342.Style.Font.Name = "Times New Roman"
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.StyleName = ""
        Me.TextBox342.Value = " "
        '
        'TextBox343
        '
        Me.TextBox343.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox343.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox343.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox343.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox343.Style.Font.Name = "Times New Roman"
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.StyleName = ""
        Me.TextBox343.Value = "= Format(""{0:0.00}"",Fields.ResultadosliquidoExercicio)"
        '
        'TextBox344
        '
        Me.TextBox344.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox344.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox344.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox344.Style.Font.Name = "Times New Roman"
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.StyleName = ""
        Me.TextBox344.TextWrap = True
        Me.TextBox344.Value = " "
        '
        'TextBox345
        '
        Me.TextBox345.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox345.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
