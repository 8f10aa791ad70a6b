Partial Class C022
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomeEscola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogoCentral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogoDireita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogoEsquerda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObjectDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxEscola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelfEscola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailEscola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox89
        '
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168949604034424R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox89.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.StyleName = ""
        Me.TextBox89.Value = "= Fields.TotalPorPagarFF"
        '
        'TextBox90
        '
        Me.TextBox90.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.326480865478516R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168956756591797R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox90.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.StyleName = ""
        Me.TextBox90.Value = "= Fields.TotalRequisicaoFF"
        '
        'TextBox91
        '
        Me.TextBox91.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5066041946411133R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168973445892334R), Telerik.Reporting.Drawing.Unit.Cm(0.5999701023101807R))
        Me.TextBox91.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.StyleName = ""
        Me.TextBox91.Value = "TOTAL"
        '
        'TextBox92
        '
        Me.TextBox92.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.740798473358154R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.116895914077759R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox92.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "=Fields.TotalOrcamentoFF"
        '
        'TextBox93
        '
        Me.TextBox93.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.623701810836792R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170969009399414R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox93.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.StyleName = ""
        Me.TextBox93.Value = " "
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LstDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.051920175552368R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1172597408294678R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox18)
        group1.Name = "group"
        group2.Name = "group7"
        group3.Name = "group9"
        group4.Name = "group8"
        group5.Name = "group4"
        group6.Name = "group1"
        group7.Name = "group3"
        group8.Name = "group5"
        group9.Name = "group6"
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox10, Me.TextBox4, Me.TextBox7, Me.TextBox9, Me.TextBox12, Me.TextBox14, Me.TextBox16, Me.TextBox18})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.Table1.Name = "Table1"
        group10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group10.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(group10)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.989999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Firebrick
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox2.Format = ""
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.051920175552368R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "= Fields.Rubrica"
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox10.Format = ""
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "=Fields.Receitas"
        '
        'TextBox4
        '
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "=Fields.Despesas"
        '
        'TextBox7
        '
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox7.Format = ""
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1172590255737305R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= Fields.Saldo"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "= Fields.PorPagar"
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1172597408294678R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.Requisicao"
        '
        'TextBox14
        '
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "=Fields.FF"
        '
        'TextBox16
        '
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=Fields.Orcamento"
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117260694503784R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=Fields.Atividade"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.099899768829346R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox332})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988454818725586R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.101666450500488R), Telerik.Reporting.Drawing.Unit.Cm(0.23124994337558746R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5143749713897705R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.98875617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3820831775665283R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.98875617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Maroon
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.689791679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.23124994337558746R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4762499928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.23124994337558746R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox332
        '
        Me.TextBox332.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1287190915254541E-07R), Telerik.Reporting.Drawing.Unit.Cm(2.6995832920074463R))
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988452911376953R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Maroon
        Me.TextBox332.Style.Color = System.Drawing.Color.White
        Me.TextBox332.Style.Font.Bold = True
        Me.TextBox332.Style.Font.Name = "Tahoma"
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= Fields.TituloRelatorio"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23624823987483978R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Contabilidade.C062)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5757741928100586R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox330, Me.TextBox331, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.17577415704727173R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.814591407775879R), Telerik.Reporting.Drawing.Unit.Cm(0.8185446858406067R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox330
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Visible = False
        Me.TextBox330.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox330.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9945162534713745R))
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox330.Style.Color = System.Drawing.Color.Gray
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox330.Value = "Impresso em: {Now()}"
        '
        'TextBox331
        '
        Me.TextBox331.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.17557652294635773R))
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
        Me.TextBox331.Style.Color = System.Drawing.Color.Gray
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox331.Value = "= Fields.NomeRelatorio"
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.81479263305664R), Telerik.Reporting.Drawing.Unit.Cm(0.5756237506866455R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.81479263305664R), Telerik.Reporting.Drawing.Unit.Cm(0.17557652294635773R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.3799999952316284R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814790725708008R), Telerik.Reporting.Drawing.Unit.Cm(0.9945162534713745R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.999899387359619R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(11.930057525634766R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.TextBox38, Me.Table2, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.Table3, Me.TextBox58, Me.TextBox56, Me.TextBox57, Me.TextBox55, Me.Panel1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'C022
        '
        Me.DataSource = Me.ObjectDataSource1
        group11.GroupFooter = Me.groupFooterSection
        group11.GroupHeader = Me.groupHeaderSection
        group11.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "C022"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20R)
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomeEscola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogoCentral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogoDireita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogoEsquerda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObjectDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxEscola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelfEscola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailEscola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
