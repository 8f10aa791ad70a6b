Namespace POCE34
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart9()
        Me.TextBox141.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Font.Name = "Times New Roman"
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = " "
        '
        'Panel15
        '
        Me.Panel15.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(8.6915769577026367R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        '
        'TextBox142
        '
        Me.TextBox142.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6767306327819824R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Font.Name = "Times New Roman"
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox142.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(25.0R)
        Me.TextBox142.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "Médio/longo prazo......................."
        '
        'TextBox143
        '
        Me.TextBox143.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6767306327819824R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5032687187194824R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox143.Style.Font.Name = "Times New Roman"
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox143.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox143.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Divida_1Janeir" & "o)"
        '
        'TextBox144
        '
        Me.TextBox144.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.179999351501465R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Font.Name = "Times New Roman"
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox144.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Const" & "ituicao)"
        '
        'TextBox145
        '
        Me.TextBox145.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6810455322265625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox145.Style.Font.Name = "Times New Roman"
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox145.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox145.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Conver" & "sao)"
        '
        'TextBox146
        '
        Me.TextBox146.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.18209171295166R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Font.Name = "Times New Roman"
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox146.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox146.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Assun" & "cao)"
        '
        'TextBox147
        '
        Me.TextBox147.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.683137893676758R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox147.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox147.Style.Font.Name = "Times New Roman"
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox147.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox147.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Outro" & "s)"
        '
        'TextBox148
        '
        Me.TextBox148.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.184184074401855R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4960142374038696R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox148.Style.Font.Name = "Times New Roman"
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox148.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Total" & ")"
        '
        'TextBox149
        '
        Me.TextBox149.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.680198669433594R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001595973968506R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox149.Style.Font.Name = "Times New Roman"
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Am" & "ortizacoes)"
        '
        'TextBox150
        '
        Me.TextBox150.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.681794166564941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4992073774337769R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Font.Name = "Times New Roman"
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox150.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox150.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Con" & "versao)"
        '
        'TextBox151
        '
        Me.TextBox151.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.181001663208008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Font.Name = "Times New Roman"
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox151.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Out" & "ros)"
        '
        'TextBox152
        '
        Me.TextBox152.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.68204689025879R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9969072341918945R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Font.Name = "Times New Roman"
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Tot" & "al)"
        '
        'TextBox153
        '
        Me.TextBox153.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.678955078125R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001394510269165R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox153.Style.Font.Name = "Times New Roman"
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox153.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_Divida_31Dezem" & "bro)"
        '
        'TextBox154
        '
        Me.TextBox154.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.680349349975586R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9990044832229614R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox154.Style.Font.Name = "Times New Roman"
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox154.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosA" & "te31Dezembro)"
        '
        'TextBox155
        '
        Me.TextBox155.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.679353713989258R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0013923645019531R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.Font.Name = "Times New Roman"
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox155.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox155.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosEP" & "agosAte31Dezembro)"
        '
        'TextBox156
        '
        Me.TextBox156.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.68074607849121R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998571872711182R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox156.Style.Font.Name = "Times New Roman"
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox156.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "= Format(""{0:0.00}"",Fields.DividaNTitulada_Externa_MedioLongoPrazo_JurosVincendos" & ")"
        '
        'Panel16
        '
        Me.Panel16.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.1957902908325195R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        '
        'TextBox157
        '
        Me.TextBox157.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.676731109619141R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox157.Style.Font.Italic = True
        Me.TextBox157.Style.Font.Name = "Times New Roman"
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox157.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox157.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "Subtotal............"
        '
        'TextBox158
        '
        Me.TextBox158.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6767311096191406R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.503269076347351R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox158.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox158.Style.Font.Name = "Times New Roman"
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox158.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox158.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Divida_1Janeiro)"
        '
        'TextBox159
        '
        Me.TextBox159.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.179999828338623R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Font.Name = "Times New Roman"
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox159.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Aumentos_Constituicao)"
        '
        'TextBox160
        '
        Me.TextBox160.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.681046009063721R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox160.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.Font.Name = "Times New Roman"
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox160.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox160.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Aumentos_Conversao)"
        '
        'TextBox161
        '
        Me.TextBox161.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.182092666625977R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox161.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.Font.Name = "Times New Roman"
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox161.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox161.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Aumentos_Assuncao)"
        '
        'TextBox162
        '
        Me.TextBox162.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.683138847351074R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox162.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox162.Style.Font.Name = "Times New Roman"
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox162.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Aumentos_Outros)"
        '
        'TextBox163
        '
        Me.TextBox163.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.184185028076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4960125684738159R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox163.Style.Font.Name = "Times New Roman"
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox163.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Aumentos_Total)"
        '
        'TextBox164
        '
        Me.TextBox164.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.680197715759277R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001595973968506R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox164.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox164.Style.Font.Name = "Times New Roman"
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox164.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Diminuicoes_Amortizacoes)"
        '
        'TextBox165
        '
        Me.TextBox165.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.681793212890625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox165.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox165.Style.Font.Name = "Times New Roman"
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox165.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Diminuicoes_Conversao)"
        '
        'TextBox166
        '
        Me.TextBox166.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.18284034729004R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox166.Style.Font.Name = "Times New Roman"
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox166.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox166.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Diminuicoes_Outros)"
        '
        'TextBox167
        '
        Me.TextBox167.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.68388557434082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9959179162979126R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.Font.Name = "Times New Roman"
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox167.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Diminuicoes_Total)"
        '
        'TextBox168
        '
        Me.TextBox168.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.6798038482666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001394510269165R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox168.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox168.Style.Font.Name = "Times New Roman"
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox168.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Format(""{0:0.00}"",Fields.Subtotal2Divida31Dezembro)"
        '
        'TextBox169
        '
        Me.TextBox169.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.681198120117188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9981566667556763R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
