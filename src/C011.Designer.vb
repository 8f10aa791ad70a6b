Option Strict Off
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class C011
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox330 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox331 As Telerik.Reporting.TextBox
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox332 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox352 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox351 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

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
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.TextBox332 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox330 = New Telerik.Reporting.TextBox()
        Me.TextBox331 = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(1.8400301933288574R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "Data"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(3.999999761581421R), Unit.Cm(1.8400301933288574R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.Value = "Descrição dos documentos"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(1.8400301933288574R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "Nº do Doc."
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(1.8400301933288574R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "Col. caixa"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(1.0000001192092896R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "Débito"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(2.499999761581421R), Unit.Cm(1.0000001192092896R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "Crédito"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(5.000001430511475R), Unit.Cm(0.8400300741195679R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox21.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox21.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "MOV. RECEITAS E DESPESAS"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(1.0000001192092896R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox17.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox17.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "Débito"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(2.5000007152557373R), Unit.Cm(1.000000238418579R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox23.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox23.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "Crédito"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(5.000001430511475R), Unit.Cm(0.8400300741195679R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox22.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox22.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox22.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "MOV. DA C/ DE DEPÓSITO"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Unit.Cm(4.703310012817383R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.TextBox20, Me.TextBox13, Me.TextBox18, Me.TextBox1, Me.TextBox8, Me.TextBox14, Me.TextBox19, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = BorderType.None
        Me.groupFooterSection.Style.BorderWidth.Top = Unit.Point(0.5R)
        Me.groupFooterSection.Style.Visible = True
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox352, Me.TextBox549, Me.TextBox548, Me.TextBox351, Me.TextBox547, Me.TextBox545})
        Me.Panel1.Location = New PointU(Unit.Cm(0.00020024616969749331R), Unit.Cm(2.3598995208740234R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New SizeU(Unit.Cm(19.998327255249023R), Unit.Cm(2.3434107303619385R))
        '
        'TextBox352
        '
        Me.TextBox352.Location = New PointU(Unit.Cm(10.398124694824219R), Unit.Cm(1.4897289276123047R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New SizeU(Unit.Cm(9.600200653076172R), Unit.Cm(0.4352240264415741R))
        Me.TextBox352.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Top = BorderType.None
        Me.TextBox352.Style.BorderWidth.Bottom = Unit.Point(0.5R)
        Me.TextBox352.Style.BorderWidth.Top = Unit.Point(2.0R)
        Me.TextBox352.Style.Font.Name = "Times New Roman"
        Me.TextBox352.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox352.Style.Padding.Left = Unit.Point(5.0R)
        Me.TextBox352.Style.Padding.Right = Unit.Point(0.0R)
        Me.TextBox352.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox352.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox352.Value = " "
        '
        'TextBox549
        '
        Me.TextBox549.Location = New PointU(Unit.Cm(9.974791526794434R), Unit.Cm(0.7753539681434631R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New SizeU(Unit.Cm(10.0R), Unit.Cm(0.699999988079071R))
        Me.TextBox549.Style.BorderStyle.Top = BorderType.None
        Me.TextBox549.Style.BorderWidth.Top = Unit.Point(2.0R)
        Me.TextBox549.Style.Font.Name = "Times New Roman"
        Me.TextBox549.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox549.Style.Padding.Left = Unit.Point(15.0R)
        Me.TextBox549.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox549.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox549.Value = "Em {Fields.Localidade}, {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmMes} de {Fields.ConselheiroAdministracaoEmAno}"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New PointU(Unit.Cm(9.974791526794434R), Unit.Cm(0.32556232810020447R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New SizeU(Unit.Cm(10.0R), Unit.Cm(0.44999998807907104R))
        Me.TextBox548.Style.BorderStyle.Top = BorderType.None
        Me.TextBox548.Style.BorderWidth.Top = Unit.Point(2.0R)
        Me.TextBox548.Style.Font.Name = "Times New Roman"
        Me.TextBox548.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox548.Style.Padding.Left = Unit.Point(15.0R)
        Me.TextBox548.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox548.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New PointU(Unit.Cm(0.3968749940395355R), Unit.Cm(1.4897289276123047R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New SizeU(Unit.Cm(9.577716827392578R), Unit.Cm(0.4352240264415741R))
        Me.TextBox351.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox351.Style.BorderStyle.Top = BorderType.None
        Me.TextBox351.Style.BorderWidth.Bottom = Unit.Point(0.5R)
        Me.TextBox351.Style.BorderWidth.Top = Unit.Point(2.0R)
        Me.TextBox351.Style.Font.Name = "Times New Roman"
        Me.TextBox351.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox351.Style.Padding.Left = Unit.Point(5.0R)
        Me.TextBox351.Style.Padding.Right = Unit.Point(0.0R)
        Me.TextBox351.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox351.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox351.Value = " "
        '
        'TextBox547
        '
        Me.TextBox547.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.7753539681434631R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New SizeU(Unit.Cm(9.974591255187988R), Unit.Cm(0.699999988079071R))
        Me.TextBox547.Style.BorderStyle.Top = BorderType.None
        Me.TextBox547.Style.BorderWidth.Top = Unit.Point(2.0R)
        Me.TextBox547.Style.Font.Name = "Times New Roman"
        Me.TextBox547.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox547.Style.Padding.Left = Unit.Point(15.0R)
        Me.TextBox547.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox547.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox547.Value = "Em {Fields.Localidade}, {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.OresponsavelEmAno}"
        '
        'TextBox545
        '
        Me.TextBox545.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.32556232810020447R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New SizeU(Unit.Cm(9.974591255187988R), Unit.Cm(0.44999998807907104R))
        Me.TextBox545.Style.BorderStyle.Top = BorderType.None
        Me.TextBox545.Style.BorderWidth.Top = Unit.Point(1.0R)
        Me.TextBox545.Style.Font.Name = "Times New Roman"
        Me.TextBox545.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox545.Style.Padding.Left = Unit.Point(15.0R)
        Me.TextBox545.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox545.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox545.Value = "{Fields.Responsavel}"
        '
        'TextBox20
        '
        Me.TextBox20.Format = ""
        Me.TextBox20.Location = New PointU(Unit.Cm(0.00020024616969749331R), Unit.Cm(0.35989969968795776R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(9.974591255187988R), Unit.Cm(0.5999699831008911R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox20.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = BorderType.None
        Me.TextBox20.Style.BorderStyle.Right = BorderType.None
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.TextWrap = True
        Me.TextBox20.Value = "SOMA (€)"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New PointU(Unit.Cm(12.500202178955078R), Unit.Cm(0.35989969968795776R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(2.4994022846221924R), Unit.Cm(0.5999699831008911R))
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox13.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "= Fields.Total_ReceitasCredito"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New PointU(Unit.Cm(10.000201225280762R), Unit.Cm(0.35969865322113037R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.6000000238418579R))
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox18.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= Fields.Total_ReceitasDebito"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:N2}"
        Me.TextBox1.Location = New PointU(Unit.Cm(17.51436996459961R), Unit.Cm(0.35989969968795776R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(2.460622549057007R), Unit.Cm(0.5999699831008911R))
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox1.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "= Fields.Total_CaixaCredito"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New PointU(Unit.Cm(14.999804496765137R), Unit.Cm(0.35969865322113037R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox8.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "= Fields.Total_CaixaDebito"
        '
        'TextBox14
        '
        Me.TextBox14.Format = ""
        Me.TextBox14.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.9600697755813599R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(9.974591255187988R), Unit.Cm(0.5999699831008911R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = BorderType.None
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.TextWrap = True
        Me.TextBox14.Value = "SALDO A TRANSITAR (€)"
        '
        'TextBox19
        '
        Me.TextBox19.Format = ""
        Me.TextBox19.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(1.5602397918701172R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(9.974591255187988R), Unit.Cm(0.5999699831008911R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = BorderType.None
        Me.TextBox19.Style.BorderStyle.Left = BorderType.None
        Me.TextBox19.Style.BorderStyle.Right = BorderType.None
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.TextWrap = True
        Me.TextBox19.Value = "TOTAL (€)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New PointU(Unit.Cm(15.014166831970215R), Unit.Cm(0.9600697755813599R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox24.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Red
        Me.TextBox24.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "= Fields.TransitaDebito"
        '
        'TextBox25
        '
        Me.TextBox25.Format = "{0:N2}"
        Me.TextBox25.Location = New PointU(Unit.Cm(17.514368057250977R), Unit.Cm(0.9600697755813599R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(2.460622549057007R), Unit.Cm(0.5999699831008911R))
        Me.TextBox25.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox25.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = " "
        '
        'TextBox26
        '
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Location = New PointU(Unit.Cm(10.000201225280762R), Unit.Cm(0.9600697755813599R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.6000000238418579R))
        Me.TextBox26.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox26.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = " "
        '
        'TextBox27
        '
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Location = New PointU(Unit.Cm(12.51374340057373R), Unit.Cm(0.9600697755813599R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(2.4858615398406982R), Unit.Cm(0.5999699831008911R))
        Me.TextBox27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Red
        Me.TextBox27.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "= Fields.TransitaCredito"
        '
        'TextBox28
        '
        Me.TextBox28.Format = "{0:N2}"
        Me.TextBox28.Location = New PointU(Unit.Cm(15.014166831970215R), Unit.Cm(1.5602697134017944R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox28.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "= Fields.TotalCredito"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New PointU(Unit.Cm(17.51436996459961R), Unit.Cm(1.5602697134017944R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(2.4600000381469727R), Unit.Cm(0.6000000238418579R))
        Me.TextBox29.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox29.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        Me.TextBox29.Value = "= Fields.Total_CaixaCredito"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New PointU(Unit.Cm(9.974791526794434R), Unit.Cm(1.5602697134017944R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(2.539574384689331R), Unit.Cm(0.6000000238418579R))
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox30.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "= Fields.Total_ReceitasDebito"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New PointU(Unit.Cm(12.514565467834473R), Unit.Cm(1.5602697134017944R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(2.485039472579956R), Unit.Cm(0.5999699831008911R))
        Me.TextBox31.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox31.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "= Fields.TotalDebito"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Unit.Cm(0.4001002907752991R)
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderStyle.Bottom = BorderType.None
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Unit.Point(0.5R)
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Dados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(4.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.500000476837158R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.500000476837158R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.500000476837158R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Unit.Cm(2.500000476837158R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Unit.Cm(0.5999700427055359R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox33)
        TableGroup1.Name = "group6"
        TableGroup1.ReportItem = Me.TextBox32
        TableGroup2.Name = "group"
        TableGroup2.ReportItem = Me.TextBox5
        TableGroup3.Name = "group3"
        TableGroup3.ReportItem = Me.TextBox6
        TableGroup4.Name = "group4"
        TableGroup4.ReportItem = Me.TextBox3
        TableGroup6.Name = "group9"
        TableGroup6.ReportItem = Me.TextBox15
        TableGroup7.Name = "group10"
        TableGroup7.ReportItem = Me.TextBox16
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ChildGroups.Add(TableGroup7)
        TableGroup5.Name = "group1"
        TableGroup5.ReportItem = Me.TextBox21
        TableGroup9.Name = "group11"
        TableGroup9.ReportItem = Me.TextBox17
        TableGroup10.Name = "group7"
        TableGroup10.ReportItem = Me.TextBox23
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.ChildGroups.Add(TableGroup10)
        TableGroup8.Name = "group5"
        TableGroup8.ReportItem = Me.TextBox22
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox10, Me.TextBox4, Me.TextBox7, Me.TextBox9, Me.TextBox12, Me.TextBox11, Me.TextBox33, Me.TextBox32, Me.TextBox5, Me.TextBox6, Me.TextBox3, Me.TextBox21, Me.TextBox15, Me.TextBox16, Me.TextBox22, Me.TextBox17, Me.TextBox23})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.00010052680590888485R))
        Me.Table1.Name = "Table1"
        TableGroup11.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup11.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup11)
        Me.Table1.Size = New SizeU(Unit.Cm(20.000001907348633R), Unit.Cm(2.440000295639038R))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Default = BorderType.Solid
        Me.Table1.Style.BorderStyle.Left = BorderType.None
        Me.Table1.Style.BorderStyle.Right = BorderType.None
        '
        'TextBox2
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.SaldoAnterior", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Color = System.Drawing.Color.Red
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox2.Format = ""
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(3.999999761581421R), Unit.Cm(0.5999700427055359R))
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = BorderType.None
        Me.TextBox2.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "= Fields.Descricao"
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5999700427055359R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Left = BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Red
        Me.TextBox10.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "= Fields.Coluna"
        '
        'TextBox4
        '
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox4.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "= Fields.ReceitasDebito"
        '
        'TextBox7
        '
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(2.499999761581421R), Unit.Cm(0.5999699831008911R))
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox7.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= Fields.ReceitasCredito"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox9.Format = "{0:N2}"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox9.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "= Fields.CaixaDebito"
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(2.5R), Unit.Cm(0.5999699831008911R))
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox12.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.CaixaCredito"
        '
        'TextBox11
        '
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5999700427055359R))
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox11.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= Fields.NumDoc"
        '
        'TextBox33
        '
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(2.0R), Unit.Cm(0.5999700427055359R))
        Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox33.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "= Fields.Data"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(4.099899768829346R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox332})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(1.7999999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New SizeU(Unit.Cm(19.988454818725586R), Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New PointU(Unit.Cm(9.101666450500488R), Unit.Cm(0.23124994337558746R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New SizeU(Unit.Cm(1.7400000095367432R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = ImageSizeMode.ScaleProportional
        '
        'Shape2
        '
        Me.Shape2.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.5143749713897705R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New SizeU(Unit.Cm(19.98875617980957R), Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.3820831775665283R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New SizeU(Unit.Cm(19.98875617980957R), Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Maroon
        Me.Shape1.Style.LineWidth = Unit.Point(1.5R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New PointU(Unit.Cm(15.689791679382324R), Unit.Cm(0.23124994337558746R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New PointU(Unit.Cm(0.4762499928474426R), Unit.Cm(0.23124994337558746R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = ImageSizeMode.ScaleProportional
        '
        'TextBox332
        '
        Me.TextBox332.Location = New PointU(Unit.Cm(1.1287190915254541E-07R), Unit.Cm(2.6995832920074463R))
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New SizeU(Unit.Cm(19.988452911376953R), Unit.Cm(0.6000000238418579R))
        Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Maroon
        Me.TextBox332.Style.Color = System.Drawing.Color.White
        Me.TextBox332.Style.Font.Bold = True
        Me.TextBox332.Style.Font.Name = "Tahoma"
        Me.TextBox332.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox332.Style.Padding.Right = Unit.Point(5.0R)
        Me.TextBox332.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox332.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox332.Value = "= Fields.TituloRelatorio"
        '
        'detail
        '
        Me.detail.Height = Unit.Inch(0.9606695175170898R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(C062)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Unit.Cm(1.5757741928100586R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox330, Me.TextBox331, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderStyle.Bottom = BorderType.None
        Me.PageFooterSection1.Style.BorderStyle.Top = BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New PointU(Unit.Cm(3.0002002716064453R), Unit.Cm(0.17577415704727173R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New SizeU(Unit.Cm(13.814591407775879R), Unit.Cm(0.8185446858406067R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox330
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.TextBox330.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox330.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.9945162534713745R))
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New SizeU(Unit.Cm(6.599999904632568R), Unit.Cm(0.39999979734420776R))
        Me.TextBox330.Style.Color = System.Drawing.Color.Gray
        Me.TextBox330.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox330.Value = "Impresso em: {Now()}"
        '
        'TextBox331
        '
        Me.TextBox331.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.17557652294635773R))
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.38000041246414185R))
        Me.TextBox331.Style.Color = System.Drawing.Color.Gray
        Me.TextBox331.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox331.Value = "= Fields.NomeRelatorio"
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtFaxEscola.Location = New PointU(Unit.Cm(16.81479263305664R), Unit.Cm(0.5756237506866455R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New SizeU(Unit.Cm(3.0000011920928955R), Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtTelfEscola.Location = New PointU(Unit.Cm(16.81479263305664R), Unit.Cm(0.17557652294635773R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.3799999952316284R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtEmailEscola.Location = New PointU(Unit.Cm(11.814790725708008R), Unit.Cm(0.9945162534713745R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New SizeU(Unit.Cm(7.999899387359619R), Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'C011
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        Me.Name = "C011"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(0.0R), Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
