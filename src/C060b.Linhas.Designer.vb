Partial Class C060b
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim FormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim DetailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'FormattingRule42
        '
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= Fields.NaoMostrarValores", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule42.Style.Color = System.Drawing.Color.White
        FormattingRule42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox197.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox197.Format = "{0:0.00}"
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox197.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox197.Style.Font.Name = "Times New Roman"
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox197.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Style.Visible = True
        Me.TextBox197.TextWrap = False
        Me.TextBox197.Value = "= Fields.DespPorPagarPeriodoAnt"
        '
        'TextBox198
        '
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox198.Format = "{0:0.00}"
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox198.Style.Font.Name = "Times New Roman"
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox198.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Style.Visible = True
        Me.TextBox198.TextWrap = False
        Me.TextBox198.Value = "= Fields.DotacoesCorrigidas"
        '
        'TextBox199
        '
        Me.TextBox199.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox199.Format = "{0:0.00}"
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox199.Style.Font.Name = "Times New Roman"
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox200.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox200.Format = "{0:0.00}"
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox200.Style.Font.Name = "Times New Roman"
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox201.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox201.Format = "{0:0.00}"
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox201.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox201.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox201.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox201.Style.Font.Name = "Times New Roman"
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox202.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox202.Format = "{0:0.00}"
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox202.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox202.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox202.Style.Font.Name = "Times New Roman"
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox203.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox203.Format = "{0:0.00}"
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Font.Name = "Times New Roman"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox204.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox204.Format = "{0:0.00}"
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.Font.Name = "Times New Roman"
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox205.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox205.Format = "{0:0.00}"
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6180001497268677R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.Font.Name = "Times New Roman"
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox205.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Style.Visible = True
        Me.TextBox205.StyleName = ""
        Me.TextBox205.TextWrap = False
        Me.TextBox205.Value = "= Fields.DespPagasBrutas"
        '
        'TextBox208
        '
        Me.TextBox208.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox208.Format = "{0:0.00}"
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7500015497207642R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox208.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Font.Name = "Times New Roman"
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox209.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox209.Format = "{0:0.00}"
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6177098751068115R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Font.Name = "Times New Roman"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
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
        Me.TextBox210.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox210.Format = "{0:0.00}"
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0122916698455811R), Telerik.Reporting.Drawing.Unit.Cm(0.54479217529296875R))
        Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox210.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox210.Style.Font.Name = "Times New Roman"
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Style.Visible = True
        Me.TextBox210.StyleName = ""
        Me.TextBox210.TextWrap = False
        Me.TextBox210.Value = "= Fields.DespPagasLiqPTotal"
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox15.Format = "{0:0.00}"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6560419797897339R), Telerik.Reporting.Drawing.Unit.Cm(0.54479235410690308R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Font.Name = "Times New Roman"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= Fields.CompTransitar"
        '
        'TextBox20
        '
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox20.Format = "{0:0.00}"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.54479235410690308R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox20.Style.Font.Name = "Times New Roman"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "= Fields.ObrigPorPagar"
        '
        'Table7
        '
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(51.990047454833984R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180009841918945R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180009841918945R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.499996185302734R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.18000030517578R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.120006561279297R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.559999465942383R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(18.500001907348633R)))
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
        TableGroup16.Name = "tableGroup8"
        TableGroup16.ReportItem = Me.TextBox164
        TableGroup17.Name = "tableGroup9"
        TableGroup17.ReportItem = Me.TextBox166
        TableGroup18.Name = "group49"
        TableGroup18.ReportItem = Me.TextBox167
        TableGroup19.Name = "group52"
        TableGroup19.ReportItem = Me.TextBox169
        TableGroup20.Name = "group54"
        TableGroup20.ReportItem = Me.TextBox170
        TableGroup21.Name = "group53"
        TableGroup21.ReportItem = Me.TextBox172
        TableGroup22.Name = "group51"
        TableGroup22.ReportItem = Me.TextBox187
        TableGroup23.Name = "group50"
        TableGroup23.ReportItem = Me.TextBox188
        TableGroup24.Name = "group48"
        TableGroup24.ReportItem = Me.TextBox189
        TableGroup25.Name = "tableGroup10"
        TableGroup25.ReportItem = Me.TextBox190
        TableGroup26.Name = "group47"
        TableGroup26.ReportItem = Me.TextBox191
        TableGroup27.Name = "group46"
        TableGroup27.ReportItem = Me.TextBox192
        TableGroup28.Name = "group45"
        TableGroup28.ReportItem = Me.TextBox193
        TableGroup29.Name = "group57"
        TableGroup29.ReportItem = Me.TextBox194
        TableGroup30.Name = "group56"
        TableGroup30.ReportItem = Me.TextBox195
        Me.Table7.ColumnGroups.Add(TableGroup16)
        Me.Table7.ColumnGroups.Add(TableGroup17)
        Me.Table7.ColumnGroups.Add(TableGroup18)
        Me.Table7.ColumnGroups.Add(TableGroup19)
        Me.Table7.ColumnGroups.Add(TableGroup20)
        Me.Table7.ColumnGroups.Add(TableGroup21)
        Me.Table7.ColumnGroups.Add(TableGroup22)
        Me.Table7.ColumnGroups.Add(TableGroup23)
        Me.Table7.ColumnGroups.Add(TableGroup24)
        Me.Table7.ColumnGroups.Add(TableGroup25)
        Me.Table7.ColumnGroups.Add(TableGroup26)
        Me.Table7.ColumnGroups.Add(TableGroup27)
        Me.Table7.ColumnGroups.Add(TableGroup28)
        Me.Table7.ColumnGroups.Add(TableGroup29)
        Me.Table7.ColumnGroups.Add(TableGroup30)
        Me.Table7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox137, Me.TextBox138, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox158, Me.TextBox160, Me.TextBox161, Me.TextBox163, Me.TextBox164, Me.TextBox166, Me.TextBox167, Me.TextBox169, Me.TextBox170, Me.TextBox172, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195})
        Me.Table7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table7.Name = "Table7"
        DetailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailTableGroup6.Name = "detailTableGroup3"
        Me.Table7.RowGroups.Add(DetailTableGroup6)
        Me.Table7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(286.47003173828125R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.Table7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Table7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Table7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.Table7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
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
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0119998455047607R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803R))
        Me.TextBox128.Style.Visible = False
        Me.TextBox128.StyleName = ""
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6179999113082886R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000610947609R))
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
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803R))
        Me.TextBox161.Style.Visible = False
        Me.TextBox161.StyleName = ""
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6559998989105225R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803R))
        Me.TextBox163.Style.Visible = False
        Me.TextBox163.StyleName = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.TextBox41, Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox46, Me.TextBox42})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.919999122619629R), Telerik.Reporting.Drawing.Unit.Cm(3.1485416889190674R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8609714508056641R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox43.Style.Font.Name = "Times New Roman"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Ano: {Fields.Ano}"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1485416889190674R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.9197998046875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox41.Style.Font.Name = "Times New Roman"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Fonte financiamento/Actividade: {Fields.FonteFinanciamento} / {Fields.Actividade" &
    "Economica}"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6139582395553589R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699901580810547R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2489583492279053R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700202941894531R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.116666555404663R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700202941894531R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Maroon
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.28874969482422R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.58208334445953369R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.434166669845581R))
    End Sub

End Class
