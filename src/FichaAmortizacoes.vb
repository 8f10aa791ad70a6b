Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class FichaAmortizacoes
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim componentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FichaAmortizacoes))
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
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
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txt_ano = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TXT_Acrescimo = New Telerik.Reporting.TextBox()
        Me.TXT_Diminuicao = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox710 = New Telerik.Reporting.TextBox()
        Me.TextBox711 = New Telerik.Reporting.TextBox()
        Me.TextBox712 = New Telerik.Reporting.TextBox()
        Me.TextBox713 = New Telerik.Reporting.TextBox()
        Me.TextBox714 = New Telerik.Reporting.TextBox()
        Me.TextBox715 = New Telerik.Reporting.TextBox()
        Me.TextBox716 = New Telerik.Reporting.TextBox()
        Me.TextBox727 = New Telerik.Reporting.TextBox()
        Me.TextBox728 = New Telerik.Reporting.TextBox()
        Me.TextBox729 = New Telerik.Reporting.TextBox()
        Me.TextBox730 = New Telerik.Reporting.TextBox()
        Me.TextBox731 = New Telerik.Reporting.TextBox()
        Me.TextBox732 = New Telerik.Reporting.TextBox()
        Me.TextBox733 = New Telerik.Reporting.TextBox()
        Me.TextBox734 = New Telerik.Reporting.TextBox()
        Me.TextBox735 = New Telerik.Reporting.TextBox()
        Me.TextBox736 = New Telerik.Reporting.TextBox()
        Me.TextBox737 = New Telerik.Reporting.TextBox()
        Me.TextBox738 = New Telerik.Reporting.TextBox()
        Me.TextBox739 = New Telerik.Reporting.TextBox()
        Me.TextBox740 = New Telerik.Reporting.TextBox()
        Me.TextBox741 = New Telerik.Reporting.TextBox()
        Me.TextBox742 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TxtValorAquisicao = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TxtValor = New Telerik.Reporting.TextBox()
        Me.TxtValorAtualizado = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TxtAmortAnosAnteriores = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TxtAmortValores = New Telerik.Reporting.TextBox()
        Me.TxtAmortAcumulados = New Telerik.Reporting.TextBox()
        Me.TxtValorLiquido = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox522 = New Telerik.Reporting.TextBox()
        Me.TextBox523 = New Telerik.Reporting.TextBox()
        Me.TextBox524 = New Telerik.Reporting.TextBox()
        Me.TextBox525 = New Telerik.Reporting.TextBox()
        Me.TextBox526 = New Telerik.Reporting.TextBox()
        Me.TextBox527 = New Telerik.Reporting.TextBox()
        Me.TextBox528 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txt_VT5 = New Telerik.Reporting.TextBox()
        Me.txt_VT3 = New Telerik.Reporting.TextBox()
        Me.txt_VT4 = New Telerik.Reporting.TextBox()
        Me.txt_VT7 = New Telerik.Reporting.TextBox()
        Me.txt_VT1 = New Telerik.Reporting.TextBox()
        Me.txt_VT2 = New Telerik.Reporting.TextBox()
        Me.txt_VT6 = New Telerik.Reporting.TextBox()
        Me.txt_VT8 = New Telerik.Reporting.TextBox()
        Me.txt_VT9 = New Telerik.Reporting.TextBox()
        Me.txt_VT10 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.ODataSource = New Telerik.Reporting.ObjectDataSource()
        Me.Panel6 = New Telerik.Reporting.Panel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.9000005722045898R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.Panel1, Me.Panel2, Me.TextBox5, Me.txt_ano, Me.Panel3, Me.TextBox710, Me.TextBox711, Me.TextBox712, Me.TextBox713, Me.TextBox714, Me.TextBox715, Me.TextBox716, Me.TextBox727, Me.TextBox728, Me.TextBox729, Me.TextBox730, Me.TextBox731, Me.TextBox732, Me.TextBox733, Me.TextBox734, Me.TextBox735, Me.TextBox736, Me.TextBox737, Me.TextBox738, Me.TextBox739, Me.TextBox740, Me.TextBox741, Me.TextBox742, Me.TextBox12, Me.TextBox13, Me.TextBox15, Me.TextBox19, Me.TextBox21, Me.TextBox25, Me.TextBox27, Me.TextBox28, Me.TextBox33, Me.TextBox37, Me.TextBox40, Me.TextBox46, Me.TextBox48, Me.TextBox55, Me.TextBox57, Me.TextBox60, Me.TextBox63, Me.TextBox58})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.099999427795411R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Value = "Ficha de Amortizações"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Value = "CIBE"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9921220680698752E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.60020011663436889R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "CADASTRO E INVENTÁRIO DOS BENS DO ESTADO"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txt_Ministerio, Me.txt_ServicoOrganismo, Me.TextBox7, Me.txt_EntidadeAfetataria, Me.TextBox9, Me.TextBox10, Me.txt_CO_OE_1, Me.txt_CO_OE_2, Me.txt_CO_OE_3, Me.txt_CO_OE_4, Me.txt_CO_OE_5, Me.txt_CO_OE_6, Me.txt_CO_OE_7, Me.txt_CO_OE_8, Me.txt_CO_OE_9})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.7999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.3590278625488281R))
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
        Me.txt_Ministerio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6998014450073242R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txt_Ministerio.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Ministerio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Ministerio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Ministerio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Ministerio.Value = "= Fields.Ministerio"
        '
        'txt_ServicoOrganismo
        '
        Me.txt_ServicoOrganismo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002000331878662R), Telerik.Reporting.Drawing.Unit.Cm(0.60019975900650024R))
        Me.txt_ServicoOrganismo.Multiline = False
        Me.txt_ServicoOrganismo.Name = "txt_ServicoOrganismo"
        Me.txt_ServicoOrganismo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1998004913330078R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txt_ServicoOrganismo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ServicoOrganismo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ServicoOrganismo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ServicoOrganismo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ServicoOrganismo.Value = "= Fields.OrganismoServico"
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
        Me.txt_EntidadeAfetataria.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4998016357421875R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txt_EntidadeAfetataria.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EntidadeAfetataria.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EntidadeAfetataria.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EntidadeAfetataria.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EntidadeAfetataria.Value = "= Fields.EntidadeAfetataria"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1003999710083008R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Entidade Afetatária"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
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
        Me.txt_CO_OE_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0923609733581543R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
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
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.699998855590820R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000066757202148R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "ANO"
        '
        'txt_ano
        '
        Me.txt_ano.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.txt_ano.Name = "txt_ano"
        Me.txt_ano.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6998028755187988R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txt_ano.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ano.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ano.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ano.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ano.Value = "= Fields.Ano"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TXT_Acrescimo, Me.TXT_Diminuicao, Me.TextBox8, Me.TextBox11})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3000009059906006R), Telerik.Reporting.Drawing.Unit.Cm(1.4005007743835449R))
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406388E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299802780151367R), Telerik.Reporting.Drawing.Unit.Cm(0.39969995617866516R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "FATOS PATRIMONIAIS:"
        '
        'TXT_Acrescimo
        '
        Me.TXT_Acrescimo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40030044317245483R))
        Me.TXT_Acrescimo.Name = "TXT_Acrescimo"
        Me.TXT_Acrescimo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000178813934326R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TXT_Acrescimo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_Acrescimo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_Acrescimo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_Acrescimo.Value = " "
        '
        'TXT_Diminuicao
        '
        Me.TXT_Diminuicao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406388E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.90050053596496582R))
        Me.TXT_Diminuicao.Name = "TXT_Diminuicao"
        Me.TXT_Diminuicao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000178813934326R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TXT_Diminuicao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TXT_Diminuicao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TXT_Diminuicao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_Diminuicao.Value = " "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.50019985437393188R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7997019290924072R), Telerik.Reporting.Drawing.Unit.Cm(0.50030022859573364R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "- DE ACRÉSCIMO"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.50029891729354858R), Telerik.Reporting.Drawing.Unit.Cm(0.90050053596496582R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7997019290924072R), Telerik.Reporting.Drawing.Unit.Cm(0.50030022859573364R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "- DE DIMINUIÇÃO"
        '
        'TextBox710
        '
        Me.TextBox710.Angle = 270.0R
        Me.TextBox710.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.6849246025085449R))
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(1.8175020217895508R))
        Me.TextBox710.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox710.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox710.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox710.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox710.Value = "CÓDIGO DE ATIVIDADE"
        '
        'TextBox711
        '
        Me.TextBox711.Angle = 270.0R
        Me.TextBox711.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.80059814453125R), Telerik.Reporting.Drawing.Unit.Cm(4.182091236114502R))
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3994008302688599R), Telerik.Reporting.Drawing.Unit.Mm(23.175033569335938R))
        Me.TextBox711.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox711.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox711.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox711.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox711.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox711.StyleName = ""
        Me.TextBox711.Value = "VALOR PATRIMONIAL LÍQUIDO"
        '
        'TextBox712
        '
        Me.TextBox712.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.200399398803711R), Telerik.Reporting.Drawing.Unit.Cm(4.6820921897888184R))
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579R), Telerik.Reporting.Drawing.Unit.Mm(18.175020217895508R))
        Me.TextBox712.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox712.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox712.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox712.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox712.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox712.StyleName = ""
        Me.TextBox712.Value = "ACUMULADOS"
        '
        'TextBox713
        '
        Me.TextBox713.Angle = 270.0R
        Me.TextBox713.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.200197219848633R), Telerik.Reporting.Drawing.Unit.Cm(5.5024247169494629R))
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.9979972839355469R), Telerik.Reporting.Drawing.Unit.Cm(0.99717020988464355R))
        Me.TextBox713.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox713.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox713.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox713.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox713.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox713.StyleName = ""
        Me.TextBox713.Value = "VALORES"
        '
        'TextBox714
        '
        Me.TextBox714.Angle = 270.0R
        Me.TextBox714.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.399995803833008R), Telerik.Reporting.Drawing.Unit.Cm(5.4997925758361816R))
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0000026226043701R))
        Me.TextBox714.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox714.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox714.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox714.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox714.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox714.StyleName = ""
        Me.TextBox714.Value = "TAXAS"
        '
        'TextBox715
        '
        Me.TextBox715.Angle = 270.0R
        Me.TextBox715.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.399797439575195R), Telerik.Reporting.Drawing.Unit.Cm(4.6820921897888184R))
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Mm(18.175020217895508R))
        Me.TextBox715.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox715.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox715.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox715.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox715.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox715.StyleName = ""
        Me.TextBox715.Value = "DE ANOS ANTERIORES"
        '
        'TextBox716
        '
        Me.TextBox716.CanShrink = False
        Me.TextBox716.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.400993347167969R), Telerik.Reporting.Drawing.Unit.Cm(4.6849255561828613R))
        Me.TextBox716.Name = "TextBox716"
        Me.TextBox716.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7990052700042725R), Telerik.Reporting.Drawing.Unit.Mm(8.1466512680053711R))
        Me.TextBox716.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox716.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox716.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox716.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox716.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox716.StyleName = ""
        Me.TextBox716.Value = "DO ANO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g)"
        '
        'TextBox727
        '
        Me.TextBox727.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.400793075561523R), Telerik.Reporting.Drawing.Unit.Cm(4.1849231719970703R))
        Me.TextBox727.Name = "TextBox727"
        Me.TextBox727.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3992066383361816R), Telerik.Reporting.Drawing.Unit.Mm(4.969670295715332R))
        Me.TextBox727.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox727.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox727.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox727.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox727.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox727.StyleName = ""
        Me.TextBox727.Value = "AMORTIZAÇÕES"
        '
        'TextBox728
        '
        Me.TextBox728.Angle = 270.0R
        Me.TextBox728.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.400594711303711R), Telerik.Reporting.Drawing.Unit.Cm(4.1849241256713867R))
        Me.TextBox728.Name = "TextBox728"
        Me.TextBox728.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99900197982788086R), Telerik.Reporting.Drawing.Unit.Mm(23.146699905395508R))
        Me.TextBox728.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox728.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox728.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox728.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox728.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox728.StyleName = ""
        Me.TextBox728.Value = "N.º DE ANOS DE VIDA ESPERADA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "f)"
        '
        'TextBox729
        '
        Me.TextBox729.Angle = 270.0R
        Me.TextBox729.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800395965576172R), Telerik.Reporting.Drawing.Unit.Cm(4.1822905540466309R))
        Me.TextBox729.Name = "TextBox729"
        Me.TextBox729.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(23.175031661987305R))
        Me.TextBox729.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox729.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox729.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox729.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox729.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox729.StyleName = ""
        Me.TextBox729.Value = "VALOR PATRIMONIAL ATUALIZADO"
        '
        'TextBox730
        '
        Me.TextBox730.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.599994659423828R), Telerik.Reporting.Drawing.Unit.Cm(4.6820921897888184R))
        Me.TextBox730.Name = "TextBox730"
        Me.TextBox730.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Mm(18.175020217895508R))
        Me.TextBox730.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox730.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox730.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox730.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox730.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox730.StyleName = ""
        Me.TextBox730.Value = "VALOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e)"
        '
        'TextBox731
        '
        Me.TextBox731.Angle = 270.0R
        Me.TextBox731.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399992942810059R), Telerik.Reporting.Drawing.Unit.Cm(4.6820921897888184R))
        Me.TextBox731.Name = "TextBox731"
        Me.TextBox731.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(18.175020217895508R))
        Me.TextBox731.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox731.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox731.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox731.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox731.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox731.StyleName = ""
        Me.TextBox731.Value = "TIPO DE VARIAÇÃO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d)"
        '
        'TextBox732
        '
        Me.TextBox732.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399992942810059R), Telerik.Reporting.Drawing.Unit.Cm(4.181888580322266R))
        Me.TextBox732.Name = "TextBox732"
        Me.TextBox732.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Mm(5.0000138282775879R))
        Me.TextBox732.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox732.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox732.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox732.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox732.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox732.StyleName = ""
        Me.TextBox732.Value = "VARIAÇÃO PATRIMONIAL"
        '
        'TextBox733
        '
        Me.TextBox733.Angle = 270.0R
        Me.TextBox733.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399996757507324R), Telerik.Reporting.Drawing.Unit.Cm(4.1822905540466309R))
        Me.TextBox733.Name = "TextBox733"
        Me.TextBox733.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(23.175033569335938R))
        Me.TextBox733.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox733.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox733.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox733.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox733.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox733.StyleName = ""
        Me.TextBox733.Value = "TIPO DE AQUISIÇÃO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b)"
        '
        'TextBox734
        '
        Me.TextBox734.Angle = 270.0R
        Me.TextBox734.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.599996566772461R), Telerik.Reporting.Drawing.Unit.Cm(4.1822915077209473R))
        Me.TextBox734.Name = "TextBox734"
        Me.TextBox734.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R), Telerik.Reporting.Drawing.Unit.Mm(23.175031661987305R))
        Me.TextBox734.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox734.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox734.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox734.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox734.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox734.StyleName = ""
        Me.TextBox734.Value = "VALORES DE AQUISIÇÃO, PRODUÇÃO OU OUTRO VALOR CONTABILISTICO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c)"
        '
        'TextBox735
        '
        Me.TextBox735.Angle = 270.0R
        Me.TextBox735.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200196266174316R), Telerik.Reporting.Drawing.Unit.Cm(4.1849226951599121R))
        Me.TextBox735.Name = "TextBox735"
        Me.TextBox735.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1996010541915894R), Telerik.Reporting.Drawing.Unit.Mm(23.148704528808594R))
        Me.TextBox735.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox735.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox735.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox735.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox735.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox735.StyleName = ""
        Me.TextBox735.Value = "DATA DO FATO PATRIMONIAL MÊS/DATA"
        '
        'TextBox736
        '
        Me.TextBox736.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.599995136260986R), Telerik.Reporting.Drawing.Unit.Cm(4.6849246025085449R))
        Me.TextBox736.Name = "TextBox736"
        Me.TextBox736.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999994277954102R), Telerik.Reporting.Drawing.Unit.Mm(18.148689270019531R))
        Me.TextBox736.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox736.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox736.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox736.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox736.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox736.StyleName = ""
        Me.TextBox736.Value = "DESCRIÇÃO"
        '
        'TextBox737
        '
        Me.TextBox737.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2009005546569824R), Telerik.Reporting.Drawing.Unit.Cm(4.6849255561828613R))
        Me.TextBox737.Name = "TextBox737"
        Me.TextBox737.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3988943099975586R), Telerik.Reporting.Drawing.Unit.Mm(18.175020217895508R))
        Me.TextBox737.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox737.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox737.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox737.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox737.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox737.StyleName = ""
        Me.TextBox737.Value = "NÚMERO DE INVENTÁRIO"
        '
        'TextBox738
        '
        Me.TextBox738.Angle = 270.0R
        Me.TextBox738.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.400700092315674R), Telerik.Reporting.Drawing.Unit.Cm(5.4997925758361816R))
        Me.TextBox738.Name = "TextBox738"
        Me.TextBox738.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0000027418136597R))
        Me.TextBox738.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox738.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox738.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox738.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox738.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox738.StyleName = ""
        Me.TextBox738.Value = "BEM"
        '
        'TextBox739
        '
        Me.TextBox739.Angle = 270.0R
        Me.TextBox739.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6004997491836548R), Telerik.Reporting.Drawing.Unit.Cm(5.5024247169494629R))
        Me.TextBox739.Name = "TextBox739"
        Me.TextBox739.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99737048149108887R))
        Me.TextBox739.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox739.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox739.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox739.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox739.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox739.StyleName = ""
        Me.TextBox739.Value = "TIPO DE BEM"
        '
        'TextBox740
        '
        Me.TextBox740.Angle = 270.0R
        Me.TextBox740.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002999424934387R), Telerik.Reporting.Drawing.Unit.Cm(5.4997925758361816R))
        Me.TextBox740.Name = "TextBox740"
        Me.TextBox740.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.0000027418136597R))
        Me.TextBox740.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox740.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox740.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox740.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox740.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox740.StyleName = ""
        Me.TextBox740.Value = "CLASSE"
        '
        'TextBox741
        '
        Me.TextBox741.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002999424934387R), Telerik.Reporting.Drawing.Unit.Cm(4.6820921897888184R))
        Me.TextBox741.Name = "TextBox741"
        Me.TextBox741.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399294853210449R), Telerik.Reporting.Drawing.Unit.Cm(0.81749922037124634R))
        Me.TextBox741.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox741.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox741.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox741.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox741.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox741.StyleName = ""
        Me.TextBox741.Value = "CÓDIGO( CLASSIFICAÇÃO GERAL)"
        '
        'TextBox742
        '
        Me.TextBox742.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.1849231719970703R))
        Me.TextBox742.Name = "TextBox742"
        Me.TextBox742.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49696779251098633R))
        Me.TextBox742.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox742.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox742.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox742.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox742.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox742.Value = "IDENTIFICAÇÃO DOS BENS a)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.80059814453125R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "(18=12-17)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.200397491455078R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "(17=14+16)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.200197219848633R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "(16)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.40099334716797R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.9900360107421875R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001311302185R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "(15)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.400793075561523R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "(14)"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.400590896606445R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "(13)"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800395965576172R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001311302185R))
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "(12=9+/-11)"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.600194931030273R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "(11)"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399994850158691R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "(10)"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.599996566772461R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "(9)"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399996757507324R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        Me.TextBox40.Value = "(8)"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200196266174316R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.996010780334473R), Telerik.Reporting.Drawing.Unit.Cm(0.30000022053718567R))
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "(7)"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.599996089935303R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "(6)"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.199795722961426R), Telerik.Reporting.Drawing.Unit.Cm(6.502632141113281R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "(5)"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4006004333496094R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.989951133728027R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "(4)"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002001047134399R), Telerik.Reporting.Drawing.Unit.Cm(6.502632141113281R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "(2)"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.502632141113281R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "(1)"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6003998517990112R), Telerik.Reporting.Drawing.Unit.Cm(6.5R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R))
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "(3)"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5999991893768311R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaBens"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(8.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(8.00000286102295R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(8.000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.989995956420898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.000007629394531R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(65.9999771118164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.000004768371582R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.000005722045898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(18.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.000004768371582R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(12.000004768371582R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.0000057220459R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.989995956420898R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.000004768371582R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 8, Me.TxtValorAquisicao)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 10, Me.TxtValor)
        Me.Table1.Body.SetCellContent(0, 11, Me.TxtValorAtualizado)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 13, Me.TxtAmortAnosAnteriores)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 15, Me.TxtAmortValores)
        Me.Table1.Body.SetCellContent(0, 16, Me.TxtAmortAcumulados)
        Me.Table1.Body.SetCellContent(0, 17, Me.TxtValorLiquido)
        TableGroup2.Name = "tableGroup"
        TableGroup3.Name = "tableGroup1"
        TableGroup1.Name = "tableGroup2"
        TableGroup4.Name = "group"
        TableGroup6.Name = "group1"
        TableGroup8.Name = "group2"
        TableGroup9.Name = "group3"
        TableGroup10.Name = "group4"
        TableGroup11.Name = "group5"
        TableGroup12.Name = "group6"
        TableGroup13.Name = "group7"
        TableGroup14.Name = "group8"
        TableGroup15.Name = "group9"
        TableGroup16.Name = "group10"
        TableGroup17.Name = "group11"
        TableGroup18.Name = "group12"
        TableGroup19.Name = "group13"
        TableGroup5.Name = "group14"
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup6)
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
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox20, Me.TextBox23, Me.TextBox16, Me.TextBox18, Me.TextBox22, Me.TextBox24, Me.TextBox26, Me.TxtValorAquisicao, Me.TextBox30, Me.TxtValor, Me.TxtValorAtualizado, Me.TextBox34, Me.TxtAmortAnosAnteriores, Me.TextBox36, Me.TxtAmortValores, Me.TxtAmortAcumulados, Me.TxtValorLiquido})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        TableGroup7.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup7)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(261.98001098632812R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.Table1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.Table1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Value = "=Fields.CodAtividade"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.80000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Value = "=Fields.Classe"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Value = "=Fields.TipoBem"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79899996519088745R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=Fields.Bem"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=Fields.NumInventario"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "=Fields.Descricao"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "=Fields.DataFatoPatrimonial"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000004053115845R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=Fields.TipoAquisicao"
        '
        'TxtValorAquisicao
        '
        Me.TxtValorAquisicao.Name = "TxtValorAquisicao"
        Me.TxtValorAquisicao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValorAquisicao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAquisicao.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAquisicao.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAquisicao.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAquisicao.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAquisicao.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAquisicao.StyleName = ""
        Me.TxtValorAquisicao.Value = "=Format(""{0:0.00}"",Fields.ValoresAquisicao)"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "=Fields.TipoVariacao"
        '
        'TxtValor
        '
        Me.TxtValor.Name = "TxtValor"
        Me.TxtValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValor.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValor.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValor.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValor.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValor.StyleName = ""
        Me.TxtValor.Value = "=Format(""{0:0.00}"",Fields.Valor)"
        '
        'TxtValorAtualizado
        '
        Me.TxtValorAtualizado.Name = "TxtValorAtualizado"
        Me.TxtValorAtualizado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValorAtualizado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAtualizado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAtualizado.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorAtualizado.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAtualizado.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAtualizado.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorAtualizado.StyleName = ""
        Me.TxtValorAtualizado.Value = "=Format(""{0:0.00}"",Fields.ValorPatrimonialAtualizado)"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "=Fields.VidaEsperada"
        '
        'TxtAmortAnosAnteriores
        '
        Me.TxtAmortAnosAnteriores.Name = "TxtAmortAnosAnteriores"
        Me.TxtAmortAnosAnteriores.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAmortAnosAnteriores.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAnosAnteriores.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAnosAnteriores.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAnosAnteriores.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAnosAnteriores.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAnosAnteriores.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAnosAnteriores.StyleName = ""
        Me.TxtAmortAnosAnteriores.Value = "=Format(""{0:0.00}"",Fields.AmortizacoesAnosAnteriores)"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79899996519088745R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox36.StyleName = ""
        Me.TextBox36.Value = "=Fields.AmortizacoesTaxas"
        '
        'TxtAmortValores
        '
        Me.TxtAmortValores.Name = "TxtAmortValores"
        Me.TxtAmortValores.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAmortValores.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortValores.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortValores.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortValores.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortValores.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortValores.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortValores.StyleName = ""
        Me.TxtAmortValores.Value = "=Format(""{0:0.00}"",Fields.AmortizacoesValores)"
        '
        'TxtAmortAcumulados
        '
        Me.TxtAmortAcumulados.Name = "TxtAmortAcumulados"
        Me.TxtAmortAcumulados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAmortAcumulados.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAcumulados.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAcumulados.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAmortAcumulados.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAcumulados.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAcumulados.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAmortAcumulados.StyleName = ""
        Me.TxtAmortAcumulados.Value = "=Format(""{0:0.00}"",Fields.AmortizacoesAcumulados)"
        '
        'TxtValorLiquido
        '
        Me.TxtValorLiquido.Name = "TxtValorLiquido"
        Me.TxtValorLiquido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtValorLiquido.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorLiquido.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorLiquido.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtValorLiquido.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorLiquido.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorLiquido.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtValorLiquido.StyleName = ""
        Me.TxtValorLiquido.Value = "=Format(""{0:0.00}"",Fields.ValorPatrimonialLiquido)"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8999190330505371R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel5, Me.Panel6})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox522, Me.TextBox523, Me.TextBox524, Me.TextBox525, Me.TextBox526, Me.TextBox527, Me.TextBox528})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7999188303947449R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(2.8017797470092773R))
        '
        'TextBox522
        '
        Me.TextBox522.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200496673583984R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox522.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox522.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox522.Value = componentResourceManager.GetString("TextBox522.Value")
        '
        'TextBox523
        '
        Me.TextBox523.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8001739978790283R))
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox523.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox523.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox523.Value = "c)    Indicar o valor do bem conforme critérios definidos no artigo 31.º das instru" &
    "ções."
        '
        'TextBox524
        '
        Me.TextBox524.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox524.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox524.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox524.Value = "b)    Registar um dos tipos de aquisição codificadas na alínea a) do n.º1 do ar" &
    "tigo 30.º das instruções."
        '
        'TextBox525
        '
        Me.TextBox525.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2011798620224R))
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox525.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox525.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox525.Value = "d)    Inscrever a codificação aplicável de acordo com a alínea b) do n.º1 do ar" &
    "tigo 30.º das instruções."
        '
        'TextBox526
        '
        Me.TextBox526.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6013798713684082R))
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox526.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox526.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox526.Value = "e)    Registar os valores das alterações patrimoniais referidas ma alínea anteri" &
    "or. No caso de desvalorização excepcional (DE), inscrever o respetivo valor ent" &
    "re parênteses."
        '
        'TextBox527
        '
        Me.TextBox527.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.001579999923706R))
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox527.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox527.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox527.Value = "f)    Indica o número de anos de vida útil estimada para os bens sujeitos a amort" &
    "izações a fixar de acordo com o previsto no artigo 33.º das instruções."
        '
        'TextBox528
        '
        Me.TextBox528.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.401780128479004R))
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200595855712891R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox528.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox528.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox528.Value = "g)    O cálculo das amortizações deverá respeitar o disposto nos artigos 32.º e s" &
    "eguintes das instruções."
        '
        'TextBox67
        '
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(135.99996948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.50000011920928955R))
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "= IIf(PageNumber= PageCount,""TOTAL GERAL"","""")"
        '
        'txt_VT5
        '
        Me.txt_VT5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.40009880065918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_VT5.Name = "txt_VT5"
        Me.txt_VT5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.00001335144043R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txt_VT5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT5.StyleName = ""
        Me.txt_VT5.Value = " "
        '
        'txt_VT3
        '
        Me.txt_VT3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.600101470947266R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_VT3.Name = "txt_VT3"
        Me.txt_VT3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.4998950958251953R))
        Me.txt_VT3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT3.StyleName = ""
        Me.txt_VT3.Value = "= IIf(PageNumber= PageCount,Fields.Total_Valor,"""")"
        '
        'txt_VT4
        '
        Me.txt_VT4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800092697143555R), Telerik.Reporting.Drawing.Unit.Cm(0.00189345667604357R))
        Me.txt_VT4.Name = "txt_VT4"
        Me.txt_VT4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.00004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.4910455048084259R))
        Me.txt_VT4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT4.StyleName = ""
        Me.txt_VT4.Value = "= IIf(PageNumber= PageCount,Fields.Total_ValorPatrimonialAtualizado,"""")"
        '
        'txt_VT7
        '
        Me.txt_VT7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.400096893310547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_VT7.Name = "txt_VT7"
        Me.txt_VT7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.00003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txt_VT7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT7.StyleName = ""
        Me.txt_VT7.Value = " "
        '
        'txt_VT1
        '
        Me.txt_VT1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.600297927856445R), Telerik.Reporting.Drawing.Unit.Cm(0.00189345667604357R))
        Me.txt_VT1.Name = "txt_VT1"
        Me.txt_VT1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(0.4910455048084259R))
        Me.txt_VT1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT1.StyleName = ""
        Me.txt_VT1.Value = "= IIf(PageNumber= PageCount,Fields.Total_ValoresAquisicao,"""")"
        '
        'txt_VT2
        '
        Me.txt_VT2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.400099754333496R), Telerik.Reporting.Drawing.Unit.Cm(0.00189345667604357R))
        Me.txt_VT2.Name = "txt_VT2"
        Me.txt_VT2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99996280670166R), Telerik.Reporting.Drawing.Unit.Cm(0.4910455048084259R))
        Me.txt_VT2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT2.StyleName = ""
        Me.txt_VT2.Value = " "
        '
        'txt_VT6
        '
        Me.txt_VT6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.40089225769043R), Telerik.Reporting.Drawing.Unit.Cm(0.00189345667604357R))
        Me.txt_VT6.Name = "txt_VT6"
        Me.txt_VT6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.990031242370605R), Telerik.Reporting.Drawing.Unit.Cm(0.4910455048084259R))
        Me.txt_VT6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT6.StyleName = ""
        Me.txt_VT6.Value = "= IIf(PageNumber= PageCount,Fields.Total_AmortizacoesAnosAnteriores,"""")"
        '
        'txt_VT8
        '
        Me.txt_VT8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.200098037719727R), Telerik.Reporting.Drawing.Unit.Cm(0.00189345667604357R))
        Me.txt_VT8.Name = "txt_VT8"
        Me.txt_VT8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.001983642578125R), Telerik.Reporting.Drawing.Unit.Cm(0.4910455048084259R))
        Me.txt_VT8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT8.StyleName = ""
        Me.txt_VT8.Value = "= IIf(PageNumber= PageCount,Fields.Total_AmortizacoesValores,"""")"
        '
        'txt_VT9
        '
        Me.txt_VT9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.20050048828125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_VT9.Name = "txt_VT9"
        Me.txt_VT9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.996007919311523R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txt_VT9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT9.StyleName = ""
        Me.txt_VT9.Value = "= IIf(PageNumber= PageCount,Fields.Total_AmortizacoesAcumulados,"""")"
        '
        'txt_VT10
        '
        Me.txt_VT10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.800697326660156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_VT10.Name = "txt_VT10"
        Me.txt_VT10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.994025230407715R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txt_VT10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VT10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_VT10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VT10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT10.StyleName = ""
        Me.txt_VT10.Value = "= IIf(PageNumber= PageCount,Fields.Total_ValorPatrimonialLiquido,"""")"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "TextBox14"
        '
        'Panel4
        '
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'ODataSource
        '
        Me.ODataSource.DataSource = GetType(FichaAmortizacoes.Dados)
        Me.ODataSource.Name = "ODataSource"
        '
        'Panel6
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule1.Style.Visible = False
        Me.Panel6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox67, Me.txt_VT1, Me.txt_VT2, Me.txt_VT3, Me.txt_VT4, Me.txt_VT5, Me.txt_VT6, Me.txt_VT7, Me.txt_VT8, Me.txt_VT9, Me.txt_VT10})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.200099945068359R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        '
        'FichaAmortizacoes
        '
        Me.DataSource = Me.ODataSource
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "FichaAmortizacoes"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(26.200597763061523R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
