Partial Public Class C060a
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.539999783039093R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox107)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox108)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox109)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox110)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox112)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox114)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox115)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox116)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox117)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox118)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox119)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox120)
        Group3.Name = "group"
        Group2.ChildGroups.Add(Group3)
        Group2.Name = "group11"
        Group2.ReportItem = Me.TextBox28
        Group1.ChildGroups.Add(Group2)
        Group1.Name = "tableGroup"
        Group1.ReportItem = Me.TextBox121
        Group6.Name = "group3"
        Group5.ChildGroups.Add(Group6)
        Group5.Name = "group15"
        Group5.ReportItem = Me.TextBox14
        Group4.ChildGroups.Add(Group5)
        Group4.Name = "group1"
        Group4.ReportItem = Me.TextBox122
        Group9.Name = "group5"
        Group8.ChildGroups.Add(Group9)
        Group8.Name = "group17"
        Group8.ReportItem = Me.txtAno1
        Group11.Name = "group12"
        Group10.ChildGroups.Add(Group11)
        Group10.Name = "group18"
        Group10.ReportItem = Me.txtAno2
        Group13.Name = "group10"
        Group12.ChildGroups.Add(Group13)
        Group12.Name = "group19"
        Group12.ReportItem = Me.txtAno3
        Group15.Name = "group8"
        Group14.ChildGroups.Add(Group15)
        Group14.Name = "group20"
        Group14.ReportItem = Me.txtAno4
        Group17.Name = "group14"
        Group16.ChildGroups.Add(Group17)
        Group16.Name = "group21"
        Group16.ReportItem = Me.TextBox19
        Group7.ChildGroups.Add(Group8)
        Group7.ChildGroups.Add(Group10)
        Group7.ChildGroups.Add(Group12)
        Group7.ChildGroups.Add(Group14)
        Group7.ChildGroups.Add(Group16)
        Group7.Name = "tableGroup2"
        Group7.ReportItem = Me.TextBox123
        Group20.Name = "group6"
        Group19.ChildGroups.Add(Group20)
        Group19.Name = "group22"
        Group19.ReportItem = Me.txtObAno1
        Group22.Name = "group16"
        Group21.ChildGroups.Add(Group22)
        Group21.Name = "group23"
        Group21.ReportItem = Me.txtObAno2
        Group24.Name = "group13"
        Group23.ChildGroups.Add(Group24)
        Group23.Name = "group25"
        Group23.ReportItem = Me.txtObAno3
        Group26.Name = "group9"
        Group25.ChildGroups.Add(Group26)
        Group25.Name = "group26"
        Group25.ReportItem = Me.txtObAno4
        Group28.Name = "group4"
        Group27.ChildGroups.Add(Group28)
        Group27.Name = "group39"
        Group27.ReportItem = Me.TextBox26
        Group18.ChildGroups.Add(Group19)
        Group18.ChildGroups.Add(Group21)
        Group18.ChildGroups.Add(Group23)
        Group18.ChildGroups.Add(Group25)
        Group18.ChildGroups.Add(Group27)
        Group18.Name = "tableGroup5"
        Group18.ReportItem = Me.TextBox124
        Me.Table6.ColumnGroups.Add(Group1)
        Me.Table6.ColumnGroups.Add(Group4)
        Me.Table6.ColumnGroups.Add(Group7)
        Me.Table6.ColumnGroups.Add(Group18)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox112, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox28, Me.TextBox122, Me.TextBox14, Me.TextBox123, Me.txtAno1, Me.txtAno2, Me.txtAno3, Me.txtAno4, Me.TextBox19, Me.TextBox124, Me.txtObAno1, Me.txtObAno2, Me.txtObAno3, Me.txtObAno4, Me.TextBox26})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5867509841918945R))
        Me.Table6.Name = "Table6"
        Group29.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group29.Name = "detailTableGroup"
        Me.Table6.RowGroups.Add(Group29)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.11822509765625R), Telerik.Reporting.Drawing.Unit.Cm(1.8043749332427979R))
        Me.Table6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Table6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Table6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.NaoMostrarValores", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Color = System.Drawing.Color.White
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox107.Format = "{0:0.00}"
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8304651975631714R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Name = "Times New Roman"
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox107.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox107.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.TextWrap = False
        Me.TextBox107.Value = "= Fields.CompTransitar"
        Me.TextBox108.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox108.Format = "{0:0.00}"
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.190000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999618530273R))
        Me.TextBox108.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Font.Name = "Times New Roman"
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox108.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox108.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.TextWrap = False
        Me.TextBox108.Value = "= Fields.CompAssumidosFutN1"
        Me.TextBox109.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox109.Format = "{0:0.00}"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9203091859817505R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Font.Name = "Times New Roman"
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox109.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.TextWrap = False
        Me.TextBox109.Value = "= Fields.ObrigPFuturosN1"
        Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox110.Format = "{0:0.00}"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5399998426437378R))
        Me.TextBox110.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Font.Name = "Times New Roman"
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox110.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.TextWrap = False
        Me.TextBox110.Value = "= Fields.ObrigPorPagar"
        Me.TextBox112.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox112.Format = "{0:0.00}"
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6392204761505127R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox112.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Font.Name = "Times New Roman"
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox112.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.StyleName = ""
        Me.TextBox112.TextWrap = False
        Me.TextBox112.Value = "= Fields.CompAssumidosFutN4"
        Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox114.Format = "{0:0.00}"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6392204761505127R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Font.Name = "Times New Roman"
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox114.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.TextWrap = False
        Me.TextBox114.Value = "= Fields.CompAssumidosFutN3"
        Me.TextBox115.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox115.Format = "{0:0.00}"
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6392204761505127R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Font.Name = "Times New Roman"
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox115.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.StyleName = ""
        Me.TextBox115.TextWrap = False
        Me.TextBox115.Value = "= Fields.CompAssumidosFutN2"
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox116.Format = "{0:0.00}"
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6392204761505127R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox116.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Font.Name = "Times New Roman"
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox116.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.TextWrap = False
        Me.TextBox116.Value = "= Fields.CompAssumodosFutPSeguintes"
        Me.TextBox117.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox117.Format = "{0:0.00}"
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135436058044434R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Font.Name = "Times New Roman"
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox117.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.StyleName = ""
        Me.TextBox117.TextWrap = False
        Me.TextBox117.Value = "= Fields.ObrigPfuturosSeguintes"
        Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox118.Format = "{0:0.00}"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135436058044434R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox118.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Font.Name = "Times New Roman"
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox118.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.TextWrap = False
        Me.TextBox118.Value = "= Fields.ObrigPfuturosN4"
        Me.TextBox119.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox119.Format = "{0:0.00}"
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135436058044434R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Font.Name = "Times New Roman"
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox119.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.StyleName = ""
        Me.TextBox119.TextWrap = False
        Me.TextBox119.Value = "= Fields.ObrigPfuturosN3"
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox120.Format = "{0:0.00}"
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513542413711548R), Telerik.Reporting.Drawing.Unit.Cm(0.5399999022483826R))
        Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Font.Name = "Times New Roman"
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox120.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox120.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.StyleName = ""
        Me.TextBox120.TextWrap = False
        Me.TextBox120.Value = "= Fields.ObrigPfuturosN2"
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("Visible", "=IIF(Fields.NumPag=Fields.TotalPag, True, False)"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(18.313549041748047R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.59998893737793R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(21.900007247924805R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.389995574951172R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.390005111694336R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.390005111694336R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.390005111694336R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.19999122619629R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.139989852905273R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.139989852905273R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.139989852905273R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.139989852905273R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox5)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox23)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox24)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox25)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox55)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox59)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox64)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox65)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox66)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox68)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox69)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox70)
        Group30.Name = "tableGroup9"
        Group30.ReportItem = Me.TextBox72
        Group31.Name = "group49"
        Group31.ReportItem = Me.TextBox73
        Group32.Name = "group52"
        Group32.ReportItem = Me.TextBox77
        Group33.Name = "group54"
        Group33.ReportItem = Me.TextBox79
        Group34.Name = "group53"
        Group34.ReportItem = Me.TextBox82
        Group35.Name = "group51"
        Group35.ReportItem = Me.TextBox83
        Group36.Name = "group50"
        Group36.ReportItem = Me.TextBox85
        Group37.Name = "group48"
        Group37.ReportItem = Me.TextBox86
        Group38.Name = "tableGroup10"
        Group38.ReportItem = Me.TextBox88
        Group39.Name = "group47"
        Group39.ReportItem = Me.TextBox101
        Group40.Name = "group46"
        Group40.ReportItem = Me.TextBox102
        Group41.Name = "group45"
        Group41.ReportItem = Me.TextBox103
        Me.Table5.ColumnGroups.Add(Group30)
        Me.Table5.ColumnGroups.Add(Group31)
        Me.Table5.ColumnGroups.Add(Group32)
        Me.Table5.ColumnGroups.Add(Group33)
        Me.Table5.ColumnGroups.Add(Group34)
        Me.Table5.ColumnGroups.Add(Group35)
        Me.Table5.ColumnGroups.Add(Group36)
        Me.Table5.ColumnGroups.Add(Group37)
        Me.Table5.ColumnGroups.Add(Group38)
        Me.Table5.ColumnGroups.Add(Group39)
        Me.Table5.ColumnGroups.Add(Group40)
        Me.Table5.ColumnGroups.Add(Group41)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox55, Me.TextBox59, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox72, Me.TextBox73, Me.TextBox77, Me.TextBox79, Me.TextBox82, Me.TextBox83, Me.TextBox85, Me.TextBox86, Me.TextBox88, Me.TextBox101, Me.TextBox102, Me.TextBox103})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.391325950622559R))
        Me.Table5.Name = "Table5"
        Group42.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group42.Name = "detailTableGroup3"
        Me.Table5.RowGroups.Add(Group42)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.133544921875R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Table5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Table5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.Table5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.Table5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.Table5.Style.Visible = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8311313390731812R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox5.Style.Visible = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox23.Style.Visible = False
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox24.Style.Visible = False
        Me.TextBox24.StyleName = ""
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.514000177383423R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox25.Style.Visible = False
        Me.TextBox25.StyleName = ""
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox55.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox55.Style.Visible = False
        Me.TextBox55.StyleName = ""
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox59.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox59.Style.Visible = False
        Me.TextBox59.StyleName = ""
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox64.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox64.Style.Visible = False
        Me.TextBox64.StyleName = ""
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.639000177383423R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox65.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox65.Style.Visible = False
        Me.TextBox65.StyleName = ""
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox66.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox66.Style.Visible = False
        Me.TextBox66.StyleName = ""
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.18999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox68.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox68.Style.Visible = False
        Me.TextBox68.StyleName = ""
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000002384185791R))
        Me.TextBox69.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox69.Style.Visible = False
        Me.TextBox69.StyleName = ""
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.10000003129243851R))
        Me.TextBox70.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox70.Style.Visible = False
        Me.TextBox70.StyleName = ""
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.TextBox41, Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox46, Me.TextBox42})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.919999122619629R), Telerik.Reporting.Drawing.Unit.Cm(3.1485416889190674R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.860971450805664R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.Font.Name = "Times New Roman"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Ano: {Fields.Ano}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1485416889190674R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.9197998046875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox41.Style.Font.Name = "Times New Roman"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Fonte financiamento/Actividade: {Fields.FonteFinanciamento} / {Fields.Actividade" & _
    "Economica}"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6139582395553589R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699901580810547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
End Class
