Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox250.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox250.Style.Font.Name = "Times New Roman"
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.StyleName = ""
        Me.TextBox250.Value = " "
        'TextBox251
        '
        Me.TextBox251.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox251.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox251.Style.Font.Bold = False
        Me.TextBox251.Style.Font.Name = "Times New Roman"
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox251.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.StyleName = ""
        Me.TextBox251.Value = "Mercadorias ......................................................................................................"
        'TextBox252
        '
        Me.TextBox252.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox252.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox252.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox252.Style.Font.Name = "Times New Roman"
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.StyleName = ""
        Me.TextBox252.Value = "= Format(""{0:0.00}"",Fields._61_Mercadorias_N)"
        'TextBox253
        '
        Me.TextBox253.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.624994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox253.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox253.Style.Font.Name = "Times New Roman"
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.StyleName = ""
        Me.TextBox253.Value = " "
        'TextBox254
        '
        Me.TextBox254.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox254.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.749994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox254.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox254.Style.Font.Name = "Times New Roman"
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.StyleName = ""
        Me.TextBox254.Value = "= Format(""{0:0.00}"",Fields._61_Mercadorias_N1)"
        'TextBox255
        '
        Me.TextBox255.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox255.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.87499237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox255.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox255.Style.Font.Name = "Times New Roman"
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.StyleName = ""
        Me.TextBox255.Value = " "
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields._61_Materias_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule1.Style.Visible = False
        Me.Panel5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.6327919960021973R, Double)))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        'TextBox256
        '
        Me.TextBox256.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox256.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox256.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox256.Style.Font.Name = "Times New Roman"
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.StyleName = ""
        Me.TextBox256.Value = " "
        'TextBox257
        '
        Me.TextBox257.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox257.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox257.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox257.Style.Font.Bold = False
        Me.TextBox257.Style.Font.Name = "Times New Roman"
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox257.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.StyleName = ""
        Me.TextBox257.Value = "Matérias............................................................................................................."
        'TextBox258
        '
        Me.TextBox258.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox258.Style.Font.Name = "Times New Roman"
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.StyleName = ""
        Me.TextBox258.Value = "= Format(""{0:0.00}"",Fields._61_Materias_N)"
        'TextBox259
        '
        Me.TextBox259.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox259.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.624994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox259.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox259.Style.Font.Name = "Times New Roman"
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox259.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.StyleName = ""
        Me.TextBox259.Value = "= Format(""{0:0.00}"", Fields.Total_61_N) "
        'TextBox260
        '
        Me.TextBox260.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox260.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.749994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox260.Style.Font.Name = "Times New Roman"
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.StyleName = ""
        Me.TextBox260.Value = "= Format(""{0:0.00}"",Fields._61_Materias_N1)"
        'TextBox261
        '
        Me.TextBox261.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox261.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.87499237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox261.Style.Font.Name = "Times New Roman"
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox261.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.StyleName = ""
        Me.TextBox261.Value = "= Format(""{0:0.00}"", Fields.Total_61_N1) "
        '
        'formattingRule2
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields._62_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule2.Style.Visible = False
        Me.Panel6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(4.132791996002197R, Double)))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        'TextBox262
        '
        Me.TextBox262.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox262.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox262.Style.Font.Name = "Times New Roman"
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.StyleName = ""
        Me.TextBox262.Value = "62"
        'TextBox263
        '
        Me.TextBox263.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox263.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox263.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox263.Style.Font.Bold = False
        Me.TextBox263.Style.Font.Name = "Times New Roman"
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox263.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.StyleName = ""
        Me.TextBox263.Value = "Fornecimentos e serviços externos...................................................................."
        'TextBox264
        '
        Me.TextBox264.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox264.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox264.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox264.Style.Font.Name = "Times New Roman"
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.StyleName = ""
        Me.TextBox264.Value = "= Format(""{0:0.00}"",Fields._62_FornecimentosServicosExternos_N)"
        'TextBox265
        '
        Me.TextBox265.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox265.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.624994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox265.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox265.Style.Font.Name = "Times New Roman"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.StyleName = ""
        Me.TextBox265.Value = " "
        'TextBox266
        '
        Me.TextBox266.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox266.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.749994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox266.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox266.Style.Font.Name = "Times New Roman"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.StyleName = ""
        Me.TextBox266.Value = "= Format(""{0:0.00}"",Fields._62_FornecimentosServicosExternos_N1)"
        'TextBox267
        '
        Me.TextBox267.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox267.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.87499237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox267.Style.Font.Name = "Times New Roman"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.StyleName = ""
        Me.TextBox267.Value = " "
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(4.632791996002197R, Double)))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        'TextBox268
        '
        Me.TextBox268.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox268.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox268.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox268.Style.Font.Name = "Times New Roman"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.StyleName = ""
        Me.TextBox268.Value = " "
        'TextBox269
        '
        Me.TextBox269.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox269.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox269.Style.Font.Bold = False
        Me.TextBox269.Style.Font.Name = "Times New Roman"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox269.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.StyleName = ""
        Me.TextBox269.Value = "Custos com pessoal:"
        'TextBox270
        '
        Me.TextBox270.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox270.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox270.Style.Font.Name = "Times New Roman"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.StyleName = ""
        Me.TextBox270.Value = " "
        'TextBox271
        '
        Me.TextBox271.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox271.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.624994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox271.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox271.Style.Font.Name = "Times New Roman"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.StyleName = ""
        Me.TextBox271.Value = " "
        'TextBox272
        '
        Me.TextBox272.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox272.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.749994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox272.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox272.Style.Font.Name = "Times New Roman"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.StyleName = ""
        Me.TextBox272.Value = " "
        'TextBox273
        '
        Me.TextBox273.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox273.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.87499237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox273.Style.Font.Name = "Times New Roman"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.StyleName = ""
        Me.TextBox273.Value = " "
        '
        'formattingRule3
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields._641_642_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule3.Style.Visible = False
        Me.Panel8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(5.132791996002197R, Double)))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        'TextBox274
        '
        Me.TextBox274.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox274.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox274.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox274.Style.Font.Name = "Times New Roman"
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.StyleName = ""
        Me.TextBox274.Value = "641 + 642"
        'TextBox275
        '
        Me.TextBox275.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox275.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox275.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox275.Style.Font.Bold = False
        Me.TextBox275.Style.Font.Name = "Times New Roman"
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox275.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.StyleName = ""
        Me.TextBox275.Value = "Remunerações..................................................................................................."
        'TextBox276
        '
        Me.TextBox276.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox276.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox276.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox276.Style.Font.Name = "Times New Roman"
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.StyleName = ""
        Me.TextBox276.Value = "= Format(""{0:0.00}"",Fields._641_642_Remuneracoes_N)"
        'TextBox277
        '
        Me.TextBox277.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox277.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(13.624994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox277.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox277.Style.Font.Name = "Times New Roman"
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.StyleName = ""
        Me.TextBox277.Value = " "
        'TextBox278
        '
        Me.TextBox278.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox278.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(15.749994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox278.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox278.Style.Font.Name = "Times New Roman"
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.StyleName = ""
        Me.TextBox278.Value = "= Format(""{0:0.00}"",Fields._641_642_Remuneracoes_N1)"
        'TextBox279
        '
        Me.TextBox279.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(17.87499237060547R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox279.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox279.Style.Font.Name = "Times New Roman"
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.StyleName = ""
        Me.TextBox279.Value = " "
        '
        'formattingRule4
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields._643_648_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        formattingRule4.Style.Visible = False
        Me.Panel9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.Panel9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox285})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(5.632791996002197R, Double)))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(20R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        'TextBox280
        '
        Me.TextBox280.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox280.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox280.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox280.Style.Font.Name = "Times New Roman"
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.StyleName = ""
        Me.TextBox280.Value = "643 a 648"
        'TextBox281
        '
        Me.TextBox281.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox281.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.4999985694885254R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(8.999996185302734R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox281.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox281.Style.Font.Bold = False
        Me.TextBox281.Style.Font.Name = "Times New Roman"
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(CType(5.0R, Double))
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.StyleName = ""
        Me.TextBox281.Value = "Encargos Sociais..............................................................................................."
        'TextBox282
        '
        Me.TextBox282.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox282.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(11.499994277954102R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0R, Double)))
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(2.124999523162842R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox282.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(CType(0.5R, Double))
        Me.TextBox282.Style.Font.Name = "Times New Roman"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(CType(8.0R, Double))
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.StyleName = ""
    End Sub
End Class
End Namespace
