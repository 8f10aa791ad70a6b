Namespace C059
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtAno1 = New Telerik.Reporting.TextBox()
        Me.txtAno2 = New Telerik.Reporting.TextBox()
        Me.txtAno3 = New Telerik.Reporting.TextBox()
        Me.txtAno4 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox111
        '
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox111.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox111.Style.Font.Italic = True
        Me.TextBox111.Style.Font.Name = "Times New Roman"
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox111.Value = "Total........................."
        '
        'TextBox113
        '
        Me.TextBox113.Format = "{0}"
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox113.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Font.Name = "Times New Roman"
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.TextWrap = False
        Me.TextBox113.Value = "= Format(""{0:0.00}"",Fields.TotalPrevisoesCorrigidas)"
        '
        'TextBox38
        '
        Me.TextBox38.Format = "{0}"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox38.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.Font.Name = "Times New Roman"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.TextWrap = False
        Me.TextBox38.Value = "= Format(""{0:0.00}"",Fields.TotalPrevisoesLiquidar)"
        '
        'TextBox89
        '
        Me.TextBox89.Format = "{0}"
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox89.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.Font.Name = "Times New Roman"
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox89.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox89.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.TextWrap = False
        Me.TextBox89.Value = "= Format(""{0:0.00}"",Fields.TotalRecPorCobrarPeriodosAnt)"
        '
        'TextBox95
        '
        Me.TextBox95.Format = "{0}"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox95.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Font.Name = "Times New Roman"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox95.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox95.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.TextWrap = False
        Me.TextBox95.Value = "= Format(""{0:0.00}"",Fields.TotalReceitasLiquidadas)"
        '
        'TextBox99
        '
        Me.TextBox99.Format = "{0}"
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox99.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox99.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox99.Style.Font.Name = "Times New Roman"
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox99.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox99.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.TextWrap = False
        Me.TextBox99.Value = "= Format(""{0:0.00}"",Fields.TotalLiquidacoesAnuladas)"
        '
        'TextBox97
        '
        Me.TextBox97.Format = "{0}"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.Font.Name = "Times New Roman"
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.TextWrap = False
        Me.TextBox97.Value = "= Format(""{0:0.00}"",Fields.TotalReceitasCobradasBrutas)"
        '
        'TextBox93
        '
        Me.TextBox93.Format = "{0}"
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox93.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.Font.Name = "Times New Roman"
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox93.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox93.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.TextWrap = False
        Me.TextBox93.Value = "= Format(""{0:0.00}"",Fields.TotalReembolsosEmitidos)"
        '
        'TextBox91
        '
        Me.TextBox91.Format = "{0}"
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.Font.Name = "Times New Roman"
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox91.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox91.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.TextWrap = False
        Me.TextBox91.Value = "= Format(""{0:0.00}"",Fields.TotalReembolsosPagos)"
        '
        'TextBox62
        '
        Me.TextBox62.Format = "{0}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox62.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox62.Style.Font.Name = "Times New Roman"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.TextWrap = False
        Me.TextBox62.Value = "= Format(""{0:0.00}"",Fields.TotalRecCobradasLiqPerioAnt)"
        '
        'TextBox40
        '
        Me.TextBox40.Format = "{0}"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Name = "Times New Roman"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.TextWrap = False
        Me.TextBox40.Value = "= Format(""{0:0.00}"",Fields.TotalRecCobradasLiqPerioCorr)"
        '
        'TextBox60
        '
        Me.TextBox60.Format = "{0}"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Font.Name = "Times New Roman"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.TextWrap = False
        Me.TextBox60.Value = "= Format(""{0:0.00}"",Fields.TotalRecCobradasLiqTotal)"
        '
        'TextBox57
        '
        Me.TextBox57.Format = "{0}"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Font.Name = "Times New Roman"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox57.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.TextWrap = False
        Me.TextBox57.Value = "= Format(""{0:0.00}"",Fields.TotalRecebDiferidos)"
        '
        'TextBox54
        '
        Me.TextBox54.Format = "{0}"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Font.Name = "Times New Roman"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.TextWrap = False
        Me.TextBox54.Value = "= Format(""{0:0.00}"",Fields.TotalRecPorCobrarFinalPeriodo)"
        '
        'TextBox105
        '
        Me.TextBox105.Format = "{0}"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2001042366027832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox105.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox105.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Font.Name = "Times New Roman"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.TextWrap = False
        Me.TextBox105.Value = "= Format(""{0:0.00}"",Fields.TotalLiqPerioFuturos_n1)"
        '
        'TextBox103
        '
        Me.TextBox103.Format = "{0}"
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2001042366027832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Font.Name = "Times New Roman"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox103.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.TextWrap = False
        Me.TextBox103.Value = "= Format(""{0:0.00}"",Fields.TotalLiqPerioFuturos_n2)"
        '
        'TextBox101
        '
        Me.TextBox101.Format = "{0}"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2001042366027832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox101.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Font.Name = "Times New Roman"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.TextWrap = False
        Me.TextBox101.Value = "= Format(""{0:0.00}"",Fields.TotalLiqPerioFuturos_n3)"
        '
        'TextBox109
        '
        Me.TextBox109.Format = "{0}"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2001042366027832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Font.Name = "Times New Roman"
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox109.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.TextWrap = False
        Me.TextBox109.Value = "= Format(""{0:0.00}"",Fields.TotalLiqPerioFuturos_n4)"
        '
        'TextBox107
        '
        Me.TextBox107.Format = "{0}"
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2001042366027832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox107.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Name = "Times New Roman"
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.TextWrap = False
        Me.TextBox107.Value = "= Format(""{0:0.00}"",Fields.TotalLiqPerioFuturos_seguintes)"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5000028610229492R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.Font.Name = "Times New Roman"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Classificações " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "orçamentais " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "detalhadas"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.Font.Name = "Times New Roman"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Previsões" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Corrigidas"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.Font.Name = "Times New Roman"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Previsões" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquidar"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Name = "Times New Roman"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Receitas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por cobrar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de períodos" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "anteriores"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Font.Name = "Times New Roman"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Receitas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "liquidadas"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Name = "Times New Roman"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Liquidações" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anuladas"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Name = "Times New Roman"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "Receitas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cobradas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "brutas"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(1.7004160881042481R))
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox33.Style.Font.Name = "Times New Roman"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Emitidos"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(1.7004160881042481R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.Font.Name = "Times New Roman"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Pagos"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7999994754791261R), Telerik.Reporting.Drawing.Unit.Cm(0.79999995231628418R))
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Font.Name = "Times New Roman"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Reembolsos e restituições"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(1.7004160881042481R))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.Font.Name = "Times New Roman"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "Períodos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anteriores"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(1.7004160881042481R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Período" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "corrente"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(1.7004160881042481R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.Font.Name = "Times New Roman"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Total"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.79999995231628418R))
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Name = "Times New Roman"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Receitas cobradas líquidas"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Name = "Times New Roman"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Recebimentos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diferidos"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999997377395629R), Telerik.Reporting.Drawing.Unit.Cm(2.5004160404205322R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Font.Name = "Times New Roman"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "Receitas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por cobrar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "no final do" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "p" &
    "eríodo"
        '
        'txtAno1
        '
        Me.txtAno1.Name = "txtAno1"
        Me.txtAno1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.78833335638046265R))
        Me.txtAno1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtAno1.Style.Font.Name = "Times New Roman"
        Me.txtAno1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtAno1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAno1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtAno1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno1.StyleName = ""
        Me.txtAno1.Value = "(n+1)"
        '
        'txtAno2
        '
        Me.txtAno2.Name = "txtAno2"
        Me.txtAno2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.78833335638046265R))
        Me.txtAno2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtAno2.Style.Font.Name = "Times New Roman"
        Me.txtAno2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtAno2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAno2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtAno2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno2.StyleName = ""
        Me.txtAno2.Value = "(n+2)"
        '
        'txtAno3
        '
        Me.txtAno3.Name = "txtAno3"
        Me.txtAno3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.78833335638046265R))
        Me.txtAno3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtAno3.Style.Font.Name = "Times New Roman"
        Me.txtAno3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtAno3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAno3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtAno3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno3.StyleName = ""
        Me.txtAno3.Value = "(n+3)"
        '
        'txtAno4
        '
        Me.txtAno4.Name = "txtAno4"
        Me.txtAno4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.78833335638046265R))
        Me.txtAno4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAno4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtAno4.Style.Font.Name = "Times New Roman"
        Me.txtAno4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtAno4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtAno4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtAno4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAno4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAno4.StyleName = ""
        Me.txtAno4.Value = "(n+4)"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.78833335638046265R))
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox68.Style.Font.Name = "Times New Roman"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "Perídos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seguintes"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(1.7120829820632935R))
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Font.Name = "Times New Roman"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "Liquidações de períodos futuros"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Table4
        '
        Me.Table4.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject")})
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5000004768371582R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000006914138794R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000006914138794R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox37)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox39)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox52)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox56)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox58)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox61)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox63)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox90)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox92)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox94)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox96)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox98)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox100)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox102)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox104)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox108)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox110)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox112)
        tableGroup8.Name = "tableGroup8"
        tableGroup8.ReportItem = Me.TextBox111
        tableGroup9.Name = "tableGroup9"
        tableGroup9.ReportItem = Me.TextBox113
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox38
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox89
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox95
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox99
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox97
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox93
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox91
        tableGroup10.Name = "tableGroup10"
        tableGroup10.ReportItem = Me.TextBox62
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox40
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox60
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox57
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox54
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox105
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox103
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox101
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox109
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox107
        Me.Table4.ColumnGroups.Add(tableGroup8)
        Me.Table4.ColumnGroups.Add(tableGroup9)
        Me.Table4.ColumnGroups.Add(group49)
        Me.Table4.ColumnGroups.Add(group52)
        Me.Table4.ColumnGroups.Add(group54)
        Me.Table4.ColumnGroups.Add(group53)
        Me.Table4.ColumnGroups.Add(group51)
        Me.Table4.ColumnGroups.Add(group50)
        Me.Table4.ColumnGroups.Add(group48)
        Me.Table4.ColumnGroups.Add(tableGroup10)
        Me.Table4.ColumnGroups.Add(group47)
        Me.Table4.ColumnGroups.Add(group46)
        Me.Table4.ColumnGroups.Add(group45)
        Me.Table4.ColumnGroups.Add(group57)
        Me.Table4.ColumnGroups.Add(group56)
        Me.Table4.ColumnGroups.Add(group55)
        Me.Table4.ColumnGroups.Add(group59)
        Me.Table4.ColumnGroups.Add(group58)
        Me.Table4.ColumnGroups.Add(group60)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox39, Me.TextBox52, Me.TextBox56, Me.TextBox58, Me.TextBox61, Me.TextBox63, Me.TextBox90, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox102, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox111, Me.TextBox113, Me.TextBox38, Me.TextBox89, Me.TextBox95, Me.TextBox99, Me.TextBox97, Me.TextBox93, Me.TextBox91, Me.TextBox62, Me.TextBox40, Me.TextBox60, Me.TextBox57, Me.TextBox54, Me.TextBox105, Me.TextBox103, Me.TextBox101, Me.TextBox109, Me.TextBox107})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table4.Name = "Table4"
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup3.Name = "detailTableGroup3"
        Me.Table4.RowGroups.Add(detailTableGroup3)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Table4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Table4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox37.Style.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000001639127731R))
        Me.TextBox39.Style.Visible = False
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox52.Style.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox56.Style.Visible = False
        Me.TextBox56.StyleName = ""
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox58.Style.Visible = False
        Me.TextBox58.StyleName = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox61.Style.Visible = False
        Me.TextBox61.StyleName = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox63.Style.Visible = False
        Me.TextBox63.StyleName = ""
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox90.Style.Visible = False
        Me.TextBox90.StyleName = ""
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox92.Style.Visible = False
        Me.TextBox92.StyleName = ""
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox94.Style.Visible = False
        Me.TextBox94.StyleName = ""
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox96.Style.Visible = False
        Me.TextBox96.StyleName = ""
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox98.Style.Visible = False
        Me.TextBox98.StyleName = ""
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672R))
        Me.TextBox100.Style.Visible = False
        Me.TextBox100.StyleName = ""
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox102.Style.Visible = False
        Me.TextBox102.StyleName = ""
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox104.Style.Visible = False
        Me.TextBox104.StyleName = ""
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.10000001639127731R))
        Me.TextBox106.Style.Visible = False
        Me.TextBox106.StyleName = ""
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox108.Style.Visible = False
        Me.TextBox108.StyleName = ""
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox110.Style.Visible = False
        Me.TextBox110.StyleName = ""
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox112.Style.Visible = False
        Me.TextBox112.StyleName = ""
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.1970142126083374R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.Dados_")})
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(45.000026702880859R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.999995231628418R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.54000002145767212R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox73)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox75)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox84)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox86)
        group5.Name = "group5"
        tableGroup.ChildGroups.Add(group5)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox1
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox5
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox47
        group.Name = "group"
        group.ReportItem = Me.TextBox7
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox9
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox13
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox27
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox33
        group10.Name = "group10"
        group17.ChildGroups.Add(group10)
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox34
        group4.ChildGroups.Add(group16)
        group4.ChildGroups.Add(group17)
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox15
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox36
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox3
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox11
        group6.ChildGroups.Add(group19)
        group6.ChildGroups.Add(group20)
        group6.ChildGroups.Add(group21)
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox19
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox17
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox4
        group22.Name = "group22"
        group39.ChildGroups.Add(group22)
        group39.Name = "group39"
        group39.ReportItem = Me.txtAno1
        group13.Name = "group13"
        group40.ChildGroups.Add(group13)
        group40.Name = "group40"
        group40.ReportItem = Me.txtAno2
        group14.Name = "group14"
        group41.ChildGroups.Add(group14)
        group41.Name = "group41"
        group41.ReportItem = Me.txtAno3
        group15.Name = "group15"
        group42.ChildGroups.Add(group15)
        group42.Name = "group42"
        group42.ReportItem = Me.txtAno4
        group18.Name = "group18"
        group43.ChildGroups.Add(group18)
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox68
        group12.ChildGroups.Add(group39)
        group12.ChildGroups.Add(group40)
        group12.ChildGroups.Add(group41)
        group12.ChildGroups.Add(group42)
        group12.ChildGroups.Add(group43)
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox35
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox88, Me.TextBox59, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox1, Me.TextBox5, Me.TextBox47, Me.TextBox7, Me.TextBox9, Me.TextBox13, Me.TextBox27, Me.TextBox15, Me.TextBox33, Me.TextBox34, Me.TextBox19, Me.TextBox36, Me.TextBox3, Me.TextBox11, Me.TextBox17, Me.TextBox4, Me.TextBox35, Me.txtAno1, Me.txtAno2, Me.txtAno3, Me.txtAno4, Me.TextBox68})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        group25.Name = "group25"
        detailTableGroup.ChildGroups.Add(group25)
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.99996948242188R), Telerik.Reporting.Drawing.Unit.Cm(3.0404160022735596R))
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.Table1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        '
        'TextBox88
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.Negrito", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule1.Style.Font.Bold = True
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        formattingRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3R)
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(45.000022888183594R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.Font.Name = "Times New Roman"
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.TextWrap = False
        Me.TextBox88.Value = "=Fields.ClassifDetalhada"
        '
        'TextBox59
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.NaoMostrarValores", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule5.Style.Color = System.Drawing.Color.White
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Name = "Times New Roman"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.TextWrap = False
        Me.TextBox59.Value = "= Format(""{0:0.00}"",Fields.PrevisoesCorrigidas)"
        '
        'TextBox70
        '
        Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox70.Style.Font.Name = "Times New Roman"
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.TextWrap = False
        Me.TextBox70.Value = "= Format(""{0:0.00}"",Fields.PrevisoesLiquidar)"
        '
        'TextBox71
        '
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox71.Style.Font.Name = "Times New Roman"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.TextWrap = False
        Me.TextBox71.Value = "= Format(""{0:0.00}"",Fields.RecPorCobrarPeriodosAnt)"
        '
        'TextBox72
        '
        Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.Font.Name = "Times New Roman"
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.TextWrap = False
        Me.TextBox72.Value = "= Format(""{0:0.00}"",Fields.ReceitasLiquidadas)"
        '
        'TextBox73
        '
        Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.Font.Name = "Times New Roman"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.TextWrap = False
        Me.TextBox73.Value = "= Format(""{0:0.00}"",Fields.LiquidacoesAnuladas)"
        '
        'TextBox74
        '
        Me.TextBox74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox74.Style.Font.Name = "Times New Roman"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox74.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox74.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.StyleName = ""
        Me.TextBox74.TextWrap = False
        Me.TextBox74.Value = "= Format(""{0:0.00}"",Fields.ReceitasCobradasBrutas)"
        '
        'TextBox75
        '
        Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox75.Style.Font.Name = "Times New Roman"
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox75.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox75.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.TextWrap = False
        Me.TextBox75.Value = "= Format(""{0:0.00}"",Fields.ReembolsosEmitidos)"
        '
        'TextBox76
        '
        Me.TextBox76.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox76.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox76.Style.Font.Name = "Times New Roman"
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox76.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.TextWrap = False
        Me.TextBox76.Value = "= Format(""{0:0.00}"",Fields.ReembolsosPagos)"
        '
        'TextBox77
        '
        Me.TextBox77.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.Font.Name = "Times New Roman"
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox77.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox77.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.TextWrap = False
        Me.TextBox77.Value = "=Format(""{0:0.00}"",Fields.RecCobradasLiqPerioAnt)"
        '
        'TextBox78
        '
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.Font.Name = "Times New Roman"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox78.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox78.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.TextWrap = False
        Me.TextBox78.Value = "=Format(""{0:0.00}"",Fields.RecCobradasLiqPerioCorr)"
        '
        'TextBox79
        '
        Me.TextBox79.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Name = "Times New Roman"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox79.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox79.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.TextWrap = False
        Me.TextBox79.Value = "=Format(""{0:0.00}"",Fields.RecCobradasLiqTotal)"
        '
        'TextBox80
        '
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox80.Style.Font.Name = "Times New Roman"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox80.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox80.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.TextWrap = False
        Me.TextBox80.Value = "=Format(""{0:0.00}"",Fields.RecebDiferidos)"
        '
        'TextBox81
        '
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox81.Style.Font.Name = "Times New Roman"
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox81.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox81.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        Me.TextBox81.TextWrap = False
        Me.TextBox81.Value = "= Format(""{0:0.00}"",Fields.RecPorCobrarFinalPeriodo)"
        '
        'TextBox82
        '
        Me.TextBox82.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.Font.Name = "Times New Roman"
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.StyleName = ""
        Me.TextBox82.TextWrap = False
        Me.TextBox82.Value = "= Format(""{0:0.00}"",Fields.LiqPerioFuturos_n1)"
        '
        'TextBox83
        '
        Me.TextBox83.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Font.Name = "Times New Roman"
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.StyleName = ""
        Me.TextBox83.TextWrap = False
        Me.TextBox83.Value = "= Format(""{0:0.00}"",Fields.LiqPerioFuturos_n2)"
        '
        'TextBox84
        '
        Me.TextBox84.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox84.Style.Font.Name = "Times New Roman"
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.TextWrap = False
        Me.TextBox84.Value = "= Format(""{0:0.00}"",Fields.LiqPerioFuturos_n3)"
        '
        'TextBox85
        '
        Me.TextBox85.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.Font.Name = "Times New Roman"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.TextWrap = False
        Me.TextBox85.Value = "= Format(""{0:0.00}"",Fields.LiqPerioFuturos_n4)"
        '
        'TextBox86
        '
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.53999996185302734R))
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.Font.Name = "Times New Roman"
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.8000001907348633R)
        Me.TextBox86.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox86.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.TextWrap = False
        Me.TextBox86.Value = "= Format(""{0:0.00}"",Fields.LiqPerioFuturos_seguintes)"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.799999713897705R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.TextBox50, Me.TextBox49, Me.txtMoradaEscola, Me.Panel15})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.599676132202148R), Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9998993873596191R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.600299835205078R), Telerik.Reporting.Drawing.Unit.Cm(2.4000012874603271R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.37999999523162842R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.600299835205078R), Telerik.Reporting.Drawing.Unit.Cm(2.8000006675720215R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4001994132995605R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Gray
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox50.Value = "= Fields.NomeRelatorio"
        '
        'TextBox49
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule9.Style.Visible = False
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox49.Style.Color = System.Drawing.Color.Gray
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox49.Value = "Impresso em: {Now()}"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(2.4000012874603271R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.599897384643555R), Telerik.Reporting.Drawing.Unit.Cm(0.69999927282333374R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        '
        'Panel15
        '
        Me.Panel15.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox44, Me.TextBox548, Me.TextBox549, Me.TextBox45})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(287R), Telerik.Reporting.Drawing.Unit.Cm(2.0966825485229492R))
        '
        'TextBox545
        '
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1114583015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.26145809888839722R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox545.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox545.Style.Font.Name = "Times New Roman"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "{Fields.Responsavel}"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1114583015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.96145808696746826R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox547.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox547.Style.Font.Name = "Times New Roman"
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox547.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "Em {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.Oresponsav" &
    "elEmAno}"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.511457443237305R), Telerik.Reporting.Drawing.Unit.Cm(1.6614576578140259R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.43522483110427856R))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox44.Style.Font.Name = "Times New Roman"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox44.Value = "_______________________________________"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.111658096313477R), Telerik.Reporting.Drawing.Unit.Cm(0.26155823469161987R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox548.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox548.Style.Font.Name = "Times New Roman"
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox548.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        '
        'TextBox549
        '
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.111457824707031R), Telerik.Reporting.Drawing.Unit.Cm(0.96145808696746826R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox549.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox549.Style.Font.Name = "Times New Roman"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox549.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "Em {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmM" &
    "es} de {Fields.ConselheiroAdministracaoEmAno}"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.511458396911621R), Telerik.Reporting.Drawing.Unit.Cm(1.661458134651184R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2000007629394531R), Telerik.Reporting.Drawing.Unit.Cm(0.43522402644157409R))
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox45.Style.Font.Name = "Times New Roman"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox45.Value = "_______________________________________"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox46, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.Shape1, Me.Shape2, Me.pbLogoCentral, Me.txtNomeEscola, Me.TextBox41, Me.TextBox43})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.901100158691406R), Telerik.Reporting.Drawing.Unit.Cm(3.2147836685180664R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7988004684448242R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox42.Style.Font.Name = "Times New Roman"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Unidade monetária: {Fields.UnidadeMonetaria}"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-3.5695499889243365E-09R), Telerik.Reporting.Drawing.Unit.Cm(2.4933168888092041R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Maroon
        Me.TextBox46.Style.Color = System.Drawing.Color.White
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.TituloRelatorio"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R), Telerik.Reporting.Drawing.Unit.Cm(0.18541684746742249R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.289113998413086R), Telerik.Reporting.Drawing.Unit.Cm(0.18541684746742249R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-3.5695499889243365E-09R), Telerik.Reporting.Drawing.Unit.Cm(2.1758174896240234R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700202941894531R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Maroon
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-3.5695499889243365E-09R), Telerik.Reporting.Drawing.Unit.Cm(2.3081085681915283R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700202941894531R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.479999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.21541680395603181R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-3.5695499889243365E-09R), Telerik.Reporting.Drawing.Unit.Cm(1.6756170988082886R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699901580810547R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2147834300994873R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.9197998046875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox41.Style.Font.Name = "Times New Roman"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Fonte financiamento: {Fields.FonteFinanciamento}"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.920000076293945R), Telerik.Reporting.Drawing.Unit.Cm(3.2100000381469727R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8609714508056641R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox43.Style.Font.Name = "Times New Roman"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Ano: {Fields.Ano}"
        '
        'C059
        '
        Me.DataSource = Me.ObjectDataSource1
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        Me.Name = "C059"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule3})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(287R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
