Namespace POCE34
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox42, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = " "
        CType(Me.Panel9, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Top
        CType(Me.Panel9, Telerik.Reporting.ReportItemBase).Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.TextBox44, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65})
        CType(Me.Panel9, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6578712463378906R))
        CType(Me.Panel9, Telerik.Reporting.ReportItemBase).Name = "Panel9"
        CType(Me.Panel9, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox43, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox43, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Name = "TextBox43"
        CType(Me.TextBox43, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6767306327819824R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(25.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        CType(Me.TextBox43, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Médio/longo prazo......................."
        CType(Me.TextBox44, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox44, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6767306327819824R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Name = "TextBox44"
        CType(Me.TextBox44, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5032687187194824R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox44, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro)"
        CType(Me.TextBox53, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox53, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1799993515014648R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Name = "TextBox53"
        CType(Me.TextBox53, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox53, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Constituica" &
    "o)"
        CType(Me.TextBox54, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox54, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6810455322265625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Name = "TextBox54"
        CType(Me.TextBox54, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox54, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao" &
    ")"
        CType(Me.TextBox55, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox55, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1820917129516602R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Name = "TextBox55"
        CType(Me.TextBox55, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox55, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao" &
    ")"
        CType(Me.TextBox56, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox56, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.683137893676758R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Name = "TextBox56"
        CType(Me.TextBox56, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox56, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Outros)"
        CType(Me.TextBox57, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox57, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.184184074401855R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Name = "TextBox57"
        CType(Me.TextBox57, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4960142374038696R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox57, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Total)"
        CType(Me.TextBox58, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox58, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.680198669433594R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Name = "TextBox58"
        CType(Me.TextBox58, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001595973968506R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox58, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amort" &
    "izacoes)"
        CType(Me.TextBox59, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox59, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.681794166564941R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Name = "TextBox59"
        CType(Me.TextBox59, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4992073774337769R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox59, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conve" &
    "rsao)"
        CType(Me.TextBox60, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox60, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.181001663208008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Name = "TextBox60"
        CType(Me.TextBox60, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox60, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros" &
    ")"
        CType(Me.TextBox61, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox61, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.682046890258789R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Name = "TextBox61"
        CType(Me.TextBox61, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9969072341918945R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox61, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Total)"
        CType(Me.TextBox62, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox62, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.678955078125R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Name = "TextBox62"
        CType(Me.TextBox62, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001394510269165R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox62, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_Divida_31Dezembro" &
    ")"
        CType(Me.TextBox63, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox63, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.680349349975586R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Name = "TextBox63"
        CType(Me.TextBox63, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9990044832229614R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox63, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosAte3" &
    "1Dezembro)"
        CType(Me.TextBox64, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox64, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.679353713989258R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Name = "TextBox64"
        CType(Me.TextBox64, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001392364501953R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox64, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosEPago" &
    "sAte31Dezembro)"
        CType(Me.TextBox65, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox65, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.68074607849121R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Name = "TextBox65"
        CType(Me.TextBox65, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998571872711182R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox65, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "= Format(""{0:0.00}"",Fields.DividaTitulada_Externa_MedioLongoPrazo_JurosVincendos)"
        CType(Me.Panel6, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Top
        CType(Me.Panel6, Telerik.Reporting.ReportItemBase).Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336})
        CType(Me.Panel6, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.162084579467773R))
        CType(Me.Panel6, Telerik.Reporting.ReportItemBase).Name = "Panel6"
        CType(Me.Panel6, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox322, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox322, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Name = "TextBox322"
        CType(Me.TextBox322, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6767311096191406R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.Font.Italic = True
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox322, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.Value = "Subtotal............"
        CType(Me.TextBox323, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox323, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6767311096191406R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Name = "TextBox323"
        CType(Me.TextBox323, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5032690763473511R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox323, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.Value = "= Format(""{0:0.00}"",Fields.SubtotalDivida_1Janeiro)"
        CType(Me.TextBox324, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox324, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.179999828338623R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Name = "TextBox324"
        CType(Me.TextBox324, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox324, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "= Format(""{0:0.00}"",Fields.SubtotalAumentos_Constituicao)"
        CType(Me.TextBox325, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox325, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6810460090637207R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Name = "TextBox325"
        CType(Me.TextBox325, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox325, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "= Format(""{0:0.00}"",Fields.SubtotalAumentos_Conversao)"
        CType(Me.TextBox326, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox326, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1820926666259766R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Name = "TextBox326"
        CType(Me.TextBox326, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox326, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.Value = "= Format(""{0:0.00}"",Fields.SubtotalAumentos_Assuncao)"
        CType(Me.TextBox327, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox327, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.683138847351074R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Name = "TextBox327"
        CType(Me.TextBox327, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox327, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.Value = "= Format(""{0:0.00}"",Fields.SubtotalAumentos_Outros)"
        CType(Me.TextBox328, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox328, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.184185028076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Name = "TextBox328"
        CType(Me.TextBox328, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4960125684738159R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox328, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "= Format(""{0:0.00}"",Fields.SubtotalAumentos_Total)"
        CType(Me.TextBox329, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox329, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.680197715759277R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Name = "TextBox329"
        CType(Me.TextBox329, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001595973968506R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox329, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "= Format(""{0:0.00}"",Fields.SubtotalDiminuicoes_Amortizacoes)"
        CType(Me.TextBox330, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox330, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.681793212890625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Name = "TextBox330"
        CType(Me.TextBox330, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox330, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.Value = "= Format(""{0:0.00}"",Fields.SubtotalDiminuicoes_Conversao)"
        CType(Me.TextBox331, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox331, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.182840347290039R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Name = "TextBox331"
        CType(Me.TextBox331, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox331, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "= Format(""{0:0.00}"",Fields.SubtotalDiminuicoes_Outros)"
        CType(Me.TextBox332, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox332, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.683885574340820R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Name = "TextBox332"
        CType(Me.TextBox332, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9959179162979126R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox332, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= Format(""{0:0.00}"",Fields.SubtotalDiminuicoes_Total)"
        CType(Me.TextBox333, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox333, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.679803848266602R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Name = "TextBox333"
        CType(Me.TextBox333, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001394510269165R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        CType(Me.TextBox333, Telerik.Reporting.ReportItemBase).Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "= Format(""{0:0.00}"",Fields.SubtotalDivida31Dezembro)"
        CType(Me.TextBox334, Telerik.Reporting.ReportItem).Docking = Telerik.Reporting.DockingStyle.Left
        CType(Me.TextBox334, Telerik.Reporting.ReportItem).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.681198120117188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Name = "TextBox334"
        CType(Me.TextBox334, Telerik.Reporting.ReportItem).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9981566667556763R), Telerik.Reporting.Drawing.Unit.Cm(0.50421321392059326R))
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        CType(Me.TextBox334, Telerik.Reporting.ReportItemBase).Style.Font.Name = "Times New Roman"
    End Sub
End Class
End Namespace
