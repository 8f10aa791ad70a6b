Partial Class C076b
    Inherits Telerik.Reporting.Report

    ' The report's layout in its plainest working form: the school's header, a table of the
    ' contracts in Linha, and the signatures.
    Private Sub InitializeComponent()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox330 = New Telerik.Reporting.TextBox()
        Me.TextBox331 = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.Shape1, Me.Shape2, Me.TextBox349, Me.TextBox19})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Value = "= Fields.TituloRelatorio"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Value = "Euros"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Linha"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox29)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox43)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox61)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox1)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox67)
        TableGroup3.Name = "group3"
        TableGroup3.ReportItem = Me.TextBox17
        TableGroup4.Name = "group4"
        TableGroup4.ReportItem = Me.TextBox25
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.Name = "group2"
        TableGroup2.ReportItem = Me.TextBox6
        TableGroup6.Name = "group6"
        TableGroup6.ReportItem = Me.TextBox27
        TableGroup7.Name = "group7"
        TableGroup7.ReportItem = Me.TextBox31
        TableGroup8.Name = "group8"
        TableGroup8.ReportItem = Me.TextBox35
        TableGroup9.Name = "group9"
        TableGroup9.ReportItem = Me.TextBox42
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ChildGroups.Add(TableGroup7)
        TableGroup5.ChildGroups.Add(TableGroup8)
        TableGroup5.ChildGroups.Add(TableGroup9)
        TableGroup5.Name = "group5"
        TableGroup5.ReportItem = Me.TextBox26
        TableGroup11.Name = "group11"
        TableGroup11.ReportItem = Me.TextBox51
        TableGroup12.Name = "group12"
        TableGroup12.ReportItem = Me.TextBox44
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.Name = "group10"
        TableGroup10.ReportItem = Me.TextBox48
        TableGroup14.Name = "group14"
        TableGroup14.ReportItem = Me.TextBox21
        TableGroup15.Name = "group15"
        TableGroup15.ReportItem = Me.TextBox24
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup15)
        TableGroup13.Name = "group13"
        TableGroup13.ReportItem = Me.TextBox14
        TableGroup17.Name = "group17"
        TableGroup17.ReportItem = Me.TextBox8
        TableGroup18.Name = "group18"
        TableGroup18.ReportItem = Me.TextBox30
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ChildGroups.Add(TableGroup18)
        TableGroup16.Name = "group16"
        TableGroup16.ReportItem = Me.TextBox5
        TableGroup20.Name = "group20"
        TableGroup20.ReportItem = Me.TextBox36
        TableGroup22.Name = "group22"
        TableGroup22.ReportItem = Me.TextBox41
        TableGroup23.Name = "group23"
        TableGroup23.ReportItem = Me.TextBox49
        TableGroup24.Name = "group24"
        TableGroup24.ReportItem = Me.TextBox37
        TableGroup25.Name = "group25"
        TableGroup25.ReportItem = Me.TextBox12
        TableGroup26.Name = "group26"
        TableGroup26.ReportItem = Me.TextBox54
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.ChildGroups.Add(TableGroup23)
        TableGroup21.ChildGroups.Add(TableGroup24)
        TableGroup21.ChildGroups.Add(TableGroup25)
        TableGroup21.ChildGroups.Add(TableGroup26)
        TableGroup21.Name = "group21"
        TableGroup21.ReportItem = Me.TextBox38
        TableGroup28.Name = "group28"
        TableGroup28.ReportItem = Me.TextBox63
        TableGroup29.Name = "group29"
        TableGroup29.ReportItem = Me.TextBox18
        TableGroup30.Name = "group30"
        TableGroup30.ReportItem = Me.TextBox52
        TableGroup31.Name = "group31"
        TableGroup31.ReportItem = Me.TextBox13
        TableGroup32.Name = "group32"
        TableGroup32.ReportItem = Me.TextBox99
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.ChildGroups.Add(TableGroup29)
        TableGroup27.ChildGroups.Add(TableGroup30)
        TableGroup27.ChildGroups.Add(TableGroup31)
        TableGroup27.ChildGroups.Add(TableGroup32)
        TableGroup27.Name = "group27"
        TableGroup27.ReportItem = Me.TextBox60
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.ChildGroups.Add(TableGroup21)
        TableGroup19.ChildGroups.Add(TableGroup27)
        TableGroup19.Name = "group19"
        TableGroup19.ReportItem = Me.TextBox34
        TableGroup34.Name = "group34"
        TableGroup34.ReportItem = Me.TextBox58
        TableGroup35.Name = "group35"
        TableGroup35.ReportItem = Me.TextBox3
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.ChildGroups.Add(TableGroup35)
        TableGroup33.Name = "group33"
        TableGroup33.ReportItem = Me.TextBox55
        TableGroup37.Name = "group37"
        TableGroup37.ReportItem = Me.TextBox65
        TableGroup38.Name = "group38"
        TableGroup38.ReportItem = Me.TextBox56
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.Name = "group36"
        TableGroup36.ReportItem = Me.TextBox64
        TableGroup39.Name = "group39"
        TableGroup39.ReportItem = Me.TextBox62
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup5)
        TableGroup1.ChildGroups.Add(TableGroup10)
        TableGroup1.ChildGroups.Add(TableGroup13)
        TableGroup1.ChildGroups.Add(TableGroup16)
        TableGroup1.ChildGroups.Add(TableGroup19)
        TableGroup1.ChildGroups.Add(TableGroup33)
        TableGroup1.ChildGroups.Add(TableGroup36)
        TableGroup1.ChildGroups.Add(TableGroup39)
        TableGroup1.Name = "group1"
        TableGroup1.ReportItem = Me.TextBox4
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox6, Me.TextBox17, Me.TextBox22, Me.TextBox25, Me.TextBox15, Me.TextBox26, Me.TextBox27, Me.TextBox29, Me.TextBox31, Me.TextBox33, Me.TextBox35, Me.TextBox39, Me.TextBox42, Me.TextBox45, Me.TextBox48, Me.TextBox51, Me.TextBox46, Me.TextBox44, Me.TextBox16, Me.TextBox14, Me.TextBox21, Me.TextBox20, Me.TextBox24, Me.TextBox7, Me.TextBox5, Me.TextBox8, Me.TextBox28, Me.TextBox30, Me.TextBox32, Me.TextBox34, Me.TextBox36, Me.TextBox23, Me.TextBox38, Me.TextBox41, Me.TextBox43, Me.TextBox49, Me.TextBox47, Me.TextBox37, Me.TextBox40, Me.TextBox12, Me.TextBox50, Me.TextBox54, Me.TextBox57, Me.TextBox60, Me.TextBox63, Me.TextBox11, Me.TextBox18, Me.TextBox53, Me.TextBox52, Me.TextBox61, Me.TextBox13, Me.TextBox97, Me.TextBox99, Me.TextBox98, Me.TextBox55, Me.TextBox58, Me.TextBox10, Me.TextBox3, Me.TextBox1, Me.TextBox64, Me.TextBox65, Me.TextBox59, Me.TextBox56, Me.TextBox68, Me.TextBox62, Me.TextBox67})
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Value = "Situação dos contratos"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Value = "Entidade adjudicatária"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Value = "Designação"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Value = "NIPC"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Value = "Contrato"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Value = "Objeto"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Value = "Data"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Value = "Valor do contrato"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Value = "Preço contratual"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Value = "Registo"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Value = "ID"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Value = "Tipo"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Value = "Visto do Tribunal de Contas"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Value = "Número"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Value = "Data"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Value = "Execução"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Value = "Início"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Value = "Prazo"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Value = "Pagamentos"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Value = "Data do primeiro pagamento"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Value = "No período"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Value = "Trabalhos normais"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Value = "Revisão de preços"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Value = "Trabalhos a mais"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Value = "Suprimento de erros e omissões"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Value = "Outros trabalhos"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Value = "Acumulados"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Value = "Trabalhos normais"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Value = "Revisão de preços"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Value = "Trabalhos a mais"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Value = "Suprimento de erros e omissões"
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Value = "Outros trabalhos"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Value = "Contratação"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Value = "Procedimentos de contratação"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Value = "MECP / Lei"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Value = "Contratos"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Value = "Adicionais"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Value = "COVID-19"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Value = "Observações"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Value = "= Fields.Entidade"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Value = "= Fields.NIPC"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Value = "= Fields.ContratoObjeto"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Value = "= Fields.ContratoData"
        '
        'TextBox39
        '
        Me.TextBox39.Format = "{0:N2}"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Value = "= Fields.ContratoValorDoContrato"
        '
        'TextBox45
        '
        Me.TextBox45.Format = "{0:N2}"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Value = "= Fields.ContratoPrecoContratual"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Value = "= Fields.ID"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Value = "= Fields.Tipo"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Value = "= Fields.VistoTribunalContasNumeroNegocio"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Value = "= Fields.VistoTribunalContasData"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Value = "= Fields.InicioExecucao"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Value = "= Fields.PrazoExecucao"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Value = "= Fields.DataPrimeiroPagamento"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Value = "= Fields.PagamentosNoPeriodoTrabalhosNormais"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Value = "= Fields.PagamentosNoPeriodoRevisaoPrecos"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Value = "= Fields.PagamentosNoPeriodoTrabalhosAMais"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Value = "= Fields.PagamentosNoPeriodoTrabalhosSuprimentoErrosOmissoes"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Value = "= Fields.PagamentosNoPeriodoOutrosTrabalhos"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Value = "= Fields.PagamentosAcumuladosTrabalhosNormais"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Value = "= Fields.PagamentosAcumuladosRevisaoPrecos"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Value = "= Fields.PagamentosAcumuladosTrabalhosAMais"
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Value = "= Fields.PagamentosAcumuladosTrabalhosSuprimentoErrosOmissoes"
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Value = "= Fields.PagamentosAcumuladosOutrosTrabalhos"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Value = "= Fields.ProcedimentosContratacao"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Value = "= Fields.MECPLei"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Value = "= Fields.ContratosAdicionais"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Value = "= Fields.ContratosCOVID19"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Value = "= Fields.Observacoes"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox2, Me.TextBox548, Me.TextBox549, Me.TextBox9})
        Me.Panel4.Name = "Panel4"
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Value = "{Fields.Responsavel}"
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Value = "Em {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.OresponsavelEmAno}"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Value = "_______________________________________"
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Value = "Em {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmMes} de {Fields.ConselheiroAdministracaoEmAno}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Value = "_______________________________________"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox330, Me.TextBox331, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Value = "Impresso em: {Now()}"
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Value = "= Fields.NomeRelatorio"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(C076b.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'C076b
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        Me.Name = "C076b"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(42.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
