Partial Class C060b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponentPart5()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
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
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.891874313354492R), Telerik.Reporting.Drawing.Unit.Cm(3.1485416889190674R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7988004684448242R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox42.Style.Font.Name = "Times New Roman"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Unidade monetária: {Fields.UnidadeMonetaria}"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(5.4489245414733887R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3355481624603271R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox49, Me.TextBox50, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.Panel15})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.PrintOnFirstPage = True
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9898917675018311R), Telerik.Reporting.Drawing.Unit.Cm(1.9355487823486328R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.599897384643555R), Telerik.Reporting.Drawing.Unit.Cm(0.69999927282333374R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.7292988300323486R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox49.Style.Color = System.Drawing.Color.Gray
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox49.Value = "Impresso em: {Now()}"
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.9355487823486328R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.989591121673584R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Gray
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox50.Value = "= Fields.NomeRelatorio"
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.589988708496094R), Telerik.Reporting.Drawing.Unit.Cm(2.3157484531402588R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9953196048736572R), Telerik.Reporting.Drawing.Unit.Cm(0.41667515039443969R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.589988708496094R), Telerik.Reporting.Drawing.Unit.Cm(1.9355487823486328R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9953184127807617R), Telerik.Reporting.Drawing.Unit.Cm(0.3799999952316284R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.58468246459961R), Telerik.Reporting.Drawing.Unit.Cm(2.732623815536499R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0006256103515625R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Panel15.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox44, Me.TextBox548, Me.TextBox549, Me.TextBox45})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(287.00201416015625R), Telerik.Reporting.Drawing.Unit.Cm(1.8677074909210205R))
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(3.784894886393886E-07R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.598122596740723R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox545.Style.Font.Name = "Times New Roman"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox545.Value = "{Fields.Responsavel}"
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.598122596740723R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox547.Style.Font.Name = "Times New Roman"
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox547.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "Em {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.Oresponsa" &
    "velEmAno}"
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.43522483110427856R))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox44.Style.Font.Name = "Times New Roman"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox44.Value = ""
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.111658096313477R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.478131294250488R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox548.Style.Font.Name = "Times New Roman"
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox548.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.111457824707031R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.478331565856934R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox549.Style.Font.Name = "Times New Roman"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox549.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "Em {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmM" &
    "es} de {Fields.ConselheiroAdministracaoEmAno}"
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.511458396911621R), Telerik.Reporting.Drawing.Unit.Cm(1.4000004529953003R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2000007629394531R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox45.Style.Font.Name = "Times New Roman"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox45.Value = ""
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50010031461715698R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table7})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.Visible = False
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group7"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "C060b"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(287.00201416015625R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
