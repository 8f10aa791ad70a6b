Partial Class C060a
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim TableGroup1 = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup5 = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 = New Telerik.Reporting.TableGroup()
        '
        'TableGroup2
        '
        TableGroup2.Name = "group2"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup1.Name = "detailTableGroup1"
        Me.Table8.RowGroups.Add(TableGroup1)

        Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.41589355468751R), Telerik.Reporting.Drawing.Unit.Cm(2.0862503051757813R))
        Me.Table8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Table8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Table8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        '
        'FormattingRule1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.Negrito", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Font.Bold = True
        FormattingRule1.Style.Font.Name = "Times New Roman"
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        FormattingRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        FormattingRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1989989280700684R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox196.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox196.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox196.Style.Font.Name = "Times New Roman"
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox196.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox196.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.TextWrap = False
        Me.TextBox196.Value = "= Fields.ClassifDetalhada"
        '
        'FormattingRule2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.NaoMostrarValores", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Color = System.Drawing.Color.White
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox197.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox197.Format = "{0:0.00}"
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox197.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox197.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox197.Style.Font.Name = "Times New Roman"
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox197.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Style.Visible = True
        Me.TextBox197.TextWrap = False
        Me.TextBox197.Value = "= Fields.DespPorPagarPeriodoAnt"
        '
        'TextBox198
        '
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox198.Format = "{0:0.00}"
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox198.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.Font.Name = "Times New Roman"
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Style.Visible = True
        Me.TextBox198.TextWrap = False
        Me.TextBox198.Value = "= Fields.DotacoesCorrigidas"
        '
        'TextBox199
        '
        Me.TextBox199.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox199.Format = "{0:0.00}"
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox199.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.Font.Name = "Times New Roman"
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox199.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Style.Visible = True
        Me.TextBox199.StyleName = ""
        Me.TextBox199.TextWrap = False
        Me.TextBox199.Value = "= Fields.Cativos"
        '
        'TextBox200
        '
        Me.TextBox200.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox200.Format = "{0:0.00}"
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox200.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox200.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox200.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.Font.Name = "Times New Roman"
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox200.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Style.Visible = True
        Me.TextBox200.StyleName = ""
        Me.TextBox200.TextWrap = False
        Me.TextBox200.Value = "= Fields.Descativos"
        '
        'TextBox201
        '
        Me.TextBox201.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox201.Format = "{0:0.00}"
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox201.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox201.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox201.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox201.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox201.Style.Font.Name = "Times New Roman"
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox201.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Style.Visible = True
        Me.TextBox201.StyleName = ""
        Me.TextBox201.TextWrap = False
        Me.TextBox201.Value = "= Fields.DotacoesDisp"
        '
        'TextBox202
        '
        Me.TextBox202.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox202.Format = "{0:0.00}"
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox202.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox202.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox202.Style.Font.Name = "Times New Roman"
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox202.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Style.Visible = True
        Me.TextBox202.StyleName = ""
        Me.TextBox202.TextWrap = False
        Me.TextBox202.Value = "= Fields.Cabimentos"
        '
        'TextBox203
        '
        Me.TextBox203.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox203.Format = "{0:0.00}"
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox203.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox203.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Font.Name = "Times New Roman"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox203.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Style.Visible = True
        Me.TextBox203.StyleName = ""
        Me.TextBox203.TextWrap = False
        Me.TextBox203.Value = "= Fields.Compromissos"
        '
        'TextBox204
        '
        Me.TextBox204.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox204.Format = "{0:0.00}"
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox204.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox204.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.Font.Name = "Times New Roman"
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox204.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Style.Visible = True
        Me.TextBox204.StyleName = ""
        Me.TextBox204.TextWrap = False
        Me.TextBox204.Value = "= Fields.Obrigacoes"
        '
        'TextBox205
        '
        Me.TextBox205.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox205.Format = "{0:0.00}"
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox205.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.Font.Name = "Times New Roman"
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox205.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Style.Visible = True
        Me.TextBox205.StyleName = ""
        Me.TextBox205.TextWrap = False
        Me.TextBox205.Value = "= Fields.DespPagasBrutas"
        '
        'TextBox206
        '
        Me.TextBox206.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox206.Format = "{0:0.00}"
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7502927780151367R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox206.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox206.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox206.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox206.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.Font.Name = "Times New Roman"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox206.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Style.Visible = True
        Me.TextBox206.StyleName = ""
        Me.TextBox206.TextWrap = False
        Me.TextBox206.Value = "= Fields.RepEmitidas"
        '
        'TextBox207
        '
        Me.TextBox207.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox207.Format = "{0:0.00}"
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7502927780151367R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox207.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox207.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox207.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox207.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox207.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox207.Style.Font.Name = "Times New Roman"
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox207.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Style.Visible = True
        Me.TextBox207.StyleName = ""
        Me.TextBox207.TextWrap = False
        Me.TextBox207.Value = "= Fields.RepRecebidas"
        '
        'TextBox208
        '
        Me.TextBox208.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox208.Format = "{0:0.00}"
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7500015497207642R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox208.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox208.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Font.Name = "Times New Roman"
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox208.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Style.Visible = True
        Me.TextBox208.StyleName = ""
        Me.TextBox208.TextWrap = False
        Me.TextBox208.Value = "= Fields.DespPagasLiqPanterior"
        '
        'TextBox209
        '
        Me.TextBox209.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox209.Format = "{0:0.00}"
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6177098751068115R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Font.Name = "Times New Roman"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Style.Visible = True
        Me.TextBox209.StyleName = ""
        Me.TextBox209.TextWrap = False
        Me.TextBox209.Value = "= Fields.DespPagasLiqPcorrente"
        '
        'TextBox210
        '
        Me.TextBox210.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox210.Format = "{0:0.00}"
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0122916698455811R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox210.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox210.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox210.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.Font.Name = "Times New Roman"
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Style.Visible = True
        Me.TextBox210.StyleName = ""
        Me.TextBox210.TextWrap = False
        Me.TextBox210.Value = "= Fields.DespPagasLiqPTotal"
        '
        'Table7
        '
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("Visible", "=IIF(Fields.NumPag=Fields.TotalPag, True, False)"))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(51.99003601074219R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180011749267578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180011749267578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.17999839782715R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.179996490478516R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.49999237060547R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.49999237060547R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.49999237060547R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.179996490478516R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.120014190673828R)))
        Me.Table7.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803R)))
        Me.Table7.Body.SetCellContent(0, 0, Me.TextBox125)
        Me.Table7.Body.SetCellContent(0, 1, Me.TextBox126)
        Me.Table7.Body.SetCellContent(0, 9, Me.TextBox127)
        Me.Table7.Body.SetCellContent(0, 12, Me.TextBox128)
        Me.Table7.Body.SetCellContent(0, 11, Me.TextBox129)
        Me.Table7.Body.SetCellContent(0, 10, Me.TextBox130)
        Me.Table7.Body.SetCellContent(0, 8, Me.TextBox137)
        Me.Table7.Body.SetCellContent(0, 2, Me.TextBox138)
        Me.Table7.Body.SetCellContent(0, 7, Me.TextBox153)
        Me.Table7.Body.SetCellContent(0, 6, Me.TextBox154)
        Me.Table7.Body.SetCellContent(0, 3, Me.TextBox155)
        Me.Table7.Body.SetCellContent(0, 5, Me.TextBox158)
        Me.Table7.Body.SetCellContent(0, 4, Me.TextBox160)
        Me.Table7.Body.SetCellContent(0, 14, Me.TextBox161)
        Me.Table7.Body.SetCellContent(0, 13, Me.TextBox163)
        TableGroup5.Name = "tableGroup8"
        TableGroup5.ReportItem = Me.TextBox164
        TableGroup7.Name = "tableGroup9"
        TableGroup7.ReportItem = Me.TextBox166
        TableGroup9.Name = "group49"
        TableGroup9.ReportItem = Me.TextBox167
        TableGroup11.Name = "group52"
        TableGroup11.ReportItem = Me.TextBox169
        TableGroup13.Name = "group54"
        TableGroup13.ReportItem = Me.TextBox170
        TableGroup15.Name = "group53"
        TableGroup15.ReportItem = Me.TextBox172
        TableGroup17.Name = "group51"
        TableGroup17.ReportItem = Me.TextBox187
        TableGroup19.Name = "group50"
        TableGroup19.ReportItem = Me.TextBox188
        TableGroup21.Name = "group48"
        TableGroup21.ReportItem = Me.TextBox189
        TableGroup23.Name = "tableGroup10"
        TableGroup23.ReportItem = Me.TextBox190
        TableGroup25.Name = "group47"
        TableGroup25.ReportItem = Me.TextBox191
        TableGroup27.Name = "group46"
        TableGroup27.ReportItem = Me.TextBox192
        TableGroup29.Name = "group45"
        TableGroup29.ReportItem = Me.TextBox193
        TableGroup31.Name = "group57"
        TableGroup31.ReportItem = Me.TextBox194
        TableGroup33.Name = "group56"
        TableGroup33.ReportItem = Me.TextBox195
        Me.Table7.ColumnGroups.Add(TableGroup5)
        Me.Table7.ColumnGroups.Add(TableGroup7)
        Me.Table7.ColumnGroups.Add(TableGroup9)
        Me.Table7.ColumnGroups.Add(TableGroup11)
        Me.Table7.ColumnGroups.Add(TableGroup13)
        Me.Table7.ColumnGroups.Add(TableGroup15)
        Me.Table7.ColumnGroups.Add(TableGroup17)
        Me.Table7.ColumnGroups.Add(TableGroup19)
        Me.Table7.ColumnGroups.Add(TableGroup21)
        Me.Table7.ColumnGroups.Add(TableGroup23)
        Me.Table7.ColumnGroups.Add(TableGroup25)
        Me.Table7.ColumnGroups.Add(TableGroup27)
        Me.Table7.ColumnGroups.Add(TableGroup29)
        Me.Table7.ColumnGroups.Add(TableGroup31)
        Me.Table7.ColumnGroups.Add(TableGroup33)
        Me.Table7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox137, Me.TextBox138, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox158, Me.TextBox160, Me.TextBox161, Me.TextBox163, Me.TextBox164, Me.TextBox166, Me.TextBox167, Me.TextBox169, Me.TextBox170, Me.TextBox172, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195})
        Me.Table7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.08655047416687R))
        Me.Table7.Name = "Table7"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "detailTableGroup3"
        Me.Table7.RowGroups.Add(TableGroup3)
        Me.Table7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.41006469726563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Table7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.Table7.Style.Visible = True
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.198999881744385R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox125.Style.Visible = False
        '
        'TextBox126
        '
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox126.Style.Visible = False
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox127.Style.Visible = False
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.75R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox128.Style.Visible = False
        Me.TextBox128.StyleName = ""
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.75R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox129.Style.Visible = False
        Me.TextBox129.StyleName = ""
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7499998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox130.Style.Visible = False
        Me.TextBox130.StyleName = ""
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox137.Style.Visible = False
        Me.TextBox137.StyleName = ""
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox138.Style.Visible = False
        Me.TextBox138.StyleName = ""
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox153.Style.Visible = False
        Me.TextBox153.StyleName = ""
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox154.Style.Visible = False
        Me.TextBox154.StyleName = ""
        '
        'TextBox155
        '
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox155.Style.Visible = False
        Me.TextBox155.StyleName = ""
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox158.Style.Visible = False
        Me.TextBox158.StyleName = ""
        '
        'TextBox160
        '
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000387430191R))
        Me.TextBox160.Style.Visible = False
        Me.TextBox160.StyleName = ""
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.01200008392334R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox161.Style.Visible = False
        Me.TextBox161.StyleName = ""
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000461935997R))
        Me.TextBox163.Style.Visible = False
        Me.TextBox163.StyleName = ""
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(18.304637908935547R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.59998893737793R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(21.899995803833008R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.392187118530273R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.392187118530273R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.392187118530273R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(26.392187118530273R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(19.203105926513672R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.135427474975586R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.135435104370117R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.135435104370117R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(25.135435104370117R)))
    End Sub
End Class
