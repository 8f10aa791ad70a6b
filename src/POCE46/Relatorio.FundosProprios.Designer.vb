Namespace POCE46
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        Dim tableGroup14 As New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup6 As New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As New Telerik.Reporting.TableGroup()
        Dim group5 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup7 As New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As New Telerik.Reporting.TableGroup()
        Dim group6 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup8 As New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As New Telerik.Reporting.TableGroup()
        Dim group7 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup9 As New Telerik.Reporting.TableGroup()
        Me.Table13.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R)))
        Me.Table13.Body.SetCellContent(0, 0, Me.TextBox228)
        Me.Table13.Body.SetCellContent(0, 1, Me.TextBox229)
        Me.Table13.Body.SetCellContent(0, 2, Me.TextBox161)
        tableGroup14.Name = "tableGroup3"
        tableGroup15.Name = "tableGroup4"
        tableGroup16.Name = "group14"
        Me.Table13.ColumnGroups.Add(tableGroup14)
        Me.Table13.ColumnGroups.Add(tableGroup15)
        Me.Table13.ColumnGroups.Add(tableGroup16)
        Me.Table13.DataSource = Nothing
        Me.Table13.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox228, Me.TextBox229, Me.TextBox161})
        Me.Table13.KeepTogether = False
        Me.Table13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table13.Name = "Table13"
        detailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup6.Name = "detailTableGroup1"
        Me.Table13.RowGroups.Add(detailTableGroup6)
        Me.Table13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.981718063354492R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1030468940734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox228.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox228.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox228.Style.Font.Name = "Times New Roman"
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "=Fields.CodigoContas"
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.049999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox229.Style.Font.Name = "Times New Roman"
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "=Fields.Activo"
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8286725282669067R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox161.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox161.Style.Font.Name = "Times New Roman"
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox161.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        Me.groupHeaderSection17.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection17.Name = "groupHeaderSection17"
        Me.groupFooterSection16.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4011714458465576R)
        Me.groupFooterSection16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table12, Me.TextBox222, Me.TextBox224, Me.TextBox225, Me.TextBox227, Me.TextBox160})
        Me.groupFooterSection16.Name = "groupFooterSection16"
        Me.Table12.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_59a88"))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1037352085113525R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8284497261047363R)))
        Me.Table12.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R)))
        Me.Table12.Body.SetCellContent(0, 0, Me.TextBox218)
        Me.Table12.Body.SetCellContent(0, 1, Me.TextBox219)
        Me.Table12.Body.SetCellContent(0, 2, Me.TextBox214)
        tableGroup17.Name = "tableGroup3"
        tableGroup18.Name = "tableGroup4"
        group5.Name = "group14"
        Me.Table12.ColumnGroups.Add(tableGroup17)
        Me.Table12.ColumnGroups.Add(tableGroup18)
        Me.Table12.ColumnGroups.Add(group5)
        Me.Table12.DataSource = Nothing
        Me.Table12.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox218, Me.TextBox219, Me.TextBox214})
        Me.Table12.KeepTogether = False
        Me.Table12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table12.Name = "Table12"
        detailTableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup7.Name = "detailTableGroup1"
        Me.Table12.RowGroups.Add(detailTableGroup7)
        Me.Table12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.9821834564209R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1037352085113525R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox218.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox218.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox218.Style.Font.Name = "Times New Roman"
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "=Fields.CodigoContas"
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.049999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox219.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox219.Style.Font.Name = "Times New Roman"
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "=Fields.Activo"
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8284497261047363R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox214.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox214.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox214.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox214.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox214.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox214.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox214.Style.Font.Name = "Times New Roman"
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox214.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox214.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        Me.TextBox222.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151395797729492R), Telerik.Reporting.Drawing.Unit.Cm(0.4411713778972626R))
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8304545879364014R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox222.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox222.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox222.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox222.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox222.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox222.Style.Font.Name = "Times New Roman"
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox222.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox222.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "= Format(""{0:0.00}"",Fields.TotalFundosProprios_N1)"
        Me.TextBox224.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4411713778972626R))
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R))
        Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox224.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox224.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox224.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox224.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox224.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.Value = " "
        Me.TextBox225.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(0.9040791392326355R))
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.20140552520752R), Telerik.Reporting.Drawing.Unit.Cm(0.49689340591430664R))
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox225.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox225.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox225.Style.Font.Name = "Times New Roman"
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox225.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "Passivo:"
        Me.TextBox227.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151395797729492R), Telerik.Reporting.Drawing.Unit.Cm(0.9013704657554626R))
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8304555416107178R), Telerik.Reporting.Drawing.Unit.Cm(0.4998006820678711R))
        Me.TextBox227.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox227.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox227.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox227.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox227.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox227.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox227.Style.Font.Name = "Times New Roman"
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox227.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox227.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = " "
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.100605010986328R), Telerik.Reporting.Drawing.Unit.Cm(0.4411713778972626R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.050190925598145R), Telerik.Reporting.Drawing.Unit.Cm(0.46270623803138733R))
        Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox160.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox160.Style.Font.Name = "Times New Roman"
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox160.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox160.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(25R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "Total fundos próprios"
        Me.groupHeaderSection16.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection16.Name = "groupHeaderSection16"
        Me.groupFooterSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9309076070785522R)
        Me.groupFooterSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table11, Me.TextBox216, Me.TextBox217, Me.TextBox221})
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.Table11.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_571a577"))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1032800674438477R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8316056728363037R)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R)))
        Me.Table11.Body.SetCellContent(0, 0, Me.TextBox210)
        Me.Table11.Body.SetCellContent(0, 1, Me.TextBox211)
        Me.Table11.Body.SetCellContent(0, 2, Me.TextBox213)
        tableGroup19.Name = "tableGroup3"
        tableGroup20.Name = "tableGroup4"
        group6.Name = "group14"
        Me.Table11.ColumnGroups.Add(tableGroup19)
        Me.Table11.ColumnGroups.Add(tableGroup20)
        Me.Table11.ColumnGroups.Add(group6)
        Me.Table11.DataSource = Nothing
        Me.Table11.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox210, Me.TextBox211, Me.TextBox213})
        Me.Table11.KeepTogether = False
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table11.Name = "Table11"
        detailTableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup8.Name = "detailTableGroup1"
        Me.Table11.RowGroups.Add(detailTableGroup8)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.984886169433594R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1032800674438477R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox210.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox210.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.Font.Name = "Times New Roman"
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "=Fields.CodigoContas"
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox211.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox211.Style.Font.Name = "Times New Roman"
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox211.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "=Fields.Activo"
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8316056728363037R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox213.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox213.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox213.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox213.Style.Font.Name = "Times New Roman"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox213.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        Me.TextBox216.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(0.4461904466152191R))
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.20000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.48471716046333313R))
        Me.TextBox216.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox216.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox216.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox216.Style.Font.Name = "Times New Roman"
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = " "
        Me.TextBox217.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.44547343254089355R))
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.47999998927116394R))
        Me.TextBox217.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox217.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = " "
        Me.TextBox221.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.15134620666504R), Telerik.Reporting.Drawing.Unit.Cm(0.4411703050136566R))
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.830505609512329R), Telerik.Reporting.Drawing.Unit.Cm(0.48973777890205383R))
        Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox221.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox221.Style.Font.Name = "Times New Roman"
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = " "
        Me.groupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6260881423950195R)
        Me.groupFooterSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel70, Me.Table10, Me.Panel22})
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.Panel70.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel70.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox408, Me.TextBox409, Me.TextBox411, Me.TextBox415, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox423})
        Me.Panel70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.003711700439453R), Telerik.Reporting.Drawing.Unit.Cm(3.7000012397766113R))
        Me.Panel70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel70.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox408.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.100200891494751R), Telerik.Reporting.Drawing.Unit.Cm(2.099749803543091R))
        Me.TextBox408.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox408.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox408.Style.Font.Name = "Times New Roman"
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.Value = "Código " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "das contas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POC-Educação"
        Me.TextBox409.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.149993896484375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8318569660186768R), Telerik.Reporting.Drawing.Unit.Cm(0.6999502778053284R))
        Me.TextBox409.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox409.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox409.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox409.Style.Font.Name = "Times New Roman"
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.Value = "Exercícios"
        Me.TextBox411.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.14999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.7001504898071289R))
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8318531513214111R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox411.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox411.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox411.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox411.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox411.Style.Font.Italic = True
        Me.TextBox411.Style.Font.Name = "Times New Roman"
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "{Fields.Ano}"
        Me.TextBox415.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.149995803833008R), Telerik.Reporting.Drawing.Unit.Cm(1.400350570678711R))
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8318556547164917R), Telerik.Reporting.Drawing.Unit.Cm(0.6997981667518616R))
        Me.TextBox415.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox415.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox415.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox415.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox415.Style.Font.Italic = False
        Me.TextBox415.Style.Font.Name = "Times New Roman"
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = " "
        Me.TextBox419.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox419.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R), Telerik.Reporting.Drawing.Unit.Cm(2.1000499725341797R))
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1001007556915283R), Telerik.Reporting.Drawing.Unit.Cm(1.0994521379470825R))
        Me.TextBox419.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox419.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.Font.Italic = False
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.Value = " "
        Me.TextBox420.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.100400924682617R), Telerik.Reporting.Drawing.Unit.Cm(2.6995034217834473R))
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.04980182647705R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.Font.Bold = True
        Me.TextBox420.Style.Font.Name = "Times New Roman"
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "Fundos próprios e passivo"
        Me.TextBox421.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox421.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(3.1997013092041016R))
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.04980182647705R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox421.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox421.Style.Font.Bold = False
        Me.TextBox421.Style.Font.Name = "Times New Roman"
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "Fundos próprios:"
        Me.TextBox423.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox423.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.150400161743164R), Telerik.Reporting.Drawing.Unit.Cm(2.1003503799438477R))
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8314509391784668R), Telerik.Reporting.Drawing.Unit.Cm(1.5993504524230957R))
        Me.TextBox423.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox423.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox423.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox423.Style.Font.Italic = False
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = " "
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_51a56"))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1065757274627686R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8314300775527954R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R)))
        Me.Table10.Body.SetCellContent(0, 0, Me.TextBox203)
        Me.Table10.Body.SetCellContent(0, 1, Me.TextBox205)
        Me.Table10.Body.SetCellContent(0, 2, Me.TextBox209)
        tableGroup21.Name = "tableGroup3"
        tableGroup22.Name = "tableGroup4"
        group7.Name = "group14"
        Me.Table10.ColumnGroups.Add(tableGroup21)
        Me.Table10.ColumnGroups.Add(tableGroup22)
        Me.Table10.ColumnGroups.Add(group7)
        Me.Table10.DataSource = Nothing
        Me.Table10.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox203, Me.TextBox205, Me.TextBox209})
        Me.Table10.KeepTogether = False
        Me.Table10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.700200319290161R))
        Me.Table10.Name = "Table10"
        detailTableGroup9.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup9.Name = "detailTableGroup1"
        Me.Table10.RowGroups.Add(detailTableGroup9)
        Me.Table10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.988006591796875R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1065757274627686R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox203.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox203.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Font.Name = "Times New Roman"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "=Fields.CodigoContas"
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox205.Style.Font.Name = "Times New Roman"
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Value = "=Fields.Activo"
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8314300775527954R), Telerik.Reporting.Drawing.Unit.Cm(0.4399999976158142R))
        Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
    End Sub

End Class
End Namespace
