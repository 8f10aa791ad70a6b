Partial Class MA02
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.txtTituloColuna = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.Panel43 = New Telerik.Reporting.Panel()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoCentral, Me.pbLogoDireita, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.TextBox46, Me.TextBox9, Me.TextBox6})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.7R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.35R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Value = "= Fields.TituloRelatorio"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Value = "Ano: {Fields.Ano}"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Value = "Unidade monetária: {Fields.UnidadeMonetaria}"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Dados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.12R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox70)
        TableGroup1.Name = "groupNome"
        TableGroup1.ReportItem = Me.txtTituloColuna
        TableGroup2.Name = "groupNNome"
        TableGroup2.ReportItem = Me.TextBox54
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup3.Name = "groupNpessoal"
        TableGroup3.ReportItem = Me.TextBox16
        TableGroup4.Name = "groupNNpessoal"
        TableGroup4.ReportItem = Me.TextBox57
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup5.Name = "groupTipoPessoal"
        TableGroup5.ReportItem = Me.TextBox14
        TableGroup6.Name = "groupNTipoPessoal"
        TableGroup6.ReportItem = Me.TextBox60
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup7.Name = "groupSalarioBaseMensal"
        TableGroup7.ReportItem = Me.TextBox39
        TableGroup8.Name = "groupNSalarioBaseMensal"
        TableGroup8.ReportItem = Me.TextBox63
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup9.Name = "groupSalarioBase"
        TableGroup9.ReportItem = Me.TextBox40
        TableGroup10.Name = "groupNSalarioBase"
        TableGroup10.ReportItem = Me.TextBox66
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup11.Name = "groupPremiosAntiguidade"
        TableGroup11.ReportItem = Me.TextBox13
        TableGroup12.Name = "groupNPremiosAntiguidade"
        TableGroup12.ReportItem = Me.TextBox69
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup13.Name = "groupMes13SalarioOutrasPrestacoes"
        TableGroup13.ReportItem = Me.TextBox8
        TableGroup14.Name = "groupNMes13SalarioOutrasPrestacoes"
        TableGroup14.ReportItem = Me.TextBox72
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup15.Name = "groupOutrasRemun"
        TableGroup15.ReportItem = Me.TextBox44
        TableGroup16.Name = "groupNOutrasRemun"
        TableGroup16.ReportItem = Me.TextBox75
        TableGroup15.ChildGroups.Add(TableGroup16)
        TableGroup17.Name = "groupRemunTrabalhoExtra"
        TableGroup17.ReportItem = Me.TextBox10
        TableGroup18.Name = "groupNRemunTrabalhoExtra"
        TableGroup18.ReportItem = Me.TextBox78
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup19.Name = "groupRemunComponenteLetivaExtra"
        TableGroup19.ReportItem = Me.TextBox3
        TableGroup20.Name = "groupNRemunComponenteLetivaExtra"
        TableGroup20.ReportItem = Me.TextBox81
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup21.Name = "groupFinanciamentoSisEduc"
        TableGroup21.ReportItem = Me.TextBox30
        TableGroup22.Name = "groupNFinanciamentoSisEduc"
        TableGroup22.ReportItem = Me.TextBox84
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup23.Name = "groupFundoEducativo"
        TableGroup23.ReportItem = Me.TextBox1
        TableGroup24.Name = "groupNFundoEducativo"
        TableGroup24.ReportItem = Me.TextBox87
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup25.Name = "groupSubsidiosEscola"
        TableGroup25.ReportItem = Me.TextBox15
        TableGroup26.Name = "groupNSubsidiosEscola"
        TableGroup26.ReportItem = Me.TextBox32
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup27.Name = "groupVencimPessoalServExplicacoes"
        TableGroup27.ReportItem = Me.TextBox17
        TableGroup28.Name = "groupNVencimPessoalServExplicacoes"
        TableGroup28.ReportItem = Me.TextBox33
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup29.Name = "groupVencimPessoalServRececaoAlunos"
        TableGroup29.ReportItem = Me.TextBox19
        TableGroup30.Name = "groupNVencimPessoalServRececaoAlunos"
        TableGroup30.ReportItem = Me.TextBox34
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup31.Name = "groupTotalRemun"
        TableGroup31.ReportItem = Me.TextBox21
        TableGroup32.Name = "groupNTotalRemun"
        TableGroup32.ReportItem = Me.TextBox29
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup33.Name = "groupAjustesExerciciosAnteriores"
        TableGroup33.ReportItem = Me.TextBox22
        TableGroup34.Name = "groupNAjustesExerciciosAnteriores"
        TableGroup34.ReportItem = Me.TextBox35
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup35.Name = "groupSalarioBaseDescontadoMotivoFaltas"
        TableGroup35.ReportItem = Me.TextBox23
        TableGroup36.Name = "groupNSalarioBaseDescontadoMotivoFaltas"
        TableGroup36.ReportItem = Me.TextBox36
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup37.Name = "groupRemunDescontadasMotivoFaltas"
        TableGroup37.ReportItem = Me.TextBox24
        TableGroup38.Name = "groupNRemunDescontadasMotivoFaltas"
        TableGroup38.ReportItem = Me.TextBox37
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup39.Name = "groupFundoPreviPensoesEscola_Perc"
        TableGroup39.ReportItem = Me.TextBox25
        TableGroup40.Name = "groupNFundoPreviPensoesEscola_Perc"
        TableGroup40.ReportItem = Me.TextBox38
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup41.Name = "groupFundoPreviPensoesEscola_FinancSisEduc"
        TableGroup41.ReportItem = Me.TextBox28
        TableGroup42.Name = "groupNFundoPreviPensoesEscola_FinancSisEduc"
        TableGroup42.ReportItem = Me.TextBox41
        TableGroup41.ChildGroups.Add(TableGroup42)
        TableGroup43.Name = "groupFundoPreviPensoesEscola_FundoEduc"
        TableGroup43.ReportItem = Me.TextBox26
        TableGroup44.Name = "groupNFundoPreviPensoesEscola_FundoEduc"
        TableGroup44.ReportItem = Me.TextBox45
        TableGroup43.ChildGroups.Add(TableGroup44)
        TableGroup45.Name = "groupFundoPreviPensoesPessoal_Perc"
        TableGroup45.ReportItem = Me.TextBox31
        TableGroup46.Name = "groupNFundoPreviPensoesPessoal_Perc"
        TableGroup46.ReportItem = Me.TextBox42
        TableGroup45.ChildGroups.Add(TableGroup46)
        TableGroup47.Name = "groupFundoPreviPensoesPessoal_Valor"
        TableGroup47.ReportItem = Me.TextBox47
        TableGroup48.Name = "groupNFundoPreviPensoesPessoal_Valor"
        TableGroup48.ReportItem = Me.TextBox51
        TableGroup47.ChildGroups.Add(TableGroup48)
        TableGroup49.Name = "groupObservacoes"
        TableGroup49.ReportItem = Me.TextBox52
        TableGroup50.Name = "groupNObservacoes"
        TableGroup50.ReportItem = Me.TextBox48
        TableGroup49.ChildGroups.Add(TableGroup50)
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup11)
        Me.Table1.ColumnGroups.Add(TableGroup13)
        Me.Table1.ColumnGroups.Add(TableGroup15)
        Me.Table1.ColumnGroups.Add(TableGroup17)
        Me.Table1.ColumnGroups.Add(TableGroup19)
        Me.Table1.ColumnGroups.Add(TableGroup21)
        Me.Table1.ColumnGroups.Add(TableGroup23)
        Me.Table1.ColumnGroups.Add(TableGroup25)
        Me.Table1.ColumnGroups.Add(TableGroup27)
        Me.Table1.ColumnGroups.Add(TableGroup29)
        Me.Table1.ColumnGroups.Add(TableGroup31)
        Me.Table1.ColumnGroups.Add(TableGroup33)
        Me.Table1.ColumnGroups.Add(TableGroup35)
        Me.Table1.ColumnGroups.Add(TableGroup37)
        Me.Table1.ColumnGroups.Add(TableGroup39)
        Me.Table1.ColumnGroups.Add(TableGroup41)
        Me.Table1.ColumnGroups.Add(TableGroup43)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Me.Table1.ColumnGroups.Add(TableGroup47)
        Me.Table1.ColumnGroups.Add(TableGroup49)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloColuna, Me.TextBox54, Me.TextBox2, Me.TextBox16, Me.TextBox57, Me.TextBox4, Me.TextBox14, Me.TextBox60, Me.TextBox7, Me.TextBox39, Me.TextBox63, Me.TextBox27, Me.TextBox40, Me.TextBox66, Me.TextBox5, Me.TextBox13, Me.TextBox69, Me.TextBox11, Me.TextBox8, Me.TextBox72, Me.TextBox12, Me.TextBox44, Me.TextBox75, Me.TextBox18, Me.TextBox10, Me.TextBox78, Me.TextBox20, Me.TextBox3, Me.TextBox81, Me.TextBox53, Me.TextBox30, Me.TextBox84, Me.TextBox43, Me.TextBox1, Me.TextBox87, Me.TextBox56, Me.TextBox15, Me.TextBox32, Me.TextBox55, Me.TextBox17, Me.TextBox33, Me.TextBox59, Me.TextBox19, Me.TextBox34, Me.TextBox58, Me.TextBox21, Me.TextBox29, Me.TextBox62, Me.TextBox22, Me.TextBox35, Me.TextBox61, Me.TextBox23, Me.TextBox36, Me.TextBox65, Me.TextBox24, Me.TextBox37, Me.TextBox64, Me.TextBox25, Me.TextBox38, Me.TextBox68, Me.TextBox28, Me.TextBox41, Me.TextBox67, Me.TextBox26, Me.TextBox45, Me.TextBox71, Me.TextBox31, Me.TextBox42, Me.TextBox74, Me.TextBox47, Me.TextBox51, Me.TextBox77, Me.TextBox52, Me.TextBox48, Me.TextBox70})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup51.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup51.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup51)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'txtTituloColuna
        '
        Me.txtTituloColuna.Name = "txtTituloColuna"
        Me.txtTituloColuna.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloColuna.Value = "Nome"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Value = "(1)"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Value = "= Fields.Nome"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Value = "N.º"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Value = "(2)"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Value = "= Fields.Npessoal"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Value = "Tipo de pessoal"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Value = "(3)"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Value = "= Fields.TipoPessoal"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Value = "Salário base mensal"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Value = "(4)"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Value = "= Fields.SalarioBaseMensal"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Value = "Salário base"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Value = "(5)"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Value = "= Fields.SalarioBase"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Value = "Prémios de antiguidade"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Value = "(6)"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Value = "= Fields.PremiosAntiguidade"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Value = "13.º mês e outras prestações"
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Value = "(7)"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Value = "= Fields.Mes13SalarioOutrasPrestacoes"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Value = "Outras remunerações"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Value = "(8)"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Value = "= Fields.OutrasRemun"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Value = "Trabalho extraordinário"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Value = "(9)"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Value = "= Fields.RemunTrabalhoExtra"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Value = "Componente letiva extra"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Value = "(10)"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Value = "= Fields.RemunComponenteLetivaExtra"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Value = "Financiamento do sistema educativo"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Value = "(11)"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Value = "= Fields.FinanciamentoSisEduc"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Value = "Fundo educativo"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox87.Value = "(12)"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Value = "= Fields.FundoEducativo"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Value = "Subsídios da escola"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Value = "(13)"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Value = "= Fields.SubsidiosEscola"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Value = "Serviço de explicações"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Value = "(14)"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Value = "= Fields.VencimPessoalServExplicacoes"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Value = "Serviço de receção de alunos"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Value = "(15)"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Value = "= Fields.VencimPessoalServRececaoAlunos"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Value = "Total das remunerações"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Value = "(16)"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Value = "= Fields.TotalRemun"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Value = "Ajustes de exercícios anteriores"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Value = "(17)"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Value = "= Fields.AjustesExerciciosAnteriores"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Value = "Salário base descontado por faltas"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Value = "(18)"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Value = "= Fields.SalarioBaseDescontadoMotivoFaltas"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Value = "Remunerações descontadas por faltas"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Value = "(19)"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Value = "= Fields.RemunDescontadasMotivoFaltas"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Value = "Fundo de pensões (escola) %"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Value = "(20)"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Value = "= Fields.FundoPreviPensoesEscola_Perc"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Value = "Fundo de pensões (escola): financiamento do sistema educativo"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Value = "(21)"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Value = "= Fields.FundoPreviPensoesEscola_FinancSisEduc"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Value = "Fundo de pensões (escola): fundo educativo"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Value = "(22)"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Value = "= Fields.FundoPreviPensoesEscola_FundoEduc"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Value = "Fundo de pensões (pessoal) %"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Value = "(23)"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox74.Value = "= Fields.FundoPreviPensoesPessoal_Perc"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Value = "Fundo de pensões (pessoal): valor"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Value = "(24)"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox77.Value = "= Fields.FundoPreviPensoesPessoal_Valor"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Value = "Observações"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Value = "(25)"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Value = "= Fields.Observacoes"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox80, Me.TextBox83, Me.TextBox79, Me.TextBox86, Me.TextBox85, Me.TextBox73, Me.TextBox76, Me.TextBox82, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.Panel43})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.48R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Value = "= Fields.Total_SalarioBase"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Value = "= Fields.Total_PremiosAntiguidade"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.72R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox79.Value = "= Fields.Total_Mes13SalarioOutrasPrestacoes"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.84R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Value = "= Fields.Total_OutrasRemun"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.96R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Value = "= Fields.Total_RemunTrabalhoExtra"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Value = "= Fields.Total_RemunComponenteLetivaExtra"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox76.Value = "= Fields.Total_FinanciamentoSisEduc"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.32R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.Value = "= Fields.Total_FundoEducativo"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Value = "= Fields.Total_SubsidiosEscola"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.56R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox89.Value = "= Fields.Total_VencimPessoalServExplicacoes"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.68R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Value = "= Fields.Total_VencimPessoalServRececaoAlunos"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Value = "= Fields.Total_TotalRemun"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.92R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Value = "= Fields.Total_AjustesExerciciosAnteriores"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.04R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox93.Value = "= Fields.Total_SalarioBaseDescontadoMotivoFaltas"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Value = "= Fields.Total_RemunDescontadasMotivoFaltas"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox95.Value = "= Fields.Total_FundoPreviPensoesEscola_FinancSisEduc"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.52R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox96.Value = "= Fields.Total_FundoPreviPensoesEscola_FundoEduc"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.76R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox97.Value = "= Fields.Total_FundoPreviPensoesPessoal_Valor"
        '
        'Panel43
        '
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox351, Me.TextBox548, Me.TextBox549, Me.TextBox352})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        '
        'TextBox545
        '
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox545.Value = "{Fields.Responsavel}"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox547.Value = "Em {Fields.Localidade}, {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.OresponsavelEmAno}"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox351.Value = "_______________________________________"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        '
        'TextBox549
        '
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox549.Value = "Em {Fields.Localidade}, {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmMes} de {Fields.ConselheiroAdministracaoEmAno}"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox352.Value = "_______________________________________"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.TextBox50, Me.TextBox49})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMoradaEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEmailEscola.Value = ""
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Value = "= Fields.NomeRelatorio"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Value = "Impresso em: {Now()}"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(MA02.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'MA02
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.groupHeaderSection, Me.detail, Me.groupFooterSection, Me.PageFooterSection1})
        Me.Name = "MA02"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
