Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        CType(Me.TextBox403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox403
        '
        Me.TextBox403.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox403.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox403.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox403.Style.Font.Name = "Times New Roman"
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.StyleName = ""
        Me.TextBox403.Value = " "
        '
        'TextBox404
        '
        Me.TextBox404.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox404.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox404.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox404.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox404.Style.Font.Name = "Times New Roman"
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox404.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox404.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox404.StyleName = ""
        Me.TextBox404.TextWrap = True
        Me.TextBox404.Value = "= Format(""{0:0.00}"",Fields._741_Transferencias_Tesouro_N1)"
        '
        'TextBox405
        '
        Me.TextBox405.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox405.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox405.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox405.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox405.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox405.Style.Font.Name = "Times New Roman"
        Me.TextBox405.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox405.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox405.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox405.StyleName = ""
        Me.TextBox405.Value = " "
        '
        'Panel30
        '
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= Fields._742_743_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule31.Style.Visible = False
        Me.Panel30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule31})
        Me.Panel30.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel30.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox406, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411})
        Me.Panel30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(16.63279151916504!))
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        '
        'TextBox406
        '
        Me.TextBox406.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox406.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox406.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox406.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox406.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox406.Style.Font.Name = "Times New Roman"
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox406.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox406.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox406.StyleName = ""
        Me.TextBox406.Value = "742 e 743"
        '
        'TextBox407
        '
        Me.TextBox407.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox407.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9999961853027344!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox407.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox407.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox407.Style.Font.Bold = False
        Me.TextBox407.Style.Font.Italic = False
        Me.TextBox407.Style.Font.Name = "Times New Roman"
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox407.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox407.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.StyleName = ""
        Me.TextBox407.Value = "Outras..............................................................................................................."
        '
        'TextBox408
        '
        Me.TextBox408.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox408.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox408.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox408.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox408.Style.Font.Name = "Times New Roman"
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.StyleName = ""
        Me.TextBox408.Value = "= Format(""{0:0.00}"",Fields._742_743_Outras_N)"
        '
        'TextBox409
        '
        Me.TextBox409.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox409.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox409.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox409.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox409.Style.Font.Name = "Times New Roman"
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.StyleName = ""
        Me.TextBox409.Value = " "
        '
        'TextBox410
        '
        Me.TextBox410.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox410.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox410.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox410.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox410.Style.Font.Name = "Times New Roman"
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.StyleName = ""
        Me.TextBox410.TextWrap = True
        Me.TextBox410.Value = "= Format(""{0:0.00}"",Fields._742_743_Outras_N1)"
        '
        'TextBox411
        '
        Me.TextBox411.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox411.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox411.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox411.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox411.Style.Font.Name = "Times New Roman"
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.StyleName = ""
        Me.TextBox411.Value = " "
        '
        'Panel31
        '
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= Fields._76_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule32.Style.Visible = False
        Me.Panel31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32})
        Me.Panel31.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel31.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417})
        Me.Panel31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(17.13279151916504!))
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        '
        'TextBox412
        '
        Me.TextBox412.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox412.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox412.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox412.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox412.Style.Font.Name = "Times New Roman"
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.StyleName = ""
        Me.TextBox412.Value = "76"
        '
        'TextBox413
        '
        Me.TextBox413.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox413.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9999961853027344!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox413.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox413.Style.Font.Bold = False
        Me.TextBox413.Style.Font.Italic = False
        Me.TextBox413.Style.Font.Name = "Times New Roman"
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox413.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.StyleName = ""
        Me.TextBox413.Value = "Outros proveitos e ganhos operacionais..........................................................."
        '
        'TextBox414
        '
        Me.TextBox414.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox414.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox414.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox414.Style.Font.Name = "Times New Roman"
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.StyleName = ""
        Me.TextBox414.Value = "= Format(""{0:0.00}"",Fields._76_OutrosProveitosGanhosOperacionais_N)"
        '
        'TextBox415
        '
        Me.TextBox415.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox415.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox415.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox415.Style.Font.Name = "Times New Roman"
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox415.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.StyleName = ""
        Me.TextBox415.Value = "= Format(""{0:0.00}"",Fields.Total_76_N)"
        '
        'TextBox416
        '
        Me.TextBox416.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox416.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox416.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox416.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox416.Style.Font.Name = "Times New Roman"
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox416.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.StyleName = ""
        Me.TextBox416.TextWrap = True
        Me.TextBox416.Value = "= Format(""{0:0.00}"",Fields._76_OutrosProveitosGanhosOperacionais_N1)"
        '
        'TextBox417
        '
        Me.TextBox417.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox417.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox417.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox417.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox417.Style.Font.Name = "Times New Roman"
        Me.TextBox417.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox417.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox417.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox417.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox417.StyleName = ""
        Me.TextBox417.Value = "= Format(""{0:0.00}"",Fields.Total_76_N1)"
        '
        'Panel32
        '
        Me.Panel32.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel32.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox422, Me.TextBox423})
        Me.Panel32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(17.63279151916504!))
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        '
        'TextBox418
        '
        Me.TextBox418.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox418.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox418.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox418.Style.Font.Name = "Times New Roman"
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.StyleName = ""
        Me.TextBox418.Value = " "
        '
        'TextBox419
        '
        Me.TextBox419.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox419.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9999961853027344!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox419.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox419.Style.Font.Bold = False
        Me.TextBox419.Style.Font.Italic = True
        Me.TextBox419.Style.Font.Name = "Times New Roman"
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox419.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(100.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.StyleName = ""
        Me.TextBox419.Value = "(B)....................................................................."
        '
        'TextBox420
        '
        Me.TextBox420.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox420.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox420.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox420.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox420.Style.Font.Name = "Times New Roman"
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.StyleName = ""
        Me.TextBox420.Value = " "
        '
        'TextBox421
        '
        Me.TextBox421.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox421.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox421.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox421.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox421.Style.Font.Name = "Times New Roman"
        Me.TextBox421.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox421.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.StyleName = ""
        Me.TextBox421.Value = "= Format(""{0:0.00}"",Fields.Total_B_N)"
        '
        'TextBox422
        '
        Me.TextBox422.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox422.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox422.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox422.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox422.Style.Font.Name = "Times New Roman"
        Me.TextBox422.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox422.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox422.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox422.StyleName = ""
        Me.TextBox422.TextWrap = True
        Me.TextBox422.Value = "  "
        '
        'TextBox423
        '
        Me.TextBox423.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox423.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox423.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox423.Style.Font.Name = "Times New Roman"
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox423.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.StyleName = ""
        Me.TextBox423.Value = "= Format(""{0:0.00}"",Fields.Total_B_N1)"
        '
        'Panel33
        '
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= Fields._78Proveitos_NaoTemValores", Telerik.Reporting.FilterOperator.Equal, "true"))
        FormattingRule33.Style.Visible = False
        Me.Panel33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule33})
        Me.Panel33.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel33.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429})
        Me.Panel33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(18.13279151916504!))
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        '
        'TextBox424
        '
        Me.TextBox424.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox424.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox424.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox424.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox424.Style.Font.Name = "Times New Roman"
        Me.TextBox424.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox424.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox424.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox424.StyleName = ""
        Me.TextBox424.Value = "78"
        '
        'TextBox425
        '
        Me.TextBox425.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox425.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9999961853027344!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox425.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox425.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox425.Style.Font.Bold = False
        Me.TextBox425.Style.Font.Italic = False
        Me.TextBox425.Style.Font.Name = "Times New Roman"
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox425.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox425.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.StyleName = ""
        Me.TextBox425.Value = "Proveitos e ganhos financeiros........................................................................."
        '
        'TextBox426
        '
        Me.TextBox426.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox426.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox426.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox426.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox426.Style.Font.Name = "Times New Roman"
        Me.TextBox426.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox426.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox426.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox426.StyleName = ""
        Me.TextBox426.Value = " "
        '
        'TextBox427
        '
        Me.TextBox427.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox427.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox427.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox427.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox427.Style.Font.Name = "Times New Roman"
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox427.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox427.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.StyleName = ""
        Me.TextBox427.Value = "= Format(""{0:0.00}"",Fields._78_ProveitosGanhosFinanceiros_N)"
        '
        'TextBox428
        '
        Me.TextBox428.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox428.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox428.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox428.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox428.Style.Font.Name = "Times New Roman"
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox428.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.StyleName = ""
        Me.TextBox428.TextWrap = True
        Me.TextBox428.Value = " "
        '
        'TextBox429
        '
        Me.TextBox429.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox429.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.87499237060547!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox429.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox429.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox429.Style.Font.Name = "Times New Roman"
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox429.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox429.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.StyleName = ""
        Me.TextBox429.Value = "= Format(""{0:0.00}"",Fields._78_ProveitosGanhosFinanceiros_N1)"
        '
        'Panel34
        '
        Me.Panel34.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435})
        Me.Panel34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(18.63279151916504!))
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        '
        'TextBox430
        '
        Me.TextBox430.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox430.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox430.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox430.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox430.Style.Font.Name = "Times New Roman"
        Me.TextBox430.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox430.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox430.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox430.StyleName = ""
        Me.TextBox430.Value = " "
        '
        'TextBox431
        '
        Me.TextBox431.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox431.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4999985694885254!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9999961853027344!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox431.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox431.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox431.Style.Font.Bold = False
        Me.TextBox431.Style.Font.Italic = True
        Me.TextBox431.Style.Font.Name = "Times New Roman"
        Me.TextBox431.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox431.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(100.0R)
        Me.TextBox431.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox431.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox431.StyleName = ""
        Me.TextBox431.Value = "(D)....................................................................."
        '
        'TextBox432
        '
        Me.TextBox432.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox432.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox432.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox432.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox432.Style.Font.Name = "Times New Roman"
        Me.TextBox432.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox432.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox432.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox432.StyleName = ""
        Me.TextBox432.Value = " "
        '
        'TextBox433
        '
        Me.TextBox433.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox433.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.6249942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox433.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox433.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox433.Style.Font.Name = "Times New Roman"
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox433.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox433.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.StyleName = ""
        Me.TextBox433.Value = "= Format(""{0:0.00}"",Fields.Total_D_N)"
        '
        'TextBox434
        '
        Me.TextBox434.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox434.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7499942779541!), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1249995231628418!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox434.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox434.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox434.Style.Font.Name = "Times New Roman"
        CType(Me.TextBox403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox412, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox422, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox424, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox427, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
