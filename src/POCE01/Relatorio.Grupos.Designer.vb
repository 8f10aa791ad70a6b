Namespace POCE01
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
    Private Sub InitializeComponentPart11()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group8 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group10 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group12 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group13 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group14 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group15 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group16 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group17 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9464548826217651R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.599999904632568R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox3.Value = "Impresso em: {Now()}"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.0000009536743164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.05677517130970955R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(12.983308792114258R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.8896775841712952R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        '
        'groupHeaderSection11
        '
        Me.groupHeaderSection11.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection11.Name = "groupHeaderSection11"
        '
        'groupFooterSection11
        '
        Me.groupFooterSection11.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection11.Name = "groupFooterSection11"
        '
        'groupHeaderSection12
        '
        Me.groupHeaderSection12.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection12.Name = "groupHeaderSection12"
        '
        'groupFooterSection12
        '
        Me.groupFooterSection12.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection12.Name = "groupFooterSection12"
        '
        'groupHeaderSection13
        '
        Me.groupHeaderSection13.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection13.Name = "groupHeaderSection13"
        '
        'groupFooterSection13
        '
        Me.groupFooterSection13.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection13.Name = "groupFooterSection13"
        '
        'groupHeaderSection14
        '
        Me.groupHeaderSection14.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection14.Name = "groupHeaderSection14"
        '
        'groupFooterSection14
        '
        Me.groupFooterSection14.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection14.Name = "groupFooterSection14"
        '
        'groupHeaderSection15
        '
        Me.groupHeaderSection15.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupHeaderSection15.Name = "groupHeaderSection15"
        '
        'groupFooterSection15
        '
        Me.groupFooterSection15.Height = New Telerik.Reporting.Drawing.Unit(2.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.groupFooterSection15.Name = "groupFooterSection15"
        '
        'TextBox50
        '
        Me.TextBox50.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.99999713897705R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.00000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox50.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = " "
        '
        'TextBox49
        '
        Me.TextBox49.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999988079071045R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox49.Style.Font.Name = "Times New Roman"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "=Fields.SomaB"
        '
        'TextBox48
        '
        Me.TextBox48.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999988079071045R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox48.Style.Font.Name = "Times New Roman"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "=Fields.SomaK"
        '
        'TextBox47
        '
        Me.TextBox47.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999988079071045R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox47.Style.Font.Name = "Times New Roman"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "=Fields.SomaR"
        '
        'TextBox46
        '
        Me.TextBox46.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(17.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999988079071045R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox46.Style.Font.Name = "Times New Roman"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "=Fields.SomaB1"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox45.Style.Font.Name = "Times New Roman"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "=Fields.Exercicios_N1_AL"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox44.Style.Font.Name = "Times New Roman"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "=Fields.Exercicios_N_AL"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.499999761581421R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox43.Style.Font.Name = "Times New Roman"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "=Fields.Exercicios_N_AP"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox42.Style.Font.Name = "Times New Roman"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.Exercicios_N_AB"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.00000286102295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox41.Style.Font.Name = "Times New Roman"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "=Fields.Activo"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Name = "Times New Roman"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "=Fields.CodigoContas"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection20
        group1.GroupHeader = Me.groupHeaderSection20
        group1.Name = "group19"
        group3.GroupFooter = Me.groupFooterSection19
        group3.GroupHeader = Me.groupHeaderSection19
        group3.Name = "group18"
        group4.GroupFooter = Me.groupFooterSection18
        group4.GroupHeader = Me.groupHeaderSection18
        group4.Name = "group17"
        group5.GroupFooter = Me.groupFooterSection17
        group5.GroupHeader = Me.groupHeaderSection17
        group5.Name = "group16"
        group6.GroupFooter = Me.groupFooterSection16
        group6.GroupHeader = Me.groupHeaderSection16
        group6.Name = "group15"
        group7.GroupFooter = Me.groupFooterSection9
        group7.GroupHeader = Me.groupHeaderSection9
        group7.Name = "group12"
        group8.GroupFooter = Me.groupFooterSection8
        group8.GroupHeader = Me.groupHeaderSection8
        group8.Name = "group11"
        group9.GroupFooter = Me.groupFooterSection7
        group9.GroupHeader = Me.groupHeaderSection7
        group9.Name = "group10"
        group10.GroupFooter = Me.groupFooterSection6
        group10.GroupHeader = Me.groupHeaderSection6
        group10.Name = "group9"
        group11.GroupFooter = Me.groupFooterSection5
        group11.GroupHeader = Me.groupHeaderSection5
        group11.Name = "group8"
        group12.GroupFooter = Me.groupFooterSection10
        group12.GroupHeader = Me.groupHeaderSection10
        group12.Name = "group13"
        group13.GroupFooter = Me.groupFooterSection
        group13.GroupHeader = Me.groupHeaderSection
        group13.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group13.Name = "group"
        group14.GroupFooter = Me.groupFooterSection1
        group14.GroupHeader = Me.groupHeaderSection1
        group14.Name = "group4"
        group15.GroupFooter = Me.groupFooterSection2
        group15.GroupHeader = Me.groupHeaderSection2
        group15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group15.Name = "group5"
        group16.GroupFooter = Me.groupFooterSection3
        group16.GroupHeader = Me.groupHeaderSection3
        group16.Name = "group6"
        group17.GroupFooter = Me.groupFooterSection4
        group17.GroupHeader = Me.groupHeaderSection4
        group17.Name = "group7"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group3, group4, group5, group6, group7, group8, group9, group10, group11, group12, group13, group14, group15, group16, group17})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection20, Me.groupFooterSection20, Me.groupHeaderSection19, Me.groupFooterSection19, Me.groupHeaderSection18, Me.groupFooterSection18, Me.groupHeaderSection17, Me.groupFooterSection17, Me.groupHeaderSection16, Me.groupFooterSection16, Me.groupHeaderSection9, Me.groupFooterSection9, Me.groupHeaderSection8, Me.groupFooterSection8, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection10, Me.groupFooterSection10, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "POCE01"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(3R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = New Telerik.Reporting.Drawing.Unit(19R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

End Class
End Namespace
