Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim _711_NaoTemValores As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim _712_NaoTemValores As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        'TextBox345
        '
        Me.TextBox345.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox345.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox345.Style.Font.Name = "Times New Roman"
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.StyleName = ""
        Me.TextBox345.Value = "= Format(""{0:0.00}"",Fields.Total_RLE_N1)"
        '
        'Panel20
        '
        Me.Panel20.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351})
        Me.Panel20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.132791519165039R))
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox346
        '
        Me.TextBox346.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox346.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox346.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox346.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox346.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox346.Style.Font.Name = "Times New Roman"
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.StyleName = ""
        Me.TextBox346.Value = " "
        '
        'TextBox347
        '
        Me.TextBox347.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox347.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox347.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox347.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox347.Style.Font.Bold = False
        Me.TextBox347.Style.Font.Italic = False
        Me.TextBox347.Style.Font.Name = "Times New Roman"
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.StyleName = ""
        Me.TextBox347.Value = " "
        '
        'TextBox348
        '
        Me.TextBox348.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox348.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox348.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox348.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox348.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox348.Style.Font.Name = "Times New Roman"
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.StyleName = ""
        Me.TextBox348.Value = " "
        '
        'TextBox349
        '
        Me.TextBox349.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox349.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox349.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox349.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox349.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox349.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox349.Style.Font.Name = "Times New Roman"
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox349.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.StyleName = ""
        Me.TextBox349.Value = "= Format(""{0:0.00}"",Fields.Total_SA_RLE_N)"
        '
        'TextBox350
        '
        Me.TextBox350.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox350.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox350.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox350.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox350.Style.Font.Name = "Times New Roman"
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.StyleName = ""
        Me.TextBox350.TextWrap = True
        Me.TextBox350.Value = " "
        '
        'TextBox351
        '
        Me.TextBox351.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox351.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox351.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox351.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox351.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox351.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox351.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox351.Style.Font.Name = "Times New Roman"
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.StyleName = ""
        Me.TextBox351.Value = "= Format(""{0:0.00}"",Fields.Total_SA_RLE_N1)"
        '
        'Panel21
        '
        Me.Panel21.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox357})
        Me.Panel21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.632791519165039R))
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox352
        '
        Me.TextBox352.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox352.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox352.Style.Font.Name = "Times New Roman"
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.StyleName = ""
        Me.TextBox352.Value = " "
        '
        'TextBox353
        '
        Me.TextBox353.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox353.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox353.Style.Font.Bold = True
        Me.TextBox353.Style.Font.Italic = False
        Me.TextBox353.Style.Font.Name = "Times New Roman"
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox353.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.StyleName = ""
        Me.TextBox353.Value = "Proveitos e ganhos"
        '
        'TextBox354
        '
        Me.TextBox354.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox354.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox354.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox354.Style.Font.Name = "Times New Roman"
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.StyleName = ""
        Me.TextBox354.Value = " "
        '
        'TextBox355
        '
        Me.TextBox355.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox355.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox355.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox355.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox355.Style.Font.Name = "Times New Roman"
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.StyleName = ""
        Me.TextBox355.Value = " "
        '
        'TextBox356
        '
        Me.TextBox356.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox356.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox356.Style.Font.Name = "Times New Roman"
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.StyleName = ""
        Me.TextBox356.TextWrap = True
        Me.TextBox356.Value = " "
        '
        'TextBox357
        '
        Me.TextBox357.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox357.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox357.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox357.Style.Font.Name = "Times New Roman"
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.StyleName = ""
        Me.TextBox357.Value = " "
        '
        'Panel22
        '
        Me.Panel22.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363})
        Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.132791519165039R))
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox358
        '
        Me.TextBox358.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox358.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox358.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox358.Style.Font.Name = "Times New Roman"
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox358.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.StyleName = ""
        Me.TextBox358.Value = "71"
        '
        'TextBox359
        '
        Me.TextBox359.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox359.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox359.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox359.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox359.Style.Font.Bold = False
        Me.TextBox359.Style.Font.Italic = False
        Me.TextBox359.Style.Font.Name = "Times New Roman"
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox359.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox359.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.StyleName = ""
        Me.TextBox359.Value = "Vendas e prestações de serviços:"
        '
        'TextBox360
        '
        Me.TextBox360.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox360.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox360.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox360.Style.Font.Name = "Times New Roman"
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.StyleName = ""
        Me.TextBox360.Value = " "
        '
        'TextBox361
        '
        Me.TextBox361.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox361.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox361.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox361.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox361.Style.Font.Name = "Times New Roman"
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox361.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.StyleName = ""
        Me.TextBox361.Value = " "
        '
        'TextBox362
        '
        Me.TextBox362.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox362.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox362.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox362.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox362.Style.Font.Name = "Times New Roman"
        Me.TextBox362.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox362.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox362.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox362.StyleName = ""
        Me.TextBox362.TextWrap = True
        Me.TextBox362.Value = " "
        '
        'TextBox363
        '
        Me.TextBox363.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox363.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox363.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox363.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox363.Style.Font.Name = "Times New Roman"
        Me.TextBox363.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox363.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox363.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox363.StyleName = ""
        Me.TextBox363.Value = " "
        '
        '_711_NaoTemValores
        '
        _711_NaoTemValores.Filters.Add(New Telerik.Reporting.Filter("=Fields._711_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "=True"))
        _711_NaoTemValores.Style.Visible = False
        Me.Panel23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {_711_NaoTemValores})
        Me.Panel23.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox369})
        Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.632791519165039R))
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox364
        '
        Me.TextBox364.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox364.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox364.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox364.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox364.Style.Font.Name = "Times New Roman"
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox364.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.StyleName = ""
        Me.TextBox364.Value = "711"
        '
        'TextBox365
        '
        Me.TextBox365.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox365.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox365.Style.Font.Bold = False
        Me.TextBox365.Style.Font.Italic = False
        Me.TextBox365.Style.Font.Name = "Times New Roman"
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox365.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.StyleName = ""
        Me.TextBox365.Value = "Vendas.............................................................................................................."
        '
        'TextBox366
        '
        Me.TextBox366.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox366.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox366.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox366.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox366.Style.Font.Name = "Times New Roman"
        Me.TextBox366.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox366.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox366.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox366.StyleName = ""
        Me.TextBox366.Value = "= Format(""{0:0.00}"",Fields._711_Vendas_N)"
        '
        'TextBox367
        '
        Me.TextBox367.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox367.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox367.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox367.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox367.Style.Font.Name = "Times New Roman"
        Me.TextBox367.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox367.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox367.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox367.StyleName = ""
        Me.TextBox367.Value = " "
        '
        'TextBox368
        '
        Me.TextBox368.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox368.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox368.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox368.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox368.Style.Font.Name = "Times New Roman"
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox368.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.StyleName = ""
        Me.TextBox368.TextWrap = True
        Me.TextBox368.Value = "= Format(""{0:0.00}"",Fields._711_Vendas_N1)"
        '
        'TextBox369
        '
        Me.TextBox369.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox369.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox369.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox369.Style.Font.Name = "Times New Roman"
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.StyleName = ""
        Me.TextBox369.Value = " "
        '
        '_712_NaoTemValores
        '
        _712_NaoTemValores.Filters.Add(New Telerik.Reporting.Filter("=Fields._712_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "=True"))
        _712_NaoTemValores.Style.Visible = False
        Me.Panel24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {_712_NaoTemValores})
        Me.Panel24.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel24.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox370, Me.TextBox371, Me.TextBox372, Me.TextBox373, Me.TextBox374, Me.TextBox375})
        Me.Panel24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(13.132791519165039R))
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox370
        '
        Me.TextBox370.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox370.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox370.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox370.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox370.Style.Font.Name = "Times New Roman"
        Me.TextBox370.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox370.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox370.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox370.StyleName = ""
        Me.TextBox370.Value = "712"
        '
        'TextBox371
        '
        Me.TextBox371.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox371.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox371.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox371.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox371.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox371.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.TextBox371.Style.Font.Bold = False
        Me.TextBox371.Style.Font.Italic = False
        Me.TextBox371.Style.Font.Name = "Times New Roman"
        Me.TextBox371.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox371.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox371.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox371.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox371.StyleName = ""
        Me.TextBox371.Value = "Prestações de serviços......................................................................................."
        '
        'TextBox372
        '
        Me.TextBox372.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox372.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox372.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox372.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox372.Style.Font.Name = "Times New Roman"
        Me.TextBox372.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox372.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox372.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox372.StyleName = ""
        Me.TextBox372.Value = "= Format(""{0:0.00}"",Fields._712_PrestacoesServicos_N)"
        '
        'TextBox373
        '
        Me.TextBox373.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox373.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.624994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox373.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox373.Style.Font.Name = "Times New Roman"
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox373.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.StyleName = ""
        Me.TextBox373.Value = "= Format(""{0:0.00}"",Fields.Total_712_N)"
        '
        'TextBox374
        '
        Me.TextBox374.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox374.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.749994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox374.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox374.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox374.Style.Font.Name = "Times New Roman"
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox374.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.StyleName = ""
        Me.TextBox374.TextWrap = True
        Me.TextBox374.Value = "= Format(""{0:0.00}"",Fields._712_PrestacoesServicos_N1)"
        '
        'TextBox375
        '
        Me.TextBox375.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox375.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.124999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox375.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox375.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox375.Style.Font.Name = "Times New Roman"
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox375.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox375.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    End Sub
End Class
End Namespace
