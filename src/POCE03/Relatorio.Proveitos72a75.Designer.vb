Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox375
        '
        Me.TextBox375.StyleName = ""
        Me.TextBox375.Value = "= Format(""{0:0.00}"",Fields.Total_712_N1)"
        '
        'FormattingRule11
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields._72_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields._72_Variação_da_produção_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule11.Style.Visible = False
        Me.Panel25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.Panel25.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel25.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox380, Me.TextBox381, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14})
        Me.Panel25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(13.632791519165039R))
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        '
        'TextBox376
        '
        Me.TextBox376.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.999799370765686R))
        Me.TextBox376.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox376.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox376.Style.Font.Name = "Times New Roman"
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox376.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.StyleName = ""
        Me.TextBox376.Value = "72"
        '
        'TextBox377
        '
        Me.TextBox377.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox377.Style.Font.Bold = False
        Me.TextBox377.Style.Font.Italic = False
        Me.TextBox377.Style.Font.Name = "Times New Roman"
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox377.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.StyleName = ""
        Me.TextBox377.Value = "Impostos e taxas................................................................................................"
        '
        'TextBox378
        '
        Me.TextBox378.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox378.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox378.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox378.Style.Font.Name = "Times New Roman"
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.StyleName = ""
        Me.TextBox378.Value = "= Format(""{0:0.00}"",Fields._72_ImpostosTaxas_N)"
        '
        'TextBox379
        '
        Me.TextBox379.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox379.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox379.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox379.Style.Font.Name = "Times New Roman"
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox379.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.StyleName = ""
        Me.TextBox379.Value = " "
        '
        'TextBox380
        '
        Me.TextBox380.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox380.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox380.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox380.Style.Font.Name = "Times New Roman"
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.StyleName = ""
        Me.TextBox380.TextWrap = True
        Me.TextBox380.Value = "= Format(""{0:0.00}"",Fields._72_ImpostosTaxas_N1)"
        '
        'TextBox381
        '
        Me.TextBox381.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.8749942779541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox381.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox381.Style.Font.Name = "Times New Roman"
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.StyleName = ""
        Me.TextBox381.Value = " "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(0.500198245048523R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999595642089844R), Telerik.Reporting.Drawing.Unit.Cm(0.49960044026374817R))
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Italic = False
        Me.TextBox10.Style.Font.Name = "Times New Roman"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "Variação da produção (a)..................................................................................."
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499794960021973R), Telerik.Reporting.Drawing.Unit.Cm(0.5001998543739319R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.Font.Name = "Times New Roman"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= Format(""{0:0.00}"",Fields._72_Variação_da_produção_N)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.625199317932129R), Telerik.Reporting.Drawing.Unit.Cm(0.5001998543739319R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4995977580547333R))
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Font.Name = "Times New Roman"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = " "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.750398635864258R), Telerik.Reporting.Drawing.Unit.Cm(0.5001998543739319R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.4995977580547333R))
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Name = "Times New Roman"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.TextWrap = True
        Me.TextBox13.Value = "= Format(""{0:0.00}"",Fields._72_Variação_da_produção_N1)"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87559700012207R), Telerik.Reporting.Drawing.Unit.Cm(0.5001998543739319R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1243019104003906R), Telerik.Reporting.Drawing.Unit.Cm(0.4999993145465851R))
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Font.Name = "Times New Roman"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = " "
        '
        'FormattingRule12
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields._75_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule12.Style.Visible = False
        Me.Panel26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.Panel26.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel26.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox386, Me.TextBox387})
        Me.Panel26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(14.632791519165039R))
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox382
        '
        Me.TextBox382.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox382.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox382.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox382.Style.Font.Name = "Times New Roman"
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.StyleName = ""
        Me.TextBox382.Value = "75"
        '
        'TextBox383
        '
        Me.TextBox383.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox383.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox383.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox383.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox383.Style.Font.Bold = False
        Me.TextBox383.Style.Font.Italic = False
        Me.TextBox383.Style.Font.Name = "Times New Roman"
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox383.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox383.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.StyleName = ""
        Me.TextBox383.Value = "Trabalhos para a própria entidade..................................................................."
        '
        'TextBox384
        '
        Me.TextBox384.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox384.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox384.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox384.Style.Font.Name = "Times New Roman"
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.StyleName = ""
        Me.TextBox384.Value = "= Format(""{0:0.00}"",Fields._75_TrabalhosPropriaEntidade_N)"
        '
        'TextBox385
        '
        Me.TextBox385.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox385.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox385.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox385.Style.Font.Name = "Times New Roman"
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.StyleName = ""
        Me.TextBox385.Value = " "
        '
        'TextBox386
        '
        Me.TextBox386.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox386.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox386.Style.Font.Name = "Times New Roman"
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.StyleName = ""
        Me.TextBox386.TextWrap = True
        Me.TextBox386.Value = "= Format(""{0:0.00}"",Fields._75_TrabalhosPropriaEntidade_N1)"
        '
        'TextBox387
        '
        Me.TextBox387.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox387.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox387.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox387.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox387.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox387.Style.Font.Name = "Times New Roman"
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.StyleName = ""
        Me.TextBox387.Value = " "
        '
        'FormattingRule13
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= Fields._73_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule13.Style.Visible = False
        Me.Panel27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.Panel27.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel27.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.TextBox393})
        Me.Panel27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(15.132791519165039R))
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox388
        '
        Me.TextBox388.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox388.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox388.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox388.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox388.Style.Font.Name = "Times New Roman"
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.StyleName = ""
        Me.TextBox388.Value = "73"
        '
        'TextBox389
        '
        Me.TextBox389.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox389.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox389.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox389.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox389.Style.Font.Bold = False
        Me.TextBox389.Style.Font.Italic = False
        Me.TextBox389.Style.Font.Name = "Times New Roman"
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox389.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.StyleName = ""
        Me.TextBox389.Value = "Proveitos suplementares...................................................................................."
        '
        'TextBox390
        '
        Me.TextBox390.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox390.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox390.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox390.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox390.Style.Font.Name = "Times New Roman"
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.StyleName = ""
        Me.TextBox390.Value = "= Format(""{0:0.00}"",Fields._73_ProveitosSuplementares_N)"
        '
        'TextBox391
        '
        Me.TextBox391.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox391.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox391.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox391.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox391.Style.Font.Name = "Times New Roman"
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.StyleName = ""
        Me.TextBox391.Value = " "
        '
        'TextBox392
        '
        Me.TextBox392.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox392.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox392.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox392.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox392.Style.Font.Name = "Times New Roman"
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.StyleName = ""
        Me.TextBox392.TextWrap = True
        Me.TextBox392.Value = "= Format(""{0:0.00}"",Fields._73_ProveitosSuplementares_N1)"
        '
        'TextBox393
        '
        Me.TextBox393.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox393.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox393.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox393.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox393.Style.Font.Name = "Times New Roman"
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.StyleName = ""
        Me.TextBox393.Value = " "
        '
        'FormattingRule14
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields._74_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule14.Style.Visible = False
        Me.Panel28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.Panel28.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel28.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398, Me.TextBox399})
        Me.Panel28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(15.632791519165039R))
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox394
        '
        Me.TextBox394.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox394.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox394.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox394.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox394.Style.Font.Name = "Times New Roman"
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox394.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.StyleName = ""
        Me.TextBox394.Value = "74"
        '
        'TextBox395
        '
        Me.TextBox395.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox395.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox395.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox395.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox395.Style.Font.Bold = False
        Me.TextBox395.Style.Font.Italic = False
        Me.TextBox395.Style.Font.Name = "Times New Roman"
        Me.TextBox395.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox395.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox395.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox395.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox395.StyleName = ""
        Me.TextBox395.Value = "Transferências e subsídios correntes obtidos:"
        '
        'TextBox396
        '
        Me.TextBox396.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox396.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox396.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox396.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox396.Style.Font.Name = "Times New Roman"
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox396.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.StyleName = ""
        Me.TextBox396.Value = "= Format(""{0:0.00}"",Fields._74_TransferenciasSubsidiosCorrentesObtidos_N)"
        '
        'TextBox397
        '
        Me.TextBox397.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox397.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox397.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox397.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox397.Style.Font.Name = "Times New Roman"
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.StyleName = ""
        Me.TextBox397.Value = " "
        '
        'TextBox398
        '
        Me.TextBox398.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox398.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox398.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox398.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox398.Style.Font.Name = "Times New Roman"
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.StyleName = ""
        Me.TextBox398.TextWrap = True
        Me.TextBox398.Value = "= Format(""{0:0.00}"",Fields._74_TransferenciasSubsidiosCorrentesObtidos_N1)"
        '
        'TextBox399
        '
        Me.TextBox399.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox399.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox399.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox399.Style.Font.Name = "Times New Roman"
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.StyleName = ""
        Me.TextBox399.Value = " "
        '
        'FormattingRule15
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields._741_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule15.Style.Visible = False
        Me.Panel29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.Panel29.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel29.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405})
        Me.Panel29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(16.13279151916504R))
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox400
        '
        Me.TextBox400.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox400.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox400.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox400.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox400.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox400.Style.Font.Name = "Times New Roman"
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox400.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.StyleName = ""
        Me.TextBox400.Value = "741"
        '
        'TextBox401
        '
        Me.TextBox401.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox401.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox401.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox401.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox401.Style.Font.Bold = False
        Me.TextBox401.Style.Font.Italic = False
        Me.TextBox401.Style.Font.Name = "Times New Roman"
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox401.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox401.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.StyleName = ""
        Me.TextBox401.Value = "Transferências - Tesouro..................................................................................."
        '
        'TextBox402
        '
        Me.TextBox402.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox402.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox402.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox402.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox402.Style.Font.Name = "Times New Roman"
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox402.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox402.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox402.StyleName = ""
        Me.TextBox402.Value = "= Format(""{0:0.00}"",Fields._741_Transferencias_Tesouro_N)"
        '
        'TextBox403
        '
        Me.TextBox403.Docking = Telerik.Reporting.DockingStyle.Left
    End Sub
End Class
End Namespace
