Namespace POCE37
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report


    Private Sub InitializeComponent()
        Dim Group1 As New Telerik.Reporting.Group()
        Dim Group2 As New Telerik.Reporting.Group()
        Dim Group3 As New Telerik.Reporting.Group()
        Dim Group4 As New Telerik.Reporting.Group()
        Dim Group5 As New Telerik.Reporting.Group()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterDezembro = New Telerik.Reporting.GroupFooterSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.txt_Ano_Tabela3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txt_Mes1_Tabela3 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.txt_Mes2_Tabela3 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterJaneiro = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.txt_Ano_Tabela2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txt_Mes1_Tabela2 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txt_Mes2_Tabela2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txt_Mes3_Tabela2 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.txt_Ano_Tabela1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txt_Mes1_Tabela1 = New Telerik.Reporting.TextBox()
        Me.txt_dadosMes1 = New Telerik.Reporting.TextBox()
        Me.txt_Mes2_Tabela1 = New Telerik.Reporting.TextBox()
        Me.txt_dadosMes2 = New Telerik.Reporting.TextBox()
        Me.txt_Mes3_Tabela1 = New Telerik.Reporting.TextBox()
        Me.txt_dadosMes3 = New Telerik.Reporting.TextBox()
        Me.txt_Mes4_Tabela1 = New Telerik.Reporting.TextBox()
        Me.txt_dadosMes4 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.groupFooterNovembro = New Telerik.Reporting.GroupHeaderSection()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.txt_Ano_Tabela4 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txt_Mes1_Tabela4 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.txt_Mes2_Tabela4 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txt_Mes3_Tabela4 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox350 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape1
        '
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        '
        'TextBox349
        '
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox349.Value = "= Fields.TituloRelatorio"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox66.Value = "= Fields.SubTituloRelatorio"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Value = "Ano: {Fields.Ano}"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox28.Value = "Unidade monetária: {Fields.UnidadeMonetaria}"
        '
        'Shape2
        '
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoCentral, Me.Shape1, Me.TextBox349, Me.TextBox66, Me.TextBox13, Me.TextBox28, Me.Shape2})
        '
        'detail
        '
        Me.detail.Name = "detail"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Value = "Jan"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Value = "= Fields.Janeiro"
        Me.TextBox44.Format = "{0:N2}"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Value = "Fev"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Value = "= Fields.Fevereiro"
        Me.TextBox45.Format = "{0:N2}"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Value = "Mar"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Value = "= Fields.Marco"
        Me.TextBox19.Format = "{0:N2}"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Value = "Abr"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Value = "= Fields.Abril"
        Me.TextBox30.Format = "{0:N2}"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Value = "Mai"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Value = "= Fields.Maio"
        Me.TextBox35.Format = "{0:N2}"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Value = "Jun"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Value = "= Fields.Junho"
        Me.TextBox41.Format = "{0:N2}"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Value = "Jul"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Value = "= Fields.Julho"
        Me.TextBox56.Format = "{0:N2}"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox32.Value = "Ago"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Value = "= Fields.Agosto"
        Me.TextBox57.Format = "{0:N2}"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Value = "Set"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Value = "= Fields.Setembro"
        Me.TextBox58.Format = "{0:N2}"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Value = "Out"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Value = "= Fields.Outubro"
        Me.TextBox59.Format = "{0:N2}"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Value = "Nov"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Value = "= Fields.Novembro"
        Me.TextBox3.Format = "{0:N2}"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Value = "Dez"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Value = "= Fields.Dezembro"
        Me.TextBox1.Format = "{0:N2}"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Value = "Correcções - Receitas gerais"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.CorrecoesReceitasGerais"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox30)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox58)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox59)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox3)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox1)
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        TableGroup1.ReportItem = Me.TextBox14
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        TableGroup2.ReportItem = Me.TextBox16
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        TableGroup3.ReportItem = Me.TextBox18
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        TableGroup4.ReportItem = Me.TextBox9
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        TableGroup5.ReportItem = Me.TextBox15
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        TableGroup6.ReportItem = Me.TextBox17
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        TableGroup7.ReportItem = Me.TextBox31
        Dim TableGroup8 As New Telerik.Reporting.TableGroup()
        TableGroup8.ReportItem = Me.TextBox32
        Dim TableGroup9 As New Telerik.Reporting.TableGroup()
        TableGroup9.ReportItem = Me.TextBox33
        Dim TableGroup10 As New Telerik.Reporting.TableGroup()
        TableGroup10.ReportItem = Me.TextBox34
        Dim TableGroup11 As New Telerik.Reporting.TableGroup()
        TableGroup11.ReportItem = Me.TextBox42
        Dim TableGroup12 As New Telerik.Reporting.TableGroup()
        TableGroup12.ReportItem = Me.TextBox43
        Dim TableGroup13 As New Telerik.Reporting.TableGroup()
        TableGroup13.ReportItem = Me.TextBox7
        TableGroup13.ChildGroups.Add(TableGroup1)
        TableGroup13.ChildGroups.Add(TableGroup2)
        TableGroup13.ChildGroups.Add(TableGroup3)
        TableGroup13.ChildGroups.Add(TableGroup4)
        TableGroup13.ChildGroups.Add(TableGroup5)
        TableGroup13.ChildGroups.Add(TableGroup6)
        TableGroup13.ChildGroups.Add(TableGroup7)
        TableGroup13.ChildGroups.Add(TableGroup8)
        TableGroup13.ChildGroups.Add(TableGroup9)
        TableGroup13.ChildGroups.Add(TableGroup10)
        TableGroup13.ChildGroups.Add(TableGroup11)
        TableGroup13.ChildGroups.Add(TableGroup12)
        Me.Table2.ColumnGroups.Add(TableGroup13)
        Dim TableGroup14 As New Telerik.Reporting.TableGroup()
        TableGroup14.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup14.Name = "detailTableGroup14"
        Me.Table2.RowGroups.Add(TableGroup14)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.TextBox45, Me.TextBox19, Me.TextBox30, Me.TextBox35, Me.TextBox41, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox3, Me.TextBox1, Me.TextBox14, Me.TextBox16, Me.TextBox18, Me.TextBox9, Me.TextBox15, Me.TextBox17, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox42, Me.TextBox43, Me.TextBox7})
        Me.Table2.Name = "Table2"
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Value = "Jan"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Value = "= Fields.Janeiro"
        Me.TextBox40.Format = "{0:N2}"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox21.Value = "Fev"
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Value = "= Fields.Fevereiro"
        Me.TextBox46.Format = "{0:N2}"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Value = "Mar"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Value = "= Fields.Marco"
        Me.TextBox47.Format = "{0:N2}"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Value = "Abr"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Value = "= Fields.Abril"
        Me.TextBox48.Format = "{0:N2}"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox24.Value = "Mai"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Value = "= Fields.Maio"
        Me.TextBox49.Format = "{0:N2}"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox25.Value = "Jun"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Value = "= Fields.Junho"
        Me.TextBox50.Format = "{0:N2}"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox26.Value = "Jul"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Value = "= Fields.Julho"
        Me.TextBox51.Format = "{0:N2}"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Value = "Ago"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Value = "= Fields.Agosto"
        Me.TextBox52.Format = "{0:N2}"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox29.Value = "Set"
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Value = "= Fields.Setembro"
        Me.TextBox53.Format = "{0:N2}"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Value = "Out"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Value = "= Fields.Outubro"
        Me.TextBox54.Format = "{0:N2}"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Value = "Nov"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Value = "= Fields.Novembro"
        Me.TextBox55.Format = "{0:N2}"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Value = "Dez"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Value = "= Fields.Dezembro"
        Me.TextBox60.Format = "{0:N2}"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Value = "Correcções - Receitas próprias"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.CorrecoesReceitasProprias"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.55R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox40)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox46)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox47)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox48)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox49)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox50)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox51)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox52)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox53)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox54)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox55)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox60)
        Dim TableGroup15 As New Telerik.Reporting.TableGroup()
        TableGroup15.ReportItem = Me.TextBox20
        Dim TableGroup16 As New Telerik.Reporting.TableGroup()
        TableGroup16.ReportItem = Me.TextBox21
        Dim TableGroup17 As New Telerik.Reporting.TableGroup()
        TableGroup17.ReportItem = Me.TextBox22
        Dim TableGroup18 As New Telerik.Reporting.TableGroup()
        TableGroup18.ReportItem = Me.TextBox23
        Dim TableGroup19 As New Telerik.Reporting.TableGroup()
        TableGroup19.ReportItem = Me.TextBox24
        Dim TableGroup20 As New Telerik.Reporting.TableGroup()
        TableGroup20.ReportItem = Me.TextBox25
        Dim TableGroup21 As New Telerik.Reporting.TableGroup()
        TableGroup21.ReportItem = Me.TextBox26
        Dim TableGroup22 As New Telerik.Reporting.TableGroup()
        TableGroup22.ReportItem = Me.TextBox27
        Dim TableGroup23 As New Telerik.Reporting.TableGroup()
        TableGroup23.ReportItem = Me.TextBox29
        Dim TableGroup24 As New Telerik.Reporting.TableGroup()
        TableGroup24.ReportItem = Me.TextBox37
        Dim TableGroup25 As New Telerik.Reporting.TableGroup()
        TableGroup25.ReportItem = Me.TextBox38
        Dim TableGroup26 As New Telerik.Reporting.TableGroup()
        TableGroup26.ReportItem = Me.TextBox39
        Dim TableGroup27 As New Telerik.Reporting.TableGroup()
        TableGroup27.ReportItem = Me.TextBox5
        TableGroup27.ChildGroups.Add(TableGroup15)
        TableGroup27.ChildGroups.Add(TableGroup16)
        TableGroup27.ChildGroups.Add(TableGroup17)
        TableGroup27.ChildGroups.Add(TableGroup18)
        TableGroup27.ChildGroups.Add(TableGroup19)
        TableGroup27.ChildGroups.Add(TableGroup20)
        TableGroup27.ChildGroups.Add(TableGroup21)
        TableGroup27.ChildGroups.Add(TableGroup22)
        TableGroup27.ChildGroups.Add(TableGroup23)
        TableGroup27.ChildGroups.Add(TableGroup24)
        TableGroup27.ChildGroups.Add(TableGroup25)
        TableGroup27.ChildGroups.Add(TableGroup26)
        Me.Table3.ColumnGroups.Add(TableGroup27)
        Dim TableGroup28 As New Telerik.Reporting.TableGroup()
        TableGroup28.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup28.Name = "detailTableGroup28"
        Me.Table3.RowGroups.Add(TableGroup28)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox60, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox29, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox5})
        Me.Table3.Name = "Table3"
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.6R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table3})
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txt_Ano_Tabela3
        '
        Me.txt_Ano_Tabela3.Name = "txt_Ano_Tabela3"
        Me.txt_Ano_Tabela3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Ano_Tabela3.Value = ""
        '
        'TextBox6
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.FormatacaoCampoAtividade_AlinhamentoAdireita", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Value = "= Fields.Atividade"
        '
        'txt_Mes1_Tabela3
        '
        Me.txt_Mes1_Tabela3.Name = "txt_Mes1_Tabela3"
        Me.txt_Mes1_Tabela3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes1_Tabela3.Value = ""
        '
        'TextBox64
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule2.Style.Visible = False
        Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Value = "= Fields.MesAnterior_valor"
        Me.TextBox64.Format = "{0:N2}"
        '
        'txt_Mes2_Tabela3
        '
        Me.txt_Mes2_Tabela3.Name = "txt_Mes2_Tabela3"
        Me.txt_Mes2_Tabela3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes2_Tabela3.Value = ""
        '
        'TextBox71
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesAtual_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule3.Style.Visible = False
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Value = "= Fields.MesAtual_valor"
        Me.TextBox71.Format = "{0:N2}"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox77.Value = "Total acumulado"
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Value = "= Fields.TotalAcumulado"
        Me.TextBox72.Format = "{0:N2}"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(11.5R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox6)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox64)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox71)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox72)
        Dim TableGroup29 As New Telerik.Reporting.TableGroup()
        TableGroup29.ReportItem = Me.txt_Ano_Tabela3
        Dim TableGroup30 As New Telerik.Reporting.TableGroup()
        TableGroup30.ReportItem = Me.txt_Mes1_Tabela3
        Dim TableGroup31 As New Telerik.Reporting.TableGroup()
        TableGroup31.ReportItem = Me.txt_Mes2_Tabela3
        Dim TableGroup32 As New Telerik.Reporting.TableGroup()
        TableGroup32.ReportItem = Me.TextBox77
        Me.Table5.ColumnGroups.Add(TableGroup29)
        Me.Table5.ColumnGroups.Add(TableGroup30)
        Me.Table5.ColumnGroups.Add(TableGroup31)
        Me.Table5.ColumnGroups.Add(TableGroup32)
        Dim TableGroup33 As New Telerik.Reporting.TableGroup()
        TableGroup33.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup33.Name = "detailTableGroup33"
        Me.Table5.RowGroups.Add(TableGroup33)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox64, Me.TextBox71, Me.TextBox72, Me.txt_Ano_Tabela3, Me.txt_Mes1_Tabela3, Me.txt_Mes2_Tabela3, Me.TextBox77})
        Me.Table5.Name = "Table5"
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'groupFooterDezembro
        '
        Me.groupFooterDezembro.Name = "groupFooterDezembro"
        Me.groupFooterDezembro.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.groupFooterDezembro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.groupFooterDezembro.Visible = False
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txt_Ano_Tabela2
        '
        Me.txt_Ano_Tabela2.Name = "txt_Ano_Tabela2"
        Me.txt_Ano_Tabela2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Ano_Tabela2.Value = ""
        '
        'TextBox4
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.FormatacaoCampoAtividade_AlinhamentoAdireita", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Value = "= Fields.Atividade"
        '
        'txt_Mes1_Tabela2
        '
        Me.txt_Mes1_Tabela2.Name = "txt_Mes1_Tabela2"
        Me.txt_Mes1_Tabela2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes1_Tabela2.Value = ""
        '
        'TextBox8
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesAtual_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule5.Style.Visible = False
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Value = "= Fields.MesAtual_valor"
        Me.TextBox8.Format = "{0:N2}"
        '
        'txt_Mes2_Tabela2
        '
        Me.txt_Mes2_Tabela2.Name = "txt_Mes2_Tabela2"
        Me.txt_Mes2_Tabela2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes2_Tabela2.Value = ""
        '
        'TextBox10
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesSeguinte_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule6.Style.Visible = False
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Value = "= Fields.MesSeguinte_valor"
        Me.TextBox10.Format = "{0:N2}"
        '
        'txt_Mes3_Tabela2
        '
        Me.txt_Mes3_Tabela2.Name = "txt_Mes3_Tabela2"
        Me.txt_Mes3_Tabela2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes3_Tabela2.Value = ""
        '
        'TextBox61
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesDepoisDoSeguinte_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule7.Style.Visible = False
        Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Value = "= Fields.MesDepoisDoSeguinte_valor"
        Me.TextBox61.Format = "{0:N2}"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox69.Value = "Total acumulado"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Value = "= Fields.TotalAcumulado"
        Me.TextBox62.Format = "{0:N2}"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox4)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox8)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox10)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox61)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox62)
        Dim TableGroup34 As New Telerik.Reporting.TableGroup()
        TableGroup34.ReportItem = Me.txt_Ano_Tabela2
        Dim TableGroup35 As New Telerik.Reporting.TableGroup()
        TableGroup35.ReportItem = Me.txt_Mes1_Tabela2
        Dim TableGroup36 As New Telerik.Reporting.TableGroup()
        TableGroup36.ReportItem = Me.txt_Mes2_Tabela2
        Dim TableGroup37 As New Telerik.Reporting.TableGroup()
        TableGroup37.ReportItem = Me.txt_Mes3_Tabela2
        Dim TableGroup38 As New Telerik.Reporting.TableGroup()
        TableGroup38.ReportItem = Me.TextBox69
        Me.Table4.ColumnGroups.Add(TableGroup34)
        Me.Table4.ColumnGroups.Add(TableGroup35)
        Me.Table4.ColumnGroups.Add(TableGroup36)
        Me.Table4.ColumnGroups.Add(TableGroup37)
        Me.Table4.ColumnGroups.Add(TableGroup38)
        Dim TableGroup39 As New Telerik.Reporting.TableGroup()
        TableGroup39.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup39.Name = "detailTableGroup39"
        Me.Table4.RowGroups.Add(TableGroup39)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox8, Me.TextBox10, Me.TextBox61, Me.TextBox62, Me.txt_Ano_Tabela2, Me.txt_Mes1_Tabela2, Me.txt_Mes2_Tabela2, Me.txt_Mes3_Tabela2, Me.TextBox69})
        Me.Table4.Name = "Table4"
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'groupFooterJaneiro
        '
        Me.groupFooterJaneiro.Name = "groupFooterJaneiro"
        Me.groupFooterJaneiro.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.groupFooterJaneiro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.groupFooterJaneiro.Visible = False
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        '
        'txt_Ano_Tabela1
        '
        Me.txt_Ano_Tabela1.Name = "txt_Ano_Tabela1"
        Me.txt_Ano_Tabela1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Ano_Tabela1.Value = ""
        '
        'TextBox2
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= Fields.FormatacaoCampoAtividade_AlinhamentoAdireita", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Value = "= Fields.Atividade"
        '
        'txt_Mes1_Tabela1
        '
        Me.txt_Mes1_Tabela1.Name = "txt_Mes1_Tabela1"
        Me.txt_Mes1_Tabela1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes1_Tabela1.Value = ""
        '
        'txt_dadosMes1
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule9.Style.Visible = False
        Me.txt_dadosMes1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.txt_dadosMes1.Name = "txt_dadosMes1"
        Me.txt_dadosMes1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_dadosMes1.Value = "= Fields.MesAnterior_valor"
        Me.txt_dadosMes1.Format = "{0:N2}"
        '
        'txt_Mes2_Tabela1
        '
        Me.txt_Mes2_Tabela1.Name = "txt_Mes2_Tabela1"
        Me.txt_Mes2_Tabela1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes2_Tabela1.Value = ""
        '
        'txt_dadosMes2
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesAtual_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule10.Style.Visible = False
        Me.txt_dadosMes2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.txt_dadosMes2.Name = "txt_dadosMes2"
        Me.txt_dadosMes2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_dadosMes2.Value = "= Fields.MesAtual_valor"
        Me.txt_dadosMes2.Format = "{0:N2}"
        '
        'txt_Mes3_Tabela1
        '
        Me.txt_Mes3_Tabela1.Name = "txt_Mes3_Tabela1"
        Me.txt_Mes3_Tabela1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes3_Tabela1.Value = ""
        '
        'txt_dadosMes3
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesSeguinte_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule11.Style.Visible = False
        Me.txt_dadosMes3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.txt_dadosMes3.Name = "txt_dadosMes3"
        Me.txt_dadosMes3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_dadosMes3.Value = "= Fields.MesSeguinte_valor"
        Me.txt_dadosMes3.Format = "{0:N2}"
        '
        'txt_Mes4_Tabela1
        '
        Me.txt_Mes4_Tabela1.Name = "txt_Mes4_Tabela1"
        Me.txt_Mes4_Tabela1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes4_Tabela1.Value = ""
        '
        'txt_dadosMes4
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesDepoisDoSeguinte_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule12.Style.Visible = False
        Me.txt_dadosMes4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.txt_dadosMes4.Name = "txt_dadosMes4"
        Me.txt_dadosMes4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_dadosMes4.Value = "= Fields.MesDepoisDoSeguinte_valor"
        Me.txt_dadosMes4.Format = "{0:N2}"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox11.Value = "Total acumulado"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Value = "= Fields.TotalAcumulado"
        Me.TextBox12.Format = "{0:N2}"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.txt_dadosMes1)
        Me.Table1.Body.SetCellContent(0, 2, Me.txt_dadosMes2)
        Me.Table1.Body.SetCellContent(0, 3, Me.txt_dadosMes3)
        Me.Table1.Body.SetCellContent(0, 4, Me.txt_dadosMes4)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox12)
        Dim TableGroup40 As New Telerik.Reporting.TableGroup()
        TableGroup40.ReportItem = Me.txt_Ano_Tabela1
        Dim TableGroup41 As New Telerik.Reporting.TableGroup()
        TableGroup41.ReportItem = Me.txt_Mes1_Tabela1
        Dim TableGroup42 As New Telerik.Reporting.TableGroup()
        TableGroup42.ReportItem = Me.txt_Mes2_Tabela1
        Dim TableGroup43 As New Telerik.Reporting.TableGroup()
        TableGroup43.ReportItem = Me.txt_Mes3_Tabela1
        Dim TableGroup44 As New Telerik.Reporting.TableGroup()
        TableGroup44.ReportItem = Me.txt_Mes4_Tabela1
        Dim TableGroup45 As New Telerik.Reporting.TableGroup()
        TableGroup45.ReportItem = Me.TextBox11
        Me.Table1.ColumnGroups.Add(TableGroup40)
        Me.Table1.ColumnGroups.Add(TableGroup41)
        Me.Table1.ColumnGroups.Add(TableGroup42)
        Me.Table1.ColumnGroups.Add(TableGroup43)
        Me.Table1.ColumnGroups.Add(TableGroup44)
        Me.Table1.ColumnGroups.Add(TableGroup45)
        Dim TableGroup46 As New Telerik.Reporting.TableGroup()
        TableGroup46.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup46.Name = "detailTableGroup46"
        Me.Table1.RowGroups.Add(TableGroup46)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txt_dadosMes1, Me.txt_dadosMes2, Me.txt_dadosMes3, Me.txt_dadosMes4, Me.TextBox12, Me.txt_Ano_Tabela1, Me.txt_Mes1_Tabela1, Me.txt_Mes2_Tabela1, Me.txt_Mes3_Tabela1, Me.txt_Mes4_Tabela1, Me.TextBox11})
        Me.Table1.Name = "Table1"
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupFooterSection3.Visible = False
        '
        'txt_Ano_Tabela4
        '
        Me.txt_Ano_Tabela4.Name = "txt_Ano_Tabela4"
        Me.txt_Ano_Tabela4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Ano_Tabela4.Value = ""
        '
        'TextBox63
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= Fields.FormatacaoCampoAtividade_AlinhamentoAdireita", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Value = "= Fields.Atividade"
        '
        'txt_Mes1_Tabela4
        '
        Me.txt_Mes1_Tabela4.Name = "txt_Mes1_Tabela4"
        Me.txt_Mes1_Tabela4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes1_Tabela4.Value = ""
        '
        'TextBox65
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule14.Style.Visible = False
        Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Value = "= Fields.MesAnterior_valor"
        Me.TextBox65.Format = "{0:N2}"
        '
        'txt_Mes2_Tabela4
        '
        Me.txt_Mes2_Tabela4.Name = "txt_Mes2_Tabela4"
        Me.txt_Mes2_Tabela4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes2_Tabela4.Value = ""
        '
        'TextBox67
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesAtual_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule15.Style.Visible = False
        Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Value = "= Fields.MesAtual_valor"
        Me.TextBox67.Format = "{0:N2}"
        '
        'txt_Mes3_Tabela4
        '
        Me.txt_Mes3_Tabela4.Name = "txt_Mes3_Tabela4"
        Me.txt_Mes3_Tabela4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_Mes3_Tabela4.Value = ""
        '
        'TextBox68
        '
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= Fields.EsconderMesAnterior_valorMesSeguinte_valor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule16.Style.Visible = False
        Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule16})
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Value = "= Fields.MesSeguinte_valor"
        Me.TextBox68.Format = "{0:N2}"
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox80.Value = "Total acumulado"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Value = "= Fields.TotalAcumulado"
        Me.TextBox73.Format = "{0:N2}"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox63)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox65)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox67)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox68)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox73)
        Dim TableGroup47 As New Telerik.Reporting.TableGroup()
        TableGroup47.ReportItem = Me.txt_Ano_Tabela4
        Dim TableGroup48 As New Telerik.Reporting.TableGroup()
        TableGroup48.ReportItem = Me.txt_Mes1_Tabela4
        Dim TableGroup49 As New Telerik.Reporting.TableGroup()
        TableGroup49.ReportItem = Me.txt_Mes2_Tabela4
        Dim TableGroup50 As New Telerik.Reporting.TableGroup()
        TableGroup50.ReportItem = Me.txt_Mes3_Tabela4
        Dim TableGroup51 As New Telerik.Reporting.TableGroup()
        TableGroup51.ReportItem = Me.TextBox80
        Me.Table6.ColumnGroups.Add(TableGroup47)
        Me.Table6.ColumnGroups.Add(TableGroup48)
        Me.Table6.ColumnGroups.Add(TableGroup49)
        Me.Table6.ColumnGroups.Add(TableGroup50)
        Me.Table6.ColumnGroups.Add(TableGroup51)
        Dim TableGroup52 As New Telerik.Reporting.TableGroup()
        TableGroup52.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup52.Name = "detailTableGroup52"
        Me.Table6.RowGroups.Add(TableGroup52)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox63, Me.TextBox65, Me.TextBox67, Me.TextBox68, Me.TextBox73, Me.txt_Ano_Tabela4, Me.txt_Mes1_Tabela4, Me.txt_Mes2_Tabela4, Me.txt_Mes3_Tabela4, Me.TextBox80})
        Me.Table6.Name = "Table6"
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        '
        'groupFooterNovembro
        '
        Me.groupFooterNovembro.Name = "groupFooterNovembro"
        Me.groupFooterNovembro.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.groupFooterNovembro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.groupFooterNovembro.Visible = False
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtMoradaEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtEmailEscola.Value = ""
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Value = "= Fields.NomeRelatorio"
        '
        'TextBox350
        '
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox350.Value = "Impresso em: {Now()}"
        Me.TextBox350.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraDataImpressao"))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.TextBox36, Me.TextBox350})
        '
        'Group1
        '
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.GroupFooter = Me.groupFooterSection
        Group1.Name = "Group1"
        '
        'Group2
        '
        Group2.GroupHeader = Me.groupHeaderSection1
        Group2.GroupFooter = Me.groupFooterDezembro
        Group2.Name = "Group2"
        '
        'Group3
        '
        Group3.GroupHeader = Me.groupHeaderSection2
        Group3.GroupFooter = Me.groupFooterJaneiro
        Group3.Name = "Group3"
        '
        'Group4
        '
        Group4.GroupHeader = Me.groupHeaderSection3
        Group4.GroupFooter = Me.groupFooterSection3
        Group4.Name = "Group4"
        '
        'Group5
        '
        Group5.GroupHeader = Me.groupFooterNovembro
        Group5.Name = "Group5"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterDezembro, Me.groupHeaderSection2, Me.groupFooterJaneiro, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupFooterNovembro, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
