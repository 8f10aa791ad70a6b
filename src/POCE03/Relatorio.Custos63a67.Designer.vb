Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox282
        '
        Me.TextBox282.Style.Font.Name = "Times New Roman"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.StyleName = ""
        Me.TextBox282.Value = "= Format(""{0:0.00}"",Fields._643_648_EncargosSociais_N)"
        '
        'TextBox283
        '
        Me.TextBox283.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox283.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox283.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox283.Style.Font.Name = "Times New Roman"
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.StyleName = ""
        Me.TextBox283.Value = " "
        '
        'TextBox284
        '
        Me.TextBox284.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox284.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox284.Style.Font.Name = "Times New Roman"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.StyleName = ""
        Me.TextBox284.Value = "= Format(""{0:0.00}"",Fields._643_648_EncargosSociais_N1)"
        '
        'TextBox285
        '
        Me.TextBox285.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox285.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox285.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox285.Style.Font.Name = "Times New Roman"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.StyleName = ""
        Me.TextBox285.Value = " "
        '
        'FormattingRule9
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields._63_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule9.Style.Visible = False
        Me.Panel10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.Panel10.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox286, Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox290, Me.TextBox291})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.1327919960021973R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox286
        '
        Me.TextBox286.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox286.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox286.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox286.Style.Font.Name = "Times New Roman"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.StyleName = ""
        Me.TextBox286.Value = "63"
        '
        'TextBox287
        '
        Me.TextBox287.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox287.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox287.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox287.Style.Font.Bold = False
        Me.TextBox287.Style.Font.Name = "Times New Roman"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox287.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.StyleName = ""
        Me.TextBox287.Value = "Transferências correntes concedidas e prestações sociais................................."
        '
        'TextBox288
        '
        Me.TextBox288.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox288.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox288.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox288.Style.Font.Name = "Times New Roman"
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.StyleName = ""
        Me.TextBox288.Value = "= Format(""{0:0.00}"",Fields._63_TransferenciasCorrentesConcedidasPrestacoesSociai" & _
            "s_N)"
        '
        'TextBox289
        '
        Me.TextBox289.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox289.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox289.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox289.Style.Font.Name = "Times New Roman"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.StyleName = ""
        Me.TextBox289.Value = "= Format(""{0:0.00}"", Fields.Total_62_63_64_N)"
        '
        'TextBox290
        '
        Me.TextBox290.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox290.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox290.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox290.Style.Font.Name = "Times New Roman"
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.StyleName = ""
        Me.TextBox290.Value = "=Format(""{0:0.00}"",Fields._63_TransferenciasCorrentesConcedidasPrestacoesSociais" & _
            "_N1)"
        '
        'TextBox291
        '
        Me.TextBox291.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox291.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox291.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox291.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox291.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox291.Style.Font.Name = "Times New Roman"
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox291.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.StyleName = ""
        Me.TextBox291.Value = "= Format(""{0:0.00}"", Fields.Total_62_63_64_N1)"
        '
        'FormattingRule10
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields._66_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule10.Style.Visible = False
        Me.Panel11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.Panel11.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.6327919960021973R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox292
        '
        Me.TextBox292.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox292.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox292.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox292.Style.Font.Name = "Times New Roman"
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.StyleName = ""
        Me.TextBox292.Value = "66"
        '
        'TextBox293
        '
        Me.TextBox293.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox293.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox293.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox293.Style.Font.Bold = False
        Me.TextBox293.Style.Font.Name = "Times New Roman"
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox293.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.StyleName = ""
        Me.TextBox293.Value = "Amortizações do exercício................................................................................"
        '
        'TextBox294
        '
        Me.TextBox294.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox294.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox294.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox294.Style.Font.Name = "Times New Roman"
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.StyleName = ""
        Me.TextBox294.Value = "= Format(""{0:0.00}"",Fields._66_AmortizadoesExercicio_N)"
        '
        'TextBox295
        '
        Me.TextBox295.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox295.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox295.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox295.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox295.Style.Font.Name = "Times New Roman"
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.StyleName = ""
        Me.TextBox295.Value = " "
        '
        'TextBox296
        '
        Me.TextBox296.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox296.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox296.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox296.Style.Font.Name = "Times New Roman"
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.StyleName = ""
        Me.TextBox296.Value = "= Format(""{0:0.00}"",Fields._66_AmortizadoesExercicio_N1)"
        '
        'TextBox297
        '
        Me.TextBox297.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox297.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox297.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox297.Style.Font.Name = "Times New Roman"
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.StyleName = ""
        Me.TextBox297.Value = " "
        '
        'FormattingRule11
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields._67_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule11.Style.Visible = False
        Me.Panel12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.Panel12.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.1327919960021973R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox298
        '
        Me.TextBox298.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox298.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox298.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox298.Style.Font.Name = "Times New Roman"
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.StyleName = ""
        Me.TextBox298.Value = "67"
        '
        'TextBox299
        '
        Me.TextBox299.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox299.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox299.Style.Font.Bold = False
        Me.TextBox299.Style.Font.Name = "Times New Roman"
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox299.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox299.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.StyleName = ""
        Me.TextBox299.Value = "Provisões do exercício......................................................................................."
        '
        'TextBox300
        '
        Me.TextBox300.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox300.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox300.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox300.Style.Font.Name = "Times New Roman"
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox300.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.StyleName = ""
        Me.TextBox300.Value = "= Format(""{0:0.00}"",Fields._67_ProvisoesExercicio_N)"
        '
        'TextBox301
        '
        Me.TextBox301.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox301.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox301.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox301.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox301.Style.Font.Name = "Times New Roman"
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox301.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox301.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.StyleName = ""
        Me.TextBox301.Value = "= Format(""{0:0.00}"", Fields.Total_66_67_N)"
        '
        'TextBox302
        '
        Me.TextBox302.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox302.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox302.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox302.Style.Font.Name = "Times New Roman"
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.StyleName = ""
        Me.TextBox302.Value = "= Format(""{0:0.00}"",Fields._67_ProvisoesExercicio_N1)"
        '
        'TextBox303
        '
        Me.TextBox303.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox303.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox303.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox303.Style.Font.Name = "Times New Roman"
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox303.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox303.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.StyleName = ""
        Me.TextBox303.Value = "= Format(""{0:0.00}"", Fields.Total_66_67_N1)"
        '
        'Panel13
        '
        Me.Panel13.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.6327919960021973R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox304
        '
        Me.TextBox304.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox304.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox304.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox304.Style.Font.Name = "Times New Roman"
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox304.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.StyleName = ""
        Me.TextBox304.Value = "65"
        '
        'TextBox305
        '
        Me.TextBox305.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox305.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox305.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox305.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox305.Style.Font.Bold = False
        Me.TextBox305.Style.Font.Name = "Times New Roman"
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox305.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox305.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.StyleName = ""
        Me.TextBox305.Value = "Outros custos e perdas operacionais................................................................."
        '
        'TextBox306
        '
        Me.TextBox306.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox306.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox306.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox306.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox306.Style.Font.Name = "Times New Roman"
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox306.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.StyleName = ""
        Me.TextBox306.Value = "= Format(""{0:0.00}"",Fields._65_OutrosCustosPerdasAdicionais_N)"
        '
        'TextBox307
        '
        Me.TextBox307.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox307.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox307.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox307.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox307.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox307.Style.Font.Name = "Times New Roman"
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox307.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.StyleName = ""
        Me.TextBox307.Value = "= Format(""{0:0.00}"", Fields.Total_66_65_N)"
        '
        'TextBox308
        '
        Me.TextBox308.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox308.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox308.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox308.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox308.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox308.Style.Font.Name = "Times New Roman"
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox308.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.StyleName = ""
        Me.TextBox308.Value = "= Format(""{0:0.00}"",Fields._65_OutrosCustosPerdasAdicionais_N1)"
        '
        'TextBox309
        '
        Me.TextBox309.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox309.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.874992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox309.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox309.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox309.Style.Font.Name = "Times New Roman"
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox309.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox309.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.StyleName = ""
        Me.TextBox309.Value = "= Format(""{0:0.00}"", Fields.Total_66_65_N1)"
        '
        'Panel14
        '
        Me.Panel14.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox314, Me.TextBox315})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(8.1327915191650391R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox310
        '
        Me.TextBox310.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox310.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox310.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox310.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox310.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox310.Style.Font.Name = "Times New Roman"
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox310.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.StyleName = ""
        Me.TextBox310.Value = " "
        '
        'TextBox311
        '
        Me.TextBox311.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox311.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox311.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox311.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox311.Style.Font.Bold = False
        Me.TextBox311.Style.Font.Italic = True
        Me.TextBox311.Style.Font.Name = "Times New Roman"
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox311.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(100.0R)
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.StyleName = ""
        Me.TextBox311.Value = "(A)......................................................................"
        '
        'TextBox312
        '
        Me.TextBox312.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox312.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox312.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox312.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox312.Style.Font.Name = "Times New Roman"
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox312.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.StyleName = ""
        Me.TextBox312.Value = " "
        '
        'TextBox313
        '
        Me.TextBox313.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox313.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox313.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox313.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox313.Style.Font.Name = "Times New Roman"
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox313.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.StyleName = ""
        Me.TextBox313.Value = "= Format(""{0:0.00}"", Fields.Total_A_N)"
        '
        'TextBox314
        '
        Me.TextBox314.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox314.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox314.Name = "TextBox314"
    End Sub

End Class
End Namespace
