Partial Class C095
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
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.txtTituloColuna = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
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
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.273R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox64)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox67)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox69)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox72)
        TableGroup1.Name = "group73"
        TableGroup1.ReportItem = Me.TextBox73
        TableGroup2.Name = "group74"
        TableGroup2.ReportItem = Me.TextBox74
        TableGroup3.Name = "group75"
        TableGroup3.ReportItem = Me.TextBox75
        TableGroup4.Name = "groupNumContrato"
        TableGroup4.ReportItem = Me.txtTituloColuna
        TableGroup5.Name = "groupNNumContrato"
        TableGroup5.ReportItem = Me.TextBox19
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup6.Name = "groupCPV"
        TableGroup6.ReportItem = Me.TextBox16
        TableGroup7.Name = "groupNCPV"
        TableGroup7.ReportItem = Me.TextBox22
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup8.Name = "groupNIFForn"
        TableGroup8.ReportItem = Me.TextBox14
        TableGroup9.Name = "groupNNIFForn"
        TableGroup9.ReportItem = Me.TextBox26
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup10.Name = "groupNumComp"
        TableGroup10.ReportItem = Me.TextBox39
        TableGroup11.Name = "groupNNumComp"
        TableGroup11.ReportItem = Me.TextBox34
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup12.Name = "groupDataCelebracao"
        TableGroup12.ReportItem = Me.TextBox40
        TableGroup13.Name = "groupNDataCelebracao"
        TableGroup13.ReportItem = Me.TextBox37
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup14.Name = "groupValorContrato"
        TableGroup14.ReportItem = Me.TextBox41
        TableGroup15.Name = "groupNValorContrato"
        TableGroup15.ReportItem = Me.TextBox47
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup16.Name = "groupPrecoContratual"
        TableGroup16.ReportItem = Me.TextBox42
        TableGroup17.Name = "groupNPrecoContratual"
        TableGroup17.ReportItem = Me.TextBox45
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup18.Name = "groupDataConclusaoInicial"
        TableGroup18.ReportItem = Me.TextBox13
        TableGroup19.Name = "groupNDataConclusaoInicial"
        TableGroup19.ReportItem = Me.TextBox52
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup1.ChildGroups.Add(TableGroup18)
        TableGroup20.Name = "groupDataConclusaoRevista"
        TableGroup20.ReportItem = Me.TextBox8
        TableGroup21.Name = "groupNDataConclusaoRevista"
        TableGroup21.ReportItem = Me.TextBox55
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup1.ChildGroups.Add(TableGroup20)
        TableGroup22.Name = "groupVistoTC_NumRegisto"
        TableGroup22.ReportItem = Me.TextBox44
        TableGroup23.Name = "groupNVistoTC_NumRegisto"
        TableGroup23.ReportItem = Me.TextBox58
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup2.ChildGroups.Add(TableGroup22)
        TableGroup24.Name = "groupVistoTC_Data"
        TableGroup24.ReportItem = Me.TextBox10
        TableGroup25.Name = "groupNVistoTC_Data"
        TableGroup25.ReportItem = Me.TextBox61
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup2.ChildGroups.Add(TableGroup24)
        TableGroup26.Name = "groupFF"
        TableGroup26.ReportItem = Me.TextBox3
        TableGroup27.Name = "groupNFF"
        TableGroup27.ReportItem = Me.TextBox63
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup28.Name = "groupRubricaDescricao"
        TableGroup28.ReportItem = Me.TextBox21
        TableGroup29.Name = "groupNRubricaDescricao"
        TableGroup29.ReportItem = Me.TextBox32
        TableGroup28.ChildGroups.Add(TableGroup29)
        TableGroup30.Name = "groupDataPrimeiroPagamento"
        TableGroup30.ReportItem = Me.TextBox25
        TableGroup31.Name = "groupNDataPrimeiroPagamento"
        TableGroup31.ReportItem = Me.TextBox29
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup32.Name = "groupPagAnoN"
        TableGroup32.ReportItem = Me.TextBox33
        TableGroup33.Name = "groupNPagAnoN"
        TableGroup33.ReportItem = Me.TextBox23
        TableGroup32.ChildGroups.Add(TableGroup33)
        TableGroup3.ChildGroups.Add(TableGroup32)
        TableGroup34.Name = "groupPagPrevistosFinalAnoN"
        TableGroup34.ReportItem = Me.TextBox36
        TableGroup35.Name = "groupNPagPrevistosFinalAnoN"
        TableGroup35.ReportItem = Me.TextBox24
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup3.ChildGroups.Add(TableGroup34)
        TableGroup36.Name = "groupPagAcumuladosAnoN1"
        TableGroup36.ReportItem = Me.TextBox43
        TableGroup37.Name = "groupNPagAcumuladosAnoN1"
        TableGroup37.ReportItem = Me.TextBox28
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup3.ChildGroups.Add(TableGroup36)
        TableGroup38.Name = "groupPagPrevistosFuturosN1"
        TableGroup38.ReportItem = Me.TextBox48
        TableGroup39.Name = "groupNPagPrevistosFuturosN1"
        TableGroup39.ReportItem = Me.TextBox35
        TableGroup38.ChildGroups.Add(TableGroup39)
        TableGroup3.ChildGroups.Add(TableGroup38)
        TableGroup40.Name = "groupPagPrevistosFuturosN2"
        TableGroup40.ReportItem = Me.TextBox53
        TableGroup41.Name = "groupNPagPrevistosFuturosN2"
        TableGroup41.ReportItem = Me.TextBox38
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup3.ChildGroups.Add(TableGroup40)
        TableGroup42.Name = "groupPagPrevistosFuturosN3"
        TableGroup42.ReportItem = Me.TextBox56
        TableGroup43.Name = "groupNPagPrevistosFuturosN3"
        TableGroup43.ReportItem = Me.TextBox51
        TableGroup42.ChildGroups.Add(TableGroup43)
        TableGroup3.ChildGroups.Add(TableGroup42)
        TableGroup44.Name = "groupPagPrevistosFuturosN4"
        TableGroup44.ReportItem = Me.TextBox59
        TableGroup45.Name = "groupNPagPrevistosFuturosN4"
        TableGroup45.ReportItem = Me.TextBox54
        TableGroup44.ChildGroups.Add(TableGroup45)
        TableGroup3.ChildGroups.Add(TableGroup44)
        TableGroup46.Name = "groupPagPrevistosFuturosSeguintes"
        TableGroup46.ReportItem = Me.TextBox62
        TableGroup47.Name = "groupNPagPrevistosFuturosSeguintes"
        TableGroup47.ReportItem = Me.TextBox57
        TableGroup46.ChildGroups.Add(TableGroup47)
        TableGroup3.ChildGroups.Add(TableGroup46)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.ColumnGroups.Add(TableGroup16)
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup26)
        Me.Table1.ColumnGroups.Add(TableGroup28)
        Me.Table1.ColumnGroups.Add(TableGroup30)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.txtTituloColuna, Me.TextBox19, Me.TextBox2, Me.TextBox16, Me.TextBox22, Me.TextBox4, Me.TextBox14, Me.TextBox26, Me.TextBox7, Me.TextBox39, Me.TextBox34, Me.TextBox15, Me.TextBox40, Me.TextBox37, Me.TextBox17, Me.TextBox41, Me.TextBox47, Me.TextBox27, Me.TextBox42, Me.TextBox45, Me.TextBox31, Me.TextBox13, Me.TextBox52, Me.TextBox5, Me.TextBox8, Me.TextBox55, Me.TextBox11, Me.TextBox44, Me.TextBox58, Me.TextBox12, Me.TextBox10, Me.TextBox61, Me.TextBox18, Me.TextBox3, Me.TextBox63, Me.TextBox20, Me.TextBox21, Me.TextBox32, Me.TextBox60, Me.TextBox25, Me.TextBox29, Me.TextBox64, Me.TextBox33, Me.TextBox23, Me.TextBox65, Me.TextBox36, Me.TextBox24, Me.TextBox66, Me.TextBox43, Me.TextBox28, Me.TextBox67, Me.TextBox48, Me.TextBox35, Me.TextBox68, Me.TextBox53, Me.TextBox38, Me.TextBox69, Me.TextBox56, Me.TextBox51, Me.TextBox70, Me.TextBox59, Me.TextBox54, Me.TextBox71, Me.TextBox62, Me.TextBox57, Me.TextBox72})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup48.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup48.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup48)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.546R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Value = "Data de conclusão"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.546R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox74.Value = "Visto do Tribunal de Contas"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.184R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Value = "Pagamentos"
        '
        'txtTituloColuna
        '
        Me.txtTituloColuna.Name = "txtTituloColuna"
        Me.txtTituloColuna.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloColuna.Value = "N.º do contrato"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Value = "(1)"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Value = "= Fields.NumContrato"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Value = "CPV"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Value = "(2)"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Value = "= Fields.CPV"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Value = "NIF do fornecedor"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Value = "(3)"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Value = "= Fields.NIFForn"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Value = "N.º do compromisso"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Value = "(4)"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Value = "= Fields.NumComp"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Value = "Data de celebração"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Value = "(5)"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Value = "= Fields.DataCelebracao"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Value = "Valor do contrato"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Value = "(6)"
        '
        'TextBox27
        '
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Value = "= Fields.ValorContrato"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Value = "Preço contratual"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Value = "(7)"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Value = "= Fields.PrecoContratual"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Value = "Inicial"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Value = "(8)"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Value = "= Fields.DataConclusaoInicial"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Value = "Revista"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Value = "(9)"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Value = "= Fields.DataConclusaoRevista"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Value = "N.º de registo"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Value = "(10)"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Value = "= Fields.VistoTC_NumRegisto"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Value = "Data"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Value = "(11)"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Value = "= Fields.VistoTC_Data"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Value = "FF"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Value = "(12)"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Value = "= Fields.FF"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Value = "Rubrica"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Value = "(13)"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Value = "= Fields.RubricaDescricao"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Value = "Data do primeiro pagamento"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Value = "(14)"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Value = "= Fields.DataPrimeiroPagamento"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Value = "No ano N"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Value = "(15)"
        '
        'TextBox65
        '
        Me.TextBox65.Format = "{0:N2}"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Value = "= Fields.PagAnoN"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Value = "Previstos até ao final do ano N"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Value = "(16)"
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:N2}"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Value = "= Fields.PagPrevistosFinalAnoN"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Value = "Acumulados até N-1"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Value = "(17)"
        '
        'TextBox67
        '
        Me.TextBox67.Format = "{0:N2}"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Value = "= Fields.PagAcumuladosAnoN1"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Value = "Previstos N+1"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Value = "(18)"
        '
        'TextBox68
        '
        Me.TextBox68.Format = "{0:N2}"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Value = "= Fields.PagPrevistosFuturosN1"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Value = "Previstos N+2"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Value = "(19)"
        '
        'TextBox69
        '
        Me.TextBox69.Format = "{0:N2}"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Value = "= Fields.PagPrevistosFuturosN2"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Value = "Previstos N+3"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Value = "(20)"
        '
        'TextBox70
        '
        Me.TextBox70.Format = "{0:N2}"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Value = "= Fields.PagPrevistosFuturosN3"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Value = "Previstos N+4"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Value = "(21)"
        '
        'TextBox71
        '
        Me.TextBox71.Format = "{0:N2}"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Value = "= Fields.PagPrevistosFuturosN4"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Value = "Previstos seguintes"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Value = "(22)"
        '
        'TextBox72
        '
        Me.TextBox72.Format = "{0:N2}"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Value = "= Fields.PagPrevistosFuturosSeguintes"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel43})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Panel43
        '
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox351, Me.TextBox548, Me.TextBox549, Me.TextBox352})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.ObjectDataSource1.DataSource = GetType(C095.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'C095
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.groupHeaderSection, Me.detail, Me.groupFooterSection, Me.PageFooterSection1})
        Me.Name = "C095"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
