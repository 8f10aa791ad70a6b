Namespace POCE46
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.groupFooterSection20 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel23 = New Telerik.Reporting.Panel()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection20 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection19 = New Telerik.Reporting.GroupFooterSection()
        Me.Table15 = New Telerik.Reporting.Table()
        Me.TextBox240 = New Telerik.Reporting.TextBox()
        Me.TextBox241 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.Panel103 = New Telerik.Reporting.Panel()
        Me.TextBox542 = New Telerik.Reporting.TextBox()
        Me.TextBox543 = New Telerik.Reporting.TextBox()
        Me.Shape86 = New Telerik.Reporting.Shape()
        Me.TextBox546 = New Telerik.Reporting.TextBox()
        Me.TextBox591 = New Telerik.Reporting.TextBox()
        Me.TextBox592 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection19 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection18 = New Telerik.Reporting.GroupFooterSection()
        Me.Table14 = New Telerik.Reporting.Table()
        Me.TextBox232 = New Telerik.Reporting.TextBox()
        Me.TextBox233 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox236 = New Telerik.Reporting.TextBox()
        Me.TextBox238 = New Telerik.Reporting.TextBox()
        Me.TextBox239 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection18 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection17 = New Telerik.Reporting.GroupFooterSection()
        Me.Table13 = New Telerik.Reporting.Table()
        Me.TextBox228 = New Telerik.Reporting.TextBox()
        Me.TextBox229 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection17 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection16 = New Telerik.Reporting.GroupFooterSection()
        Me.Table12 = New Telerik.Reporting.Table()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox224 = New Telerik.Reporting.TextBox()
        Me.TextBox225 = New Telerik.Reporting.TextBox()
        Me.TextBox227 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection16 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection9 = New Telerik.Reporting.GroupFooterSection()
        Me.Table11 = New Telerik.Reporting.Table()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox211 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel70 = New Telerik.Reporting.Panel()
        Me.TextBox408 = New Telerik.Reporting.TextBox()
        Me.TextBox409 = New Telerik.Reporting.TextBox()
        Me.TextBox411 = New Telerik.Reporting.TextBox()
        Me.TextBox415 = New Telerik.Reporting.TextBox()
        Me.TextBox419 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.TextBox421 = New Telerik.Reporting.TextBox()
        Me.TextBox423 = New Telerik.Reporting.TextBox()
        Me.Table10 = New Telerik.Reporting.Table()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.Panel22 = New Telerik.Reporting.Panel()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection7 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.Table9 = New Telerik.Reporting.Table()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.Table8 = New Telerik.Reporting.Table()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.Panel21 = New Telerik.Reporting.Panel()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection10 = New Telerik.Reporting.GroupFooterSection()
        Me.Table7 = New Telerik.Reporting.Table()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.Panel20 = New Telerik.Reporting.Panel()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection10 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.Panel19 = New Telerik.Reporting.Panel()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.Panel18 = New Telerik.Reporting.Panel()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.Panel16 = New Telerik.Reporting.Panel()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox247 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox593 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.Shape89 = New Telerik.Reporting.Shape()
        Me.Shape90 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection11 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection11 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection12 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection12 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection13 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection13 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection14 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection14 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection15 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection15 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection20
        '
        Me.groupFooterSection20.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3925073146820068R)
        Me.groupFooterSection20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel23})
        Me.groupFooterSection20.Name = "groupFooterSection20"
        '
        'Panel23
        '
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox164, Me.TextBox548, Me.TextBox549, Me.TextBox166})
        Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0002034759527305141R))
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.00370979309082R), Telerik.Reporting.Drawing.Unit.Cm(1.3923038244247437R))
        Me.Panel23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel23.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'TextBox545
        '
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox545.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox545.Style.Font.Name = "Times New Roman"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox545.Value = "O Responsável {Fields.Responsavel}"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.45020076632499695R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox547.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox547.Style.Font.Name = "Times New Roman"
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox547.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox547.Value = "Em {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} de {Fields.Oresponsa" &
    "velEmAno}"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.9570798277854919R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox164.Style.Font.Name = "Times New Roman"
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox164.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox164.Value = "_______________________________________"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.003510475158691R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox548.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox548.Style.Font.Name = "Times New Roman"
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox548.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox548.Value = "O Conselheiro de Administração {Fields.ConselheiroAdministracao}"
        '
        'TextBox549
        '
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.45062923431396484R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.003511428833008R), Telerik.Reporting.Drawing.Unit.Cm(0.4300000071525574R))
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox549.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox549.Style.Font.Name = "Times New Roman"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox549.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox549.Value = "Em {Fields.ConselheiroAdministracaoEmDia} de {Fields.ConselheiroAdministracaoEmM" &
    "es} de {Fields.ConselheiroAdministracaoEmAno}"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.9570798277854919R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.581851959228516R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox166.Style.Font.Name = "Times New Roman"
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox166.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox166.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox166.Value = "_______________________________________"
        '
        'groupHeaderSection20
        '
        Me.groupHeaderSection20.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection20.Name = "groupHeaderSection20"
        '
        'groupFooterSection19
        '
        Me.groupFooterSection19.Height = Telerik.Reporting.Drawing.Unit.Cm(1.241972804069519R)
        Me.groupFooterSection19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table15, Me.Panel103})
        Me.groupFooterSection19.Name = "groupFooterSection19"
        '
        'Table15
        '
        Me.Table15.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_273a274")})
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1039295196533203R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.049999237060547R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.828067421913147R)))
        Me.Table15.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R)))
        Me.Table15.Body.SetCellContent(0, 0, Me.TextBox240)
        Me.Table15.Body.SetCellContent(0, 1, Me.TextBox241)
        Me.Table15.Body.SetCellContent(0, 2, Me.TextBox163)
        TableGroup3.Name = "tableGroup3"
        TableGroup4.Name = "tableGroup4"
        TableGroup5.Name = "group14"
        Me.Table15.ColumnGroups.Add(TableGroup3)
        Me.Table15.ColumnGroups.Add(TableGroup4)
        Me.Table15.ColumnGroups.Add(TableGroup5)
        Me.Table15.DataSource = Nothing
        Me.Table15.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox240, Me.TextBox241, Me.TextBox163})
        Me.Table15.KeepTogether = False
        Me.Table15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table15.Name = "Table15"
        DetailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailTableGroup1.Name = "detailTableGroup1"
        Me.Table15.RowGroups.Add(DetailTableGroup1)
        Me.Table15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.981996536254883R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        '
        'TextBox240
        '
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1039295196533203R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox240.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox240.Style.Font.Name = "Times New Roman"
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "=Fields.CodigoContas"
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox241.Style.Font.Name = "Times New Roman"
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox241.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "=Fields.Activo"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.828067660331726R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox163.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox163.Style.Font.Name = "Times New Roman"
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        '
        'Panel103
        '
        Me.Panel103.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox542, Me.TextBox543, Me.Shape86, Me.TextBox546, Me.TextBox591, Me.TextBox592})
        Me.Panel103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4411703050136566R))
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.003610610961914R), Telerik.Reporting.Drawing.Unit.Cm(0.8008024096488953R))
        Me.Panel103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox542
        '
        Me.TextBox542.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.503711223602295R), Telerik.Reporting.Drawing.Unit.Cm(0.38785314559936523R))
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.17092514038086R), Telerik.Reporting.Drawing.Unit.Cm(0.41194725036621094R))
        Me.TextBox542.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox542.Style.Font.Bold = False
        Me.TextBox542.Style.Font.Italic = True
        Me.TextBox542.Style.Font.Name = "Times New Roman"
        Me.TextBox542.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox542.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox542.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox542.Value = "Total dos fundos próprios e do passivo"
        '
        'TextBox543
        '
        Me.TextBox543.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox543.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4035115242004395R), Telerik.Reporting.Drawing.Unit.Cm(0.8005009293556213R))
        Me.TextBox543.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox543.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox543.Style.Font.Bold = False
        Me.TextBox543.Style.Font.Name = "Times New Roman"
        Me.TextBox543.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox543.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox543.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox543.Value = " "
        '
        'Shape86
        '
        Me.Shape86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.674837112426758R), Telerik.Reporting.Drawing.Unit.Cm(0.5992011427879333R))
        Me.Shape86.Name = "Shape86"
        Me.Shape86.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.474961519241333R), Telerik.Reporting.Drawing.Unit.Cm(0.20059983432292938R))
        Me.Shape86.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
        '
        'TextBox546
        '
        Me.TextBox546.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151199340820312R), Telerik.Reporting.Drawing.Unit.Cm(0.4008024036884308R))
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8306515216827393R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox546.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox546.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox546.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox546.Style.Font.Name = "Times New Roman"
        Me.TextBox546.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox546.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox546.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox546.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox546.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox546.Value = "= Format(""{0:0.00}"",Fields.TotalFundosPropriosPassivo_N1)"
        '
        'TextBox591
        '
        Me.TextBox591.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151199340820312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8306525945663452R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox591.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox591.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox591.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox591.Style.Font.Name = "Times New Roman"
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox591.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox591.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox591.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= Format(""{0:0.00}"",Fields.TotalPassivo_N1)"
        '
        'TextBox592
        '
        Me.TextBox592.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.104707717895508R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.046090126037598R), Telerik.Reporting.Drawing.Unit.Cm(0.38765454292297363R))
        Me.TextBox592.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox592.Style.Font.Name = "Times New Roman"
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox592.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "Total Passivo"
        '
        'groupHeaderSection19
        '
        Me.groupHeaderSection19.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection19.Name = "groupHeaderSection19"
        '
        'groupFooterSection18
        '
        Me.groupFooterSection18.Height = Telerik.Reporting.Drawing.Unit.Cm(1.324520468711853R)
        Me.groupFooterSection18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table14, Me.TextBox236, Me.TextBox238, Me.TextBox239})
        Me.groupFooterSection18.Name = "groupFooterSection18"
        '
        'Table14
        '
        Me.Table14.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_2111a26")})
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1030185222625732R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.049999237060547R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8286465406417847R)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R)))
        Me.Table14.Body.SetCellContent(0, 0, Me.TextBox232)
        Me.Table14.Body.SetCellContent(0, 1, Me.TextBox233)
        Me.Table14.Body.SetCellContent(0, 2, Me.TextBox162)
        TableGroup6.Name = "tableGroup3"
        TableGroup7.Name = "tableGroup4"
        TableGroup8.Name = "group14"
        Me.Table14.ColumnGroups.Add(TableGroup6)
        Me.Table14.ColumnGroups.Add(TableGroup7)
        Me.Table14.ColumnGroups.Add(TableGroup8)
        Me.Table14.DataSource = Nothing
        Me.Table14.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox232, Me.TextBox233, Me.TextBox162})
        Me.Table14.KeepTogether = False
        Me.Table14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table14.Name = "Table14"
        DetailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailTableGroup2.Name = "detailTableGroup1"
        Me.Table14.RowGroups.Add(DetailTableGroup2)
        Me.Table14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.981664657592773R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        '
        'TextBox232
        '
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.103018283843994R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox232.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox232.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox232.Style.Font.Name = "Times New Roman"
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "=Fields.CodigoContas"
        '
        'TextBox233
        '
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.050000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox233.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox233.Style.Font.Name = "Times New Roman"
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox233.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "=Fields.Activo"
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8286465406417847R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox162.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox162.Style.Font.Name = "Times New Roman"
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        '
        'TextBox236
        '
        Me.TextBox236.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151819229125977R), Telerik.Reporting.Drawing.Unit.Cm(0.44305649399757385R))
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8300323486328125R), Telerik.Reporting.Drawing.Unit.Cm(0.8814640045166016R))
        Me.TextBox236.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox236.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox236.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox236.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox236.Style.Font.Name = "Times New Roman"
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox236.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox236.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = " "
        '
        'TextBox238
        '
        Me.TextBox238.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(0.4411703050136566R))
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.049800872802734R), Telerik.Reporting.Drawing.Unit.Cm(0.8800008893013R))
        Me.TextBox238.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox238.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox238.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox238.Style.Font.Name = "Times New Roman"
        Me.TextBox238.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox238.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox238.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox238.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox238.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox238.Value = " Acréscimos e diferimentos:"
        '
        'TextBox239
        '
        Me.TextBox239.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4411713778972626R))
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.8799999952316284R))
        Me.TextBox239.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox239.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox239.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox239.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = " "
        '
        'groupHeaderSection18
        '
        Me.groupHeaderSection18.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection18.Name = "groupHeaderSection18"
        '
        'groupFooterSection17
        '
        Me.groupFooterSection17.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4409722685813904R)
        Me.groupFooterSection17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table13})
        Me.groupFooterSection17.Name = "groupFooterSection17"
        '
        'Table13
        '
        Me.Table13.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_29")})
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1030468940734863R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(15.049999237060547R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8286724090576172R)))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
End Namespace
