Partial Public Class C022
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart3()

        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.TextBox28, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox94, Me.TextBox95})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988252639770508R), Telerik.Reporting.Drawing.Unit.Cm(1.7596300840377808R))
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0692667961120605R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=Fields.SaldoMedida017"
        Me.TextBox28.Format = ""
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0534470081329346R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.TextWrap = True
        Me.TextBox28.Value = "SALDO MEDIDA 017"
        Me.TextBox59.Format = ""
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.340042591094971R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0534470081329346R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox59.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.TextWrap = True
        Me.TextBox59.Value = "SALDO MEDIDA 019"
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.409209251403809R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox60.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "=Fields.SaldoMedida019"
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.409209251403809R), Telerik.Reporting.Drawing.Unit.Cm(0.9596297144889832R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox61.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "=Fields.SaldoMedida096"
        Me.TextBox62.Format = ""
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.340042591094971R), Telerik.Reporting.Drawing.Unit.Cm(0.9596297144889832R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0534470081329346R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox62.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.TextWrap = True
        Me.TextBox62.Value = "SALDO MEDIDA 096"
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0692667961120605R), Telerik.Reporting.Drawing.Unit.Cm(0.9596297144889832R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "=Fields.SaldoMedida095"
        Me.TextBox64.Format = ""
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.9596297144889832R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0534470081329346R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox64.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.TextWrap = True
        Me.TextBox64.Value = "SALDO MEDIDA 095"
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.764765739440918R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox94.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "=Fields.SaldoMedida102"
        Me.TextBox95.Format = ""
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.695598602294922R), Telerik.Reporting.Drawing.Unit.Cm(0.25962966680526733R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0534470081329346R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox95.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.TextWrap = True
        Me.TextBox95.Value = "SALDO MEDIDA 102"
        Me.Panel3.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSetores"))
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4, Me.TextBox71, Me.TextBox75, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(1.7599304914474487R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988052368164062R), Telerik.Reporting.Drawing.Unit.Cm(2.1995983123779297R))
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LstSetor"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.117096185684204R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5999701023101807R)))
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox65)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox66)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox67)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox68)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox69)
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox70)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox72)
        group16.Name = "group7"
        group16.ReportItem = Me.TextBox73
        group11.Name = "group9"
        group11.ReportItem = Me.TextBox74
        group17.Name = "group4"
        group17.ReportItem = Me.TextBox76
        group12.Name = "group1"
        group12.ReportItem = Me.TextBox77
        group13.Name = "group3"
        group13.ReportItem = Me.TextBox78
        group18.Name = "group5"
        group18.ReportItem = Me.TextBox79
        group14.Name = "group6"
        group14.ReportItem = Me.TextBox80
        Me.Table4.ColumnGroups.Add(group16)
        Me.Table4.ColumnGroups.Add(group11)
        Me.Table4.ColumnGroups.Add(group17)
        Me.Table4.ColumnGroups.Add(group12)
        Me.Table4.ColumnGroups.Add(group13)
        Me.Table4.ColumnGroups.Add(group18)
        Me.Table4.ColumnGroups.Add(group14)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5996994972229004R), Telerik.Reporting.Drawing.Unit.Cm(0.09979929774999619R))
        Me.Table4.Name = "Table4"
        group15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group15.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(group15)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.819673538208008R), Telerik.Reporting.Drawing.Unit.Cm(1.4400001764297485R))
        Me.Table4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.Table4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Table4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.Color = System.Drawing.Color.Firebrick
        Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox65.Format = ""
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170952320098877R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox65.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "=Fields.Receitas"
        Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170952320098877R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = "=Fields.Despesas"
        Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox67.Format = ""
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170952320098877R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "= Fields.Saldo"
        Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170969009399414R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox68.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "= Fields.PorPagar"
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117095947265625R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "= Fields.Requisicao"
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.Color = System.Drawing.Color.Firebrick
        Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170969009399414R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox70.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.StyleName = ""
        Me.TextBox70.Value = "=Fields.Setor"
        Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1170969009399414R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox72.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.StyleName = ""
        Me.TextBox72.Value = "=Fields.FF"
        Me.TextBox71.Format = ""
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5996994972229004R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117096424102783R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox71.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.TextWrap = True
        Me.TextBox71.Value = "TOTAL"
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.716996192932129R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168949604034424R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox75.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = " "
        Me.TextBox81.Format = ""
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.834091663360596R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168956756591797R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox81.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox81.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.StyleName = ""
        Me.TextBox81.Value = "=Fields.TotalReceitasSetor"
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.951188087463379R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168956756591797R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox82.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "=Fields.TotalDespesasSetor"
        Me.TextBox83.Format = ""
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.068284034729004R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1168956756591797R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox83.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.StyleName = ""
        Me.TextBox83.Value = "= Fields.TotalSaldoSetor"
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.185379981994629R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1183199882507324R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox84.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox84.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "= Fields.TotalPorPagarSetor"
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.31440544128418R), Telerik.Reporting.Drawing.Unit.Cm(1.5399996042251587R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.104966878890991R), Telerik.Reporting.Drawing.Unit.Cm(0.5999699831008911R))
        Me.TextBox85.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "= Fields.TotalRequisicaoSetor"
        Me.TextBox38.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox38.Format = ""
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.9597275257110596R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.989999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox38.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "Totais por FF/Atividade"
        Me.TextBox86.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox86.Format = ""
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.857895374298096R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1235015392303467R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox86.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.TotalReceitasFF"
        Me.TextBox87.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.981595039367676R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.110291004180908R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox87.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.StyleName = ""
        Me.TextBox87.Value = "=Fields.TotalDespesasFF"
        Me.TextBox88.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox88.Format = ""
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.092087745666504R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.117096424102783R), Telerik.Reporting.Drawing.Unit.Cm(0.5999700427055359R))
        Me.TextBox88.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.StyleName = ""
        Me.TextBox88.Value = "= Fields.TotalSaldoFF"
        Me.TextBox89.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraResumo"))
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.209383964538574R), Telerik.Reporting.Drawing.Unit.Cm(6.000129222869873R))
        Me.TextBox89.Name = "TextBox89"

    End Sub
End Class
