Partial Class FichaInventario
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not change
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FichaInventario))
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txt_Ministerio = New Telerik.Reporting.TextBox()
        Me.txt_ServicoOrganismo = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txt_EntidadeAfetataria = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_1 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_2 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_3 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_4 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_5 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_6 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_7 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_8 = New Telerik.Reporting.TextBox()
        Me.txt_CO_OE_9 = New Telerik.Reporting.TextBox()
        Me.TXT = New Telerik.Reporting.TextBox()
        Me.txt_ano = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox670 = New Telerik.Reporting.TextBox()
        Me.TXT_Acrescimo = New Telerik.Reporting.TextBox()
        Me.txt_alteracao = New Telerik.Reporting.TextBox()
        Me.txt_Abate = New Telerik.Reporting.TextBox()
        Me.TextBox671 = New Telerik.Reporting.TextBox()
        Me.TextBox672 = New Telerik.Reporting.TextBox()
        Me.TextBox673 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TxtValor = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TxtValorPatrimonial = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TxtValAtualizado = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TxtValorAbate = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox674 = New Telerik.Reporting.TextBox()
        Me.TXT_VT1 = New Telerik.Reporting.TextBox()
        Me.txt_000004 = New Telerik.Reporting.TextBox()
        Me.TXT_VT4 = New Telerik.Reporting.TextBox()
        Me.txt_00001 = New Telerik.Reporting.TextBox()
        Me.TXT_VT6 = New Telerik.Reporting.TextBox()
        Me.txt_00003 = New Telerik.Reporting.TextBox()
        Me.TXT_VT10 = New Telerik.Reporting.TextBox()
        Me.ODataSource = New Telerik.Reporting.ObjectDataSource()
        Me.Panel4 = New Telerik.Reporting.Panel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2999997138977051R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2, Me.TXT, Me.txt_ano, Me.TextBox5, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.Panel3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6923611164093018R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(2.359027624130249R))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "CIBE"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8504001498222351R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(1.1572387218475342R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "CADASTRO E INVENTÁRIO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BENS DO ESTADO"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txt_Ministerio, Me.txt_ServicoOrganismo, Me.TextBox7, Me.txt_EntidadeAfetataria, Me.TextBox9, Me.TextBox10, Me.txt_CO_OE_1, Me.txt_CO_OE_2, Me.txt_CO_OE_3, Me.txt_CO_OE_4, Me.txt_CO_OE_5, Me.txt_CO_OE_6, Me.txt_CO_OE_7, Me.txt_CO_OE_8, Me.txt_CO_OE_9})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.892360687255859R), Telerik.Reporting.Drawing.Unit.Cm(1.6923611164093018R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.359027862548828R))
        Me.Panel2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Panel2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998997449874878R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Ministério"
        '
        'txt_Ministerio
        '
        Me.txt_Ministerio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5001990795135498R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.txt_Ministerio.Multiline = False
        Me.txt_Ministerio.Name = "txt_Ministerio"
        Me.txt_Ministerio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6998014450073242R), Telerik.Reporting.Drawing.Unit.Cm(0.49999993996322155R))
        Me.txt_Ministerio.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Ministerio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Ministerio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Ministerio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Ministerio.Value = "= Fields.MINISTERIO"
        '
        'txt_ServicoOrganismo
        '
        Me.txt_ServicoOrganismo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002000331878662R), Telerik.Reporting.Drawing.Unit.Cm(0.60019975900650024R))
        Me.txt_ServicoOrganismo.Multiline = False
        Me.txt_ServicoOrganismo.Name = "txt_ServicoOrganismo"
        Me.txt_ServicoOrganismo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1998004913330078R), Telerik.Reporting.Drawing.Unit.Cm(0.49999993996322155R))
        Me.txt_ServicoOrganismo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ServicoOrganismo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ServicoOrganismo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ServicoOrganismo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ServicoOrganismo.Value = "= Fields.SERVICO_ORGANISMO"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0068665058352053165R), Telerik.Reporting.Drawing.Unit.Cm(0.60019975900650024R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9931333065032959R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Serviço ou Organismo"
        '
        'txt_EntidadeAfetataria
        '
        Me.txt_EntidadeAfetataria.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7001991271972656R), Telerik.Reporting.Drawing.Unit.Cm(1.1003999710083008R))
        Me.txt_EntidadeAfetataria.Multiline = False
        Me.txt_EntidadeAfetataria.Name = "txt_EntidadeAfetataria"
        Me.txt_EntidadeAfetataria.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4998016357421875R), Telerik.Reporting.Drawing.Unit.Cm(0.49999993996322155R))
        Me.txt_EntidadeAfetataria.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EntidadeAfetataria.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EntidadeAfetataria.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EntidadeAfetataria.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EntidadeAfetataria.Value = "= Fields.ENTIDADE_AFETATARIA"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1003999710083008R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Entidade Afetatária"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Classificação Orgânica (O.E.)"
        '
        'txt_CO_OE_1
        '
        Me.txt_CO_OE_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.8923611640930176R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_1.Multiline = False
        Me.txt_CO_OE_1.Name = "txt_CO_OE_1"
        Me.txt_CO_OE_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_1.Value = " "
        '
        'txt_CO_OE_2
        '
        Me.txt_CO_OE_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.4923605918884277R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_2.Multiline = False
        Me.txt_CO_OE_2.Name = "txt_CO_OE_2"
        Me.txt_CO_OE_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_2.Value = " "
        '
        'txt_CO_OE_3
        '
        Me.txt_CO_OE_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.092360973358154R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_3.Multiline = False
        Me.txt_CO_OE_3.Name = "txt_CO_OE_3"
        Me.txt_CO_OE_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_3.Value = " "
        '
        'txt_CO_OE_4
        '
        Me.txt_CO_OE_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6923599243164062R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_4.Multiline = False
        Me.txt_CO_OE_4.Name = "txt_CO_OE_4"
        Me.txt_CO_OE_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_4.Value = " "
        '
        'txt_CO_OE_5
        '
        Me.txt_CO_OE_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2923574447631836R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_5.Multiline = False
        Me.txt_CO_OE_5.Name = "txt_CO_OE_5"
        Me.txt_CO_OE_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_5.Value = " "
        '
        'txt_CO_OE_6
        '
        Me.txt_CO_OE_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8923559188842773R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_6.Multiline = False
        Me.txt_CO_OE_6.Name = "txt_CO_OE_6"
        Me.txt_CO_OE_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_6.Value = " "
        '
        'txt_CO_OE_7
        '
        Me.txt_CO_OE_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.49235725402832R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_7.Multiline = False
        Me.txt_CO_OE_7.Name = "txt_CO_OE_7"
        Me.txt_CO_OE_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_7.Value = " "
        '
        'txt_CO_OE_8
        '
        Me.txt_CO_OE_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.092355728149414R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_8.Multiline = False
        Me.txt_CO_OE_8.Name = "txt_CO_OE_8"
        Me.txt_CO_OE_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_8.Value = " "
        '
        'txt_CO_OE_9
        '
        Me.txt_CO_OE_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.692354202270508R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_9.Multiline = False
        Me.txt_CO_OE_9.Name = "txt_CO_OE_9"
        Me.txt_CO_OE_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_CO_OE_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_9.Value = " "
        '
        'TXT
        '
        Me.TXT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.424829483032227R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TXT.Name = "TXT"
        Me.TXT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97875863313674927R), Telerik.Reporting.Drawing.Unit.Cm(0.49999993996322155R))
        Me.TXT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT.Value = "ANO"
        '
        'txt_ano
        '
        Me.txt_ano.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.40378761291504R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.txt_ano.Name = "txt_ano"
        Me.txt_ano.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3997027873992920R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txt_ano.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ano.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_ano.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ano.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ano.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ano.Value = "= Fields.ANO"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.097120285034180R), Telerik.Reporting.Drawing.Unit.Cm(3.7590277194976807R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59990090131759644R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox5.Value = "F2"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "(1)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90030032396316528R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "(2)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8005005121231079R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "(3)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5007007122039795R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "(4)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2009010314941406R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "(5)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5011010169982910R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(61.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "(6)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.601301193237305R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "(7)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.501502037048340R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "(8)"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.401701927185059R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "(9)"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.901902198791504R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "(10)"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.802101135253906R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "(11)"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.702301025390625R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "(12)"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.002500534057617R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "(13)"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.102697372436523R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "(14=9+/-12)"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.402894973754883R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "(15)"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.503093719482422R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "(16)"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.403291702270508R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "(17)"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.503490447998047R), Telerik.Reporting.Drawing.Unit.Cm(6.892361164093018R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "(18)"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.80000007152557373R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803293228149414R), Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R))
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "FICHA DE INVENTÁRIO"
        '
        'TextBox34
        '
        Me.TextBox34.Angle = 270.0R
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.2666664123535156R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(16.254945755004883R))
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "CÓDIGO DE ATIVIDADE"
        '
        'TextBox35
        '
        Me.TextBox35.Angle = 270.0R
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90030032396316528R), Telerik.Reporting.Drawing.Unit.Cm(6.0921607017517090R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "CLASSE"
        '
        'TextBox36
        '
        Me.TextBox36.Angle = 270.0R
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8006006479263306R), Telerik.Reporting.Drawing.Unit.Cm(6.0921607017517090R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "TIPO DE BEM"
        '
        'TextBox37
        '
        Me.TextBox37.Angle = 270.0R
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5008006095886230R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69989991188049316R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "BEM"
        '
        'TextBox38
        '
        Me.TextBox38.Angle = 270.0R
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2009010314941406R), Telerik.Reporting.Drawing.Unit.Cm(5.2666664123535156R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Mm(16.254945755004883R))
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "NÚMERO DE INVENTÁRIO"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6664662361145020R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.601100921630859R), Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R))
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "IDENTIFICAÇÃO DOS BENS    a)"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.90030032396316528R), Telerik.Reporting.Drawing.Unit.Cm(5.2666664123535156R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3004000186920166R), Telerik.Reporting.Drawing.Unit.Cm(0.8252941370010376R))
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "CÓDIGO (CLASSIFICADOR GERAL)"
        '
        'TextBox41
        '
        Me.TextBox41.Angle = 0.0R
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5011010169982910R), Telerik.Reporting.Drawing.Unit.Cm(5.2666664123535156R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(16.254945755004883R))
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "DESCRIÇÃO"
        '
        'TextBox42
        '
        Me.TextBox42.Angle = 270.0R
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.601301193237305R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "TIPO DE AQUISIÇÃO c)"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.601301193237305R), Telerik.Reporting.Drawing.Unit.Cm(4.6664667129516602R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3004000186920166R), Telerik.Reporting.Drawing.Unit.Cm(1.4254938364028931R))
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "AQUISIÇÃO    b)"
        '
        'TextBox44
        '
        Me.TextBox44.Angle = 0.0R
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.501601219177246R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.TextWrap = True
        Me.TextBox44.Value = "ANO"
        '
        'TextBox45
        '
        Me.TextBox45.Angle = 0.0R
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.401902198791504R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4997996091842651R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.TextWrap = True
        Me.TextBox45.Value = "VALOR"
        '
        'TextBox46
        '
        Me.TextBox46.Angle = 0.0R
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.90190315246582R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.TextWrap = True
        Me.TextBox46.Value = "TIPO DE ALTERAÇÕES  d)"
        '
        'TextBox47
        '
        Me.TextBox47.Angle = 0.0R
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.802203178405762R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90010005235671997R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.TextWrap = True
        Me.TextBox47.Value = "ANO"
        '
        'TextBox48
        '
        Me.TextBox48.Angle = 0.0R
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.702503204345703R), Telerik.Reporting.Drawing.Unit.Cm(6.0921611785888672R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997978925704956R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.TextWrap = True
        Me.TextBox48.Value = "VALOR"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.90190315246582R), Telerik.Reporting.Drawing.Unit.Cm(4.6664671897888184R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1003992557525635R), Telerik.Reporting.Drawing.Unit.Cm(1.4254938364028931R))
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "ALTERAÇÕES PATRIMONIAIS"
        '
        'TextBox50
        '
        Me.TextBox50.Angle = 270.0R
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.002500534057617R), Telerik.Reporting.Drawing.Unit.Cm(4.6664671897888184R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Mm(22.256935119628906R))
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.TextWrap = True
        Me.TextBox50.Value = "VIDA ÚTIL ESPERADA   e)"
        '
        'TextBox51
        '
        Me.TextBox51.Angle = 270.0R
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.102697372436523R), Telerik.Reporting.Drawing.Unit.Cm(4.666467666625977R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R), Telerik.Reporting.Drawing.Unit.Mm(22.256935119628906R))
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.TextWrap = True
        Me.TextBox51.Value = "VALOR PATRIMONIAL ATUALIZADO"
        '
        'TextBox52
        '
        Me.TextBox52.Angle = 0.0R
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.402894973754883R), Telerik.Reporting.Drawing.Unit.Cm(5.2666664123535156R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999974012374878R), Telerik.Reporting.Drawing.Unit.Mm(16.25494956970215R))
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.TextWrap = True
        Me.TextBox52.Value = "TIPO DE ABATE  f)"
        '
        'TextBox53
        '
        Me.TextBox53.Angle = 0.0R
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.503093719482422R), Telerik.Reporting.Drawing.Unit.Cm(5.2666659355163574R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90049409866333008R), Telerik.Reporting.Drawing.Unit.Mm(16.25494956970215R))
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.TextWrap = True
        Me.TextBox53.Value = "ANO"
        '
        'TextBox54
        '
        Me.TextBox54.Angle = 0.0R
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.40378761291504R), Telerik.Reporting.Drawing.Unit.Cm(6.0921607017517090R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995043516159058R), Telerik.Reporting.Drawing.Unit.Mm(8.0000057220458984R))
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.TextWrap = True
        Me.TextBox54.Value = "RÚBRICA ORÇAMENTAL"
        '
        'TextBox55
        '
        Me.TextBox55.Angle = 0.0R
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.503490447998047R), Telerik.Reporting.Drawing.Unit.Cm(6.0921607017517090R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999012470245361R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.TextWrap = True
        Me.TextBox55.Value = "VALOR    g)"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.402894973754883R), Telerik.Reporting.Drawing.Unit.Cm(4.6664657592773438R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4005951881408691R), Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R))
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "ABATE"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.40378761291504R), Telerik.Reporting.Drawing.Unit.Cm(5.2666659355163574R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996036052703857R), Telerik.Reporting.Drawing.Unit.Cm(0.8252941370010376R))
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "RECEITA GERADA"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox670, Me.TXT_Acrescimo, Me.txt_alteracao, Me.txt_Abate, Me.TextBox671, Me.TextBox672, Me.TextBox673})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.102697372436523R), Telerik.Reporting.Drawing.Unit.Cm(1.6923611164093018R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5933089256286621R), Telerik.Reporting.Drawing.Unit.Cm(2.3000006675720215R))
        '
        'TextBox670
        '
        Me.TextBox670.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox670.Name = "TextBox670"
        Me.TextBox670.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5932102203369141R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox670.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox670.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox670.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox670.Value = "FATOS PATRIMONIAIS:"
        '
        'TXT_Acrescimo
        '
        Me.TXT_Acrescimo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.50763887166976929R))
        Me.TXT_Acrescimo.Name = "TXT_Acrescimo"
        Me.TXT_Acrescimo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TXT_Acrescimo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_Acrescimo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_Acrescimo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_Acrescimo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_Acrescimo.Value = ""
        '
        'txt_alteracao
        '
        Me.txt_alteracao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2076390981674194R))
        Me.txt_alteracao.Name = "txt_alteracao"
        Me.txt_alteracao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.txt_alteracao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_alteracao.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_alteracao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_alteracao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_alteracao.Value = ""
        '
        'txt_Abate
        '
        Me.txt_Abate.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8723609447479248R))
        Me.txt_Abate.Name = "txt_Abate"
        Me.txt_Abate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.txt_Abate.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Abate.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_Abate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Abate.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Abate.Value = ""
        '
        'TextBox671
        '
        Me.TextBox671.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40019735693931580R), Telerik.Reporting.Drawing.Unit.Cm(0.50763887166976929R))
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8931093215942383R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox671.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox671.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox671.Value = " - ACRÉSCIMO"
        '
        'TextBox672
        '
        Me.TextBox672.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40778085589408875R), Telerik.Reporting.Drawing.Unit.Cm(1.2076389789581299R))
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8931093215942383R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox672.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox672.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox672.Value = " - ALTERAÇÃO"
        '
        'TextBox673
        '
        Me.TextBox673.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40778085589408875R), Telerik.Reporting.Drawing.Unit.Cm(1.8723605871200562R))
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8931093215942383R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox673.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox673.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox673.Value = " - ABATE"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9999995231628418R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaBens"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.999997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(6.999997615814209R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(13.000005722045898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.0000114440918R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(15.000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.999999046325684R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox77)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox81)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox78)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox83)
        Me.Table1.Body.SetCellContent(0, 8, Me.TxtValor)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 11, Me.TxtValorPatrimonial)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 13, Me.TxtValAtualizado)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox91)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 17, Me.TxtValorAbate)
        TableGroup2.Name = "tableGroup"
        TableGroup3.Name = "tableGroup1"
        TableGroup4.Name = "tableGroup2"
        TableGroup5.Name = "group"
        TableGroup6.Name = "group1"
        TableGroup7.Name = "group2"
        TableGroup8.Name = "group3"
        TableGroup9.Name = "group4"
        TableGroup10.Name = "group5"
        TableGroup11.Name = "group6"
        TableGroup12.Name = "group7"
        TableGroup13.Name = "group8"
        TableGroup14.Name = "group9"
        TableGroup15.Name = "group10"
        TableGroup16.Name = "group11"
        TableGroup17.Name = "group12"
        TableGroup18.Name = "group13"
        TableGroup19.Name = "group14"
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup11)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup13)
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.ColumnGroups.Add(TableGroup15)
        Me.Table1.ColumnGroups.Add(TableGroup16)
        Me.Table1.ColumnGroups.Add(TableGroup17)
        Me.Table1.ColumnGroups.Add(TableGroup18)
        Me.Table1.ColumnGroups.Add(TableGroup19)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox77, Me.TextBox79, Me.TextBox81, Me.TextBox76, Me.TextBox78, Me.TextBox80, Me.TextBox82, Me.TextBox83, Me.TxtValor, Me.TextBox85, Me.TextBox86, Me.TxtValorPatrimonial, Me.TextBox88, Me.TxtValAtualizado, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TxtValorAbate})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        TableGroup20.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup20.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup20)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(238.00006103515625R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90000033378601074R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox77.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Value = "=Fields.CodAtividade"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90000033378601074R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox79.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox79.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Value = "=Fields.Classe"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999986886978149R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox81.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox81.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Value = "=Fields.TipoBem"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999986886978149R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox76.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox76.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox76.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "=Fields.Bem"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000005483627319R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox78.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "=Fields.NumInventario"
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1000022888183594R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox80.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox80.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.StyleName = ""
        Me.TextBox80.Value = "=Fields.Descricao"
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90000033378601074R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox82.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.StyleName = ""
        Me.TextBox82.Value = "=Fields.TipoAquisicao"
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90000033378601074R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox83.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.StyleName = ""
        Me.TextBox83.Value = "=Fields.Ano"
        '
        'TxtValor
        '
        Me.TxtValor.Name = "TxtValor"
        Me.TxtValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValor.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValor.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValor.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtValor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtValor.StyleName = ""
        Me.TxtValor.Value = "=Format(""{0:0.00}"",Fields.Valor)"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.90000033378601074R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox85.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "=Fields.ALTERACOESPATRIMONIAIS_TIPO_ALTERACOES"
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox86.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.ALTERACOESPATRIMONIAIS_ANO"
        '
        'TxtValorPatrimonial
        '
        Me.TxtValorPatrimonial.Name = "TxtValorPatrimonial"
        Me.TxtValorPatrimonial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValorPatrimonial.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorPatrimonial.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorPatrimonial.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorPatrimonial.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValorPatrimonial.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorPatrimonial.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValorPatrimonial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtValorPatrimonial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtValorPatrimonial.StyleName = ""
        Me.TxtValorPatrimonial.Value = "=Format(""{0:0.00}"",Fields.ALTERACOESPATRIMONIAIS_VALOR)"
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000002622604370R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox88.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.StyleName = ""
        Me.TextBox88.Value = "=Fields.VidaUtilEsperada"
        '
        'TxtValAtualizado
        '
        Me.TxtValAtualizado.Name = "TxtValAtualizado"
        Me.TxtValAtualizado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValAtualizado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValAtualizado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValAtualizado.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValAtualizado.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValAtualizado.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValAtualizado.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValAtualizado.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtValAtualizado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtValAtualizado.StyleName = ""
        Me.TxtValAtualizado.Value = "=Format(""{0:0.00}"",Fields.ValorPatrimonialAtualizado)"
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000002622604370R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox90.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox90.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.StyleName = ""
        Me.TextBox90.Value = "=Fields.TipoAbate"
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox91.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.StyleName = ""
        Me.TextBox91.Value = "=Fields.AbateAno"
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000002622604370R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox92.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "=Fields.ABATE_RUBRICA_ORCAMENTAL"
        '
        'TxtValorAbate
        '
        Me.TxtValorAbate.Name = "TxtValorAbate"
        Me.TxtValorAbate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValorAbate.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAbate.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAbate.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAbate.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValorAbate.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAbate.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.5R)
        Me.TxtValorAbate.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtValorAbate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtValorAbate.StyleName = ""
        Me.TxtValorAbate.Value = "=Format(""{0:0.00}"",Fields.AbateValor)"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7999999523162842R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox6, Me.TextBox8, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.Panel4})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.49999964237213135R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = resources.GetString("TextBox3.Value")
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.90019959211349487R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "b)    Valoração a efetuar de acordo com as instruções de inventariação dos bens do " &
    "Estado."
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.3003997802734375R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "c)    Inscrever o código que se ajuste ao fato patrimonial a registar, conforme as de" &
    "signações da tabela constante da alínea a) do n.º1 do artigo 30.º das instruções" &
    "."
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.7005999088287354R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "d)    Inscrever a codificação aplicável de acordo com alínea b) do n.º1 do artigo 30" &
    ".º das Instruções."
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.1713554859161377R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.72824633121490479R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = resources.GetString("TextBox12.Value")
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.8997995853424072R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "f)    Inscrever o código que se ajuste ao fato patrimonial a registar, conforme de" &
    "signação da tabela da alínea c) do n.º1 do artigo 30.º das Instruções."
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.2999994754791260R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.803390502929688R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "g)    Indicar a receita eventualmente gerada com o abate e, caso o seu recebimento " &
    "não se efetive total ou parcialmente no exercício, deve fazer-se menção desse fa" &
    "to em ""observações""."
        '
        'TextBox674
        '
        Me.TextBox674.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox674.Name = "TextBox674"
        Me.TextBox674.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.401701927185059R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox674.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox674.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox674.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox674.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox674.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox674.Value = "= IIf(PageNumber= PageCount,""TOTAL GERAL"","""")"
        '
        'TXT_VT1
        '
        Me.TXT_VT1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.401802062988281R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TXT_VT1.Name = "TXT_VT1"
        Me.TXT_VT1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4941034317016602R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TXT_VT1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_VT1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_VT1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TXT_VT1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_VT1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_VT1.Value = "= IIf(PageNumber= PageCount,Fields.Total_Valor,"""")"
        '
        'txt_000004
        '
        Me.txt_000004.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.901803016662598R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_000004.Name = "txt_000004"
        Me.txt_000004.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8004003763198853R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.txt_000004.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_000004.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_000004.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_000004.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_000004.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_000004.Value = " "
        '
        'TXT_VT4
        '
        Me.TXT_VT4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.70240306854248R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TXT_VT4.Name = "TXT_VT4"
        Me.TXT_VT4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2935019731521606R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TXT_VT4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_VT4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_VT4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TXT_VT4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_VT4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_VT4.Value = "= IIf(PageNumber= PageCount,Fields.Total_ALTERACOESPATRIMONIAIS_VALOR,"""")"
        '
        'txt_00001
        '
        Me.txt_00001.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.995906829833984R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_00001.Name = "txt_00001"
        Me.txt_00001.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.106493592262268R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.txt_00001.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_00001.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_00001.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_00001.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_00001.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_00001.Value = " "
        '
        'TXT_VT6
        '
        Me.TXT_VT6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.102697372436523R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TXT_VT6.Name = "TXT_VT6"
        Me.TXT_VT6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2933081388473511R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TXT_VT6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_VT6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_VT6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TXT_VT6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_VT6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_VT6.Value = "= IIf(PageNumber= PageCount,Fields.Total_ValorPatrimonialAtualizado,"""")"
        '
        'txt_00003
        '
        Me.txt_00003.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.40279197692871R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_00003.Name = "txt_00003"
        Me.txt_00003.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0931098461151123R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.txt_00003.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_00003.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_00003.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_00003.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_00003.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_00003.Value = " "
        '
        'TXT_VT10
        '
        Me.TXT_VT10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.503389358520508R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TXT_VT10.Name = "TXT_VT10"
        Me.TXT_VT10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2925157546997070R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TXT_VT10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_VT10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_VT10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TXT_VT10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_VT10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_VT10.Value = "= IIf(PageNumber= PageCount,Fields.Total_AbateValor,"""")"
        '
        'ODataSource
        '
        Me.ODataSource.DataSource = GetType(FichaInventario.Dados)
        Me.ODataSource.Name = "ODataSource"
        '
        'Panel4
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule1.Style.Visible = False
        Me.Panel4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox674, Me.TXT_VT1, Me.txt_000004, Me.TXT_VT4, Me.txt_00001, Me.txt_00003, Me.TXT_VT10, Me.TXT_VT6})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.795906066894531R), Telerik.Reporting.Drawing.Unit.Cm(0.40009939670562744R))
        '
        'FichaInventario
        '
        Me.DataSource = Me.ODataSource
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "FichaInventario"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(25.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(23.803989410400391R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
