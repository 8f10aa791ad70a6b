Partial Public Class RelatorioMapaBensInventariados_F4_NumInv
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TxtPatBruto = New Telerik.Reporting.TextBox()
        Me.TxtPatLiquido = New Telerik.Reporting.TextBox()
        Me.TxtAcresAquisicoes = New Telerik.Reporting.TextBox()
        Me.TxtAcresReav = New Telerik.Reporting.TextBox()
        Me.TxtAcresReparacoes = New Telerik.Reporting.TextBox()
        Me.TxtAcresTotal = New Telerik.Reporting.TextBox()
        Me.TxtDimAbates = New Telerik.Reporting.TextBox()
        Me.TxtDimDesvalozizacoes = New Telerik.Reporting.TextBox()
        Me.TxtDimExercicio = New Telerik.Reporting.TextBox()
        Me.TxtDimAcumul = New Telerik.Reporting.TextBox()
        Me.TxtDimTotal = New Telerik.Reporting.TextBox()
        Me.TxtPatFinalBruto = New Telerik.Reporting.TextBox()
        Me.TxtPatFinalLiquido = New Telerik.Reporting.TextBox()
        Me.TxtVarBruto = New Telerik.Reporting.TextBox()
        Me.TxtVarLiquido = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TxtTotal = New Telerik.Reporting.TextBox()
        Me.TXT_VT1 = New Telerik.Reporting.TextBox()
        Me.txt_VT2 = New Telerik.Reporting.TextBox()
        Me.txt_VT3 = New Telerik.Reporting.TextBox()
        Me.txt_VT4 = New Telerik.Reporting.TextBox()
        Me.txt_VT5 = New Telerik.Reporting.TextBox()
        Me.txt_VT6 = New Telerik.Reporting.TextBox()
        Me.txt_VT7 = New Telerik.Reporting.TextBox()
        Me.txt_VT8 = New Telerik.Reporting.TextBox()
        Me.txt_VT9 = New Telerik.Reporting.TextBox()
        Me.txt_VT10 = New Telerik.Reporting.TextBox()
        Me.txt_VT11 = New Telerik.Reporting.TextBox()
        Me.txt_VT12 = New Telerik.Reporting.TextBox()
        Me.txt_VT13 = New Telerik.Reporting.TextBox()
        Me.txt_VT14 = New Telerik.Reporting.TextBox()
        Me.txt_vt16 = New Telerik.Reporting.TextBox()
        Me.txt_VT15 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txt_ano = New Telerik.Reporting.TextBox()
        Me.TXT = New Telerik.Reporting.TextBox()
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
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox501 = New Telerik.Reporting.TextBox()
        Me.TextBox502 = New Telerik.Reporting.TextBox()
        Me.TextBox503 = New Telerik.Reporting.TextBox()
        Me.TextBox504 = New Telerik.Reporting.TextBox()
        Me.TextBox505 = New Telerik.Reporting.TextBox()
        Me.TextBox506 = New Telerik.Reporting.TextBox()
        Me.TextBox507 = New Telerik.Reporting.TextBox()
        Me.TextBox508 = New Telerik.Reporting.TextBox()
        Me.TextBox509 = New Telerik.Reporting.TextBox()
        Me.TextBox510 = New Telerik.Reporting.TextBox()
        Me.TextBox511 = New Telerik.Reporting.TextBox()
        Me.TextBox512 = New Telerik.Reporting.TextBox()
        Me.TextBox513 = New Telerik.Reporting.TextBox()
        Me.TextBox514 = New Telerik.Reporting.TextBox()
        Me.TextBox515 = New Telerik.Reporting.TextBox()
        Me.TextBox516 = New Telerik.Reporting.TextBox()
        Me.TextBox517 = New Telerik.Reporting.TextBox()
        Me.TextBox518 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.72569429874420166R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Bens"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.500000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000003814697266R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9000000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5000009536743164R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000003814697266R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 3, Me.TxtPatBruto)
        Me.Table1.Body.SetCellContent(0, 4, Me.TxtPatLiquido)
        Me.Table1.Body.SetCellContent(0, 5, Me.TxtAcresAquisicoes)
        Me.Table1.Body.SetCellContent(0, 6, Me.TxtAcresReav)
        Me.Table1.Body.SetCellContent(0, 7, Me.TxtAcresReparacoes)
        Me.Table1.Body.SetCellContent(0, 8, Me.TxtAcresTotal)
        Me.Table1.Body.SetCellContent(0, 9, Me.TxtDimAbates)
        Me.Table1.Body.SetCellContent(0, 10, Me.TxtDimDesvalozizacoes)
        Me.Table1.Body.SetCellContent(0, 11, Me.TxtDimExercicio)
        Me.Table1.Body.SetCellContent(0, 12, Me.TxtDimAcumul)
        Me.Table1.Body.SetCellContent(0, 13, Me.TxtDimTotal)
        Me.Table1.Body.SetCellContent(0, 14, Me.TxtPatFinalBruto)
        Me.Table1.Body.SetCellContent(0, 15, Me.TxtPatFinalLiquido)
        Me.Table1.Body.SetCellContent(0, 16, Me.TxtVarBruto)
        Me.Table1.Body.SetCellContent(0, 17, Me.TxtVarLiquido)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox17)
        tableGroup.Name = "tableGroup"
        tableGroup1.Name = "tableGroup1"
        group14.Name = "group14"
        tableGroup2.Name = "tableGroup2"
        group.Name = "group"
        group1.Name = "group1"
        group2.Name = "group2"
        group3.Name = "group3"
        group4.Name = "group4"
        group5.Name = "group5"
        group6.Name = "group6"
        group7.Name = "group7"
        group8.Name = "group8"
        group9.Name = "group9"
        group10.Name = "group10"
        group11.Name = "group11"
        group12.Name = "group12"
        group13.Name = "group13"
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(group14)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group11)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnGroups.Add(group13)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.TextBox35, Me.TxtPatBruto, Me.TxtPatLiquido, Me.TxtAcresAquisicoes, Me.TxtAcresReav, Me.TxtAcresReparacoes, Me.TxtAcresTotal, Me.TxtDimAbates, Me.TxtDimDesvalozizacoes, Me.TxtDimExercicio, Me.TxtDimAcumul, Me.TxtDimTotal, Me.TxtPatFinalBruto, Me.TxtPatFinalLiquido, Me.TxtVarBruto, Me.TxtVarLiquido, Me.TextBox17})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.600004196166992R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.Table1.Style.Visible = True
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox26.TextWrap = False
        Me.TextBox26.Value = "=Fields.classificacaoGeral_codigo"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.500002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox35.TextWrap = False
        Me.TextBox35.Value = "=Fields.classificacaoGeral_designacaoBem"
        '
        'TxtPatBruto
        '
        Me.TxtPatBruto.Name = "TxtPatBruto"
        Me.TxtPatBruto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtPatBruto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtPatBruto.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtPatBruto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtPatBruto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtPatBruto.TextWrap = False
        Me.TxtPatBruto.Value = "=Format(""{0:0.00}"",Fields.patrimonioInicial_bruto)"
        '
        'TxtPatLiquido
        '
        Me.TxtPatLiquido.Name = "TxtPatLiquido"
        Me.TxtPatLiquido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtPatLiquido.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtPatLiquido.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtPatLiquido.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtPatLiquido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtPatLiquido.StyleName = ""
        Me.TxtPatLiquido.TextWrap = False
        Me.TxtPatLiquido.Value = "=Format(""{0:0.00}"",Fields.patrimonioInicial_liquido)"
        '
        'TxtAcresAquisicoes
        '
        Me.TxtAcresAquisicoes.Name = "TxtAcresAquisicoes"
        Me.TxtAcresAquisicoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAcresAquisicoes.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtAcresAquisicoes.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAcresAquisicoes.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAcresAquisicoes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtAcresAquisicoes.StyleName = ""
        Me.TxtAcresAquisicoes.TextWrap = False
        Me.TxtAcresAquisicoes.Value = "=Format(""{0:0.00}"",Fields.AcrescimosPatrimoniais_aquisicoes)"
        '
        'TxtAcresReav
        '
        Me.TxtAcresReav.Name = "TxtAcresReav"
        Me.TxtAcresReav.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAcresReav.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtAcresReav.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAcresReav.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAcresReav.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtAcresReav.StyleName = ""
        Me.TxtAcresReav.TextWrap = False
        Me.TxtAcresReav.Value = "=Format(""{0:0.00}"",Fields.AcrescimosPatrimoniais_reavaliacoesOUoutrasALTERACOES)"
        '
        'TxtAcresReparacoes
        '
        Me.TxtAcresReparacoes.Name = "TxtAcresReparacoes"
        Me.TxtAcresReparacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAcresReparacoes.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtAcresReparacoes.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAcresReparacoes.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAcresReparacoes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtAcresReparacoes.StyleName = ""
        Me.TxtAcresReparacoes.TextWrap = False
        Me.TxtAcresReparacoes.Value = "=Format(""{0:0.00}"",Fields.AcrescimosPatrimoniais_grandesReparacoesouBeneficiarios" & _
            ")"
        '
        'TxtAcresTotal
        '
        Me.TxtAcresTotal.Name = "TxtAcresTotal"
        Me.TxtAcresTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtAcresTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtAcresTotal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAcresTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAcresTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtAcresTotal.StyleName = ""
        Me.TxtAcresTotal.TextWrap = False
        Me.TxtAcresTotal.Value = "=Format(""{0:0.00}"",Fields.AcrescimosPatrimoniais_total)"
        '
        'TxtDimAbates
        '
        Me.TxtDimAbates.Name = "TxtDimAbates"
        Me.TxtDimAbates.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtDimAbates.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtDimAbates.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDimAbates.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDimAbates.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtDimAbates.StyleName = ""
        Me.TxtDimAbates.TextWrap = False
        Me.TxtDimAbates.Value = "=Format(""{0:0.00}"",Fields.DiminuicoesPatrimoniais_abates)"
        '
        'TxtDimDesvalozizacoes
        '
        Me.TxtDimDesvalozizacoes.Name = "TxtDimDesvalozizacoes"
        Me.TxtDimDesvalozizacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtDimDesvalozizacoes.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtDimDesvalozizacoes.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDimDesvalozizacoes.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDimDesvalozizacoes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtDimDesvalozizacoes.StyleName = ""
        Me.TxtDimDesvalozizacoes.TextWrap = False
        Me.TxtDimDesvalozizacoes.Value = "=Format(""{0:0.00}"",Fields.DiminuicoesPatrimoniais_desvalorizacoes)"
        '
        'TxtDimExercicio
        '
        Me.TxtDimExercicio.Name = "TxtDimExercicio"
        Me.TxtDimExercicio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtDimExercicio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtDimExercicio.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDimExercicio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDimExercicio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtDimExercicio.StyleName = ""
        Me.TxtDimExercicio.TextWrap = False
        Me.TxtDimExercicio.Value = "=Format(""{0:0.00}"",Fields.DiminuicoesPatrimoniais_amortizacoes_doExercicio)"
        '
        'TxtDimAcumul
        '
        Me.TxtDimAcumul.Name = "TxtDimAcumul"
        Me.TxtDimAcumul.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtDimAcumul.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtDimAcumul.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDimAcumul.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDimAcumul.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtDimAcumul.StyleName = ""
        Me.TxtDimAcumul.TextWrap = False
        Me.TxtDimAcumul.Value = "=Format(""{0:0.00}"",Fields.DiminuicoesPatrimoniais_amortizacoes_acumuladas)"
        '
        'TxtDimTotal
        '
        Me.TxtDimTotal.Name = "TxtDimTotal"
        Me.TxtDimTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtDimTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtDimTotal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDimTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDimTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtDimTotal.StyleName = ""
        Me.TxtDimTotal.TextWrap = False
        Me.TxtDimTotal.Value = "=Format(""{0:0.00}"",Fields.DiminuicoesPatrimoniais_total)"
        '
        'TxtPatFinalBruto
        '
        Me.TxtPatFinalBruto.Name = "TxtPatFinalBruto"
        Me.TxtPatFinalBruto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtPatFinalBruto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtPatFinalBruto.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtPatFinalBruto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtPatFinalBruto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtPatFinalBruto.StyleName = ""
        Me.TxtPatFinalBruto.TextWrap = False
        Me.TxtPatFinalBruto.Value = "=Format(""{0:0.00}"",Fields.PatrimonioFinal_bruto)"
        '
        'TxtPatFinalLiquido
        '
        Me.TxtPatFinalLiquido.Name = "TxtPatFinalLiquido"
        Me.TxtPatFinalLiquido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtPatFinalLiquido.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtPatFinalLiquido.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtPatFinalLiquido.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtPatFinalLiquido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtPatFinalLiquido.StyleName = ""
        Me.TxtPatFinalLiquido.TextWrap = False
        Me.TxtPatFinalLiquido.Value = "=Format(""{0:0.00}"",Fields.PatrimonioFinal_liquido)"
        '
        'TxtVarBruto
        '
        Me.TxtVarBruto.Name = "TxtVarBruto"
        Me.TxtVarBruto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtVarBruto.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtVarBruto.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtVarBruto.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtVarBruto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtVarBruto.StyleName = ""
        Me.TxtVarBruto.TextWrap = False
        Me.TxtVarBruto.Value = "=Format(""{0:0.00}"",Fields.VariacaoPatrimonial_bruto)"
        '
        'TxtVarLiquido
        '
        Me.TxtVarLiquido.Name = "TxtVarLiquido"
        Me.TxtVarLiquido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TxtVarLiquido.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtVarLiquido.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtVarLiquido.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtVarLiquido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TxtVarLiquido.StyleName = ""
        Me.TxtVarLiquido.TextWrap = False
        Me.TxtVarLiquido.Value = "=Format(""{0:0.00}"",Fields.VariacaoPatrimonial_liquido)"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.322816371917725R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TxtTotal, Me.TXT_VT1, Me.txt_VT2, Me.txt_VT3, Me.txt_VT4, Me.txt_VT5, Me.txt_VT6, Me.txt_VT7, Me.txt_VT8, Me.txt_VT9, Me.txt_VT10, Me.txt_VT11, Me.txt_VT12, Me.txt_VT13, Me.txt_VT14, Me.txt_vt16})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8229165077209473R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "a)    Identificar os bens pelos códigos que lhes correspondem , segundo o clas" & _
            "sificador geral e pela respetiva descrição"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3230167627334595R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "b)    Os valores do património bruto e líquido iniciais deverão corresponder ao" & _
            "s valoresdo património final (bruto e líquido) do ano imediatamente anterior"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8231170177459717R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "c)    Registar todas as aquisições efetuadas durante o ano económico que se enqu" & _
            "adrem na tipologia definida da alínea a) do n.º1 do artigo 30.º das instruções."
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.3232173919677734R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "d)    Registar os valores relativos a reavaliação  ou a outras alterações que imp" & _
            "liquem um acréscimo do valor dos bens inventariados."
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.823317527770996R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "e)    Registar os abates de bens pelo seu valor patrimonial bruto."
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.323417901992798R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49929848313331604R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.TextWrap = True
        Me.TextBox15.Value = "f)    Registar os valores das desvalorizações que se identifiquem com as diminuiçõ" & _
            "es patrimoniais previstas na alínea b) do n.º1 do artigo 30º das instruções."
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.8229165077209473R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "g)    No ano em que se verificar o abate do bem, não será efetuada a respetiva a" & _
            "mortização anual, devendo abater-se nesta coluna o valor das amortizações acumul" & _
            "adas transitado no exercicio anterior."
        '
        'TxtTotal
        '
        Formattingrule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        Formattingrule1.Style.Visible = False
        Me.TxtTotal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule1})
        Me.TxtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TxtTotal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtTotal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtTotal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtTotal.Value = "= IIf(PageNumber= PageCount,""TOTAL GERAL"",""""" & _
            ")"
        '
        'TXT_VT1
        '
        Me.TXT_VT1.CanGrow = False
        Formattingrule2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        Formattingrule2.Style.Visible = False
        Me.TXT_VT1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.TXT_VT1.Format = "{0:N1}"
        Me.TXT_VT1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.TXT_VT1.Name = "TXT_VT1"
        Me.TXT_VT1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998002409934998R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.TXT_VT1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TXT_VT1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TXT_VT1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TXT_VT1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT_VT1.Value = "= IIf(PageNumber= PageCount, Fields.Total_patrimonioInicial_bruto ,"""")"
        '
        'txt_VT2
        '
        Me.txt_VT2.CanGrow = False
        Me.txt_VT2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT2.Format = "{0:N1}"
        Me.txt_VT2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT2.Name = "txt_VT2"
        Me.txt_VT2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998010635375977R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT2.Value = "= IIf(PageNumber= PageCount, Fields.Total_patrimonioInicial_liquido ,"""")"
        '
        'txt_VT3
        '
        Me.txt_VT3.CanGrow = False
        Me.txt_VT3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT3.Format = "{0:N1}"
        Me.txt_VT3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.500201225280762R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT3.Name = "txt_VT3"
        Me.txt_VT3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998002409934998R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT3.Value = "= IIf(PageNumber= PageCount, Fields.Total_AcrescimosPatrimoniais_aquisicoes" & _
            " ,"""")"
        '
        'txt_VT4
        '
        Me.txt_VT4.CanGrow = False
        Me.txt_VT4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT4.Format = "{0:N1}"
        Me.txt_VT4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.400402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT4.Name = "txt_VT4"
        Me.txt_VT4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993997573852539R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT4.Value = "= IIf(PageNumber= PageCount, Fields.Total_AcrescimosPatrimoniais_reav ,"""")"
        '
        'txt_VT5
        '
        Me.txt_VT5.CanGrow = False
        Me.txt_VT5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT5.Format = "{0:N1}"
        Me.txt_VT5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.300201416015625R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT5.Name = "txt_VT5"
        Me.txt_VT5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0996007919311523R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT5.Value = "= IIf(PageNumber= PageCount, Fields.Total_AcrescimosPatrimoniais_reparacoes " & _
            ","""")"
        '
        'txt_VT6
        '
        Me.txt_VT6.CanGrow = False
        Me.txt_VT6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT6.Format = "{0:N1}"
        Me.txt_VT6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.399996757507324R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT6.Name = "txt_VT6"
        Me.txt_VT6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998010635375977R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT6.Value = "= IIf(PageNumber= PageCount, Fields.Total_AcrescimosPatrimoniais_total ,"""")"
        '
        'txt_VT7
        '
        Me.txt_VT7.CanGrow = False
        Me.txt_VT7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT7.Format = "{0:N1}"
        Me.txt_VT7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500198364257812R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT7.Name = "txt_VT7"
        Me.txt_VT7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998002409934998R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT7.Value = "= IIf(PageNumber= PageCount, Fields.Total_DiminuicoesPatrimoniais_abates ,"""")"
        '
        'txt_VT8
        '
        Me.txt_VT8.CanGrow = False
        Me.txt_VT8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT8.Format = "{0:N1}"
        Me.txt_VT8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.40039825439453R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT8.Name = "txt_VT8"
        Me.txt_VT8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8993997573852539R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT8.Value = "= IIf(PageNumber= PageCount, Fields.Total_DiminuicoesPatrimoniais_desvaloriz" & _
            "acoes ,"""")"
        '
        'txt_VT9
        '
        Me.txt_VT9.CanGrow = False
        Me.txt_VT9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT9.Format = "{0:N1}"
        Me.txt_VT9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.30019760131836R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT9.Name = "txt_VT9"
        Me.txt_VT9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299598217010498R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT9.Value = "= IIf(PageNumber= PageCount, Fields.Total_DiminuicoesPatrimoniais_amortizaco" & _
            "es_doExercicio ,"""")"
        '
        'txt_VT10
        '
        Me.txt_VT10.CanGrow = False
        Me.txt_VT10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT10.Format = "{0:N1}"
        Me.txt_VT10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.59999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.0014361741486936808R))
        Me.txt_VT10.Name = "txt_VT10"
        Me.txt_VT10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2997995615005493R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT10.Value = "= IIf(PageNumber= PageCount, Fields.Total_DiminuicoesPatrimoniais_amortizaco" & _
            "es_acumuladas ,"""")"
        '
        'txt_VT11
        '
        Me.txt_VT11.CanGrow = False
        Me.txt_VT11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT11.Format = "{0:N1}"
        Me.txt_VT11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.900192260742188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT11.Name = "txt_VT11"
        Me.txt_VT11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499602198600769R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT11.Value = "= IIf(PageNumber= PageCount, Fields.Total_DiminuicoesPatrimoniais_total ,"""")"
        '
        'txt_VT12
        '
        Me.txt_VT12.CanGrow = False
        Me.txt_VT12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT12.Format = "{0:N1}"
        Me.txt_VT12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.400192260742188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT12.Name = "txt_VT12"
        Me.txt_VT12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499602198600769R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT12.Value = "= IIf(PageNumber= PageCount, Fields.Total_PatrimonioFinal_bruto ,"""")"
        '
        'txt_VT13
        '
        Me.txt_VT13.CanGrow = False
        Me.txt_VT13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT13.Format = "{0:N1}"
        Me.txt_VT13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.899995803833008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT13.Name = "txt_VT13"
        Me.txt_VT13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2998017072677612R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT13.Value = "= IIf(PageNumber= PageCount, Fields.Total_PatrimonioFinal_liquido ,"""")"
        '
        'txt_VT14
        '
        Me.txt_VT14.CanGrow = False
        Me.txt_VT14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_VT14.Format = "{0:N1}"
        Me.txt_VT14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.200193405151367R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT14.Name = "txt_VT14"
        Me.txt_VT14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299601435661316R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_VT14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT14.Value = "= IIf(PageNumber= PageCount, Fields.Total_VariacaoPatrimonial_bruto ,"""")"
        '
        'txt_vt16
        '
        Me.txt_vt16.CanGrow = False
        Me.txt_vt16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {Formattingrule2})
        Me.txt_vt16.Format = "{0:N1}"
        Me.txt_vt16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.499996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_vt16.Name = "txt_vt16"
        Me.txt_vt16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099800944328308R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_vt16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_vt16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_vt16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.txt_vt16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vt16.Value = "= IIf(PageNumber= PageCount, Fields.Total_VariacaoPatrimonial_liquido ,"""")"
        '
        'txt_VT15
        '
        Me.txt_VT15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_VT15.Name = "txt_VT15"
        Me.txt_VT15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999038219451904R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.txt_VT15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VT15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_VT15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txt_VT15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VT15.Value = " "
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.071252822875977R), Telerik.Reporting.Drawing.Unit.Cm(10.636653900146484R))
        Me.TextBox3.Name = "txt_VT15"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999038219451904R), Telerik.Reporting.Drawing.Unit.Cm(0.49856343865394592R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = " "
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.300000190734863R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox5, Me.txt_ano, Me.TXT, Me.Panel2, Me.Panel1, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox25, Me.TextBox27, Me.TextBox28, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox37, Me.TextBox38, Me.TextBox42, Me.TextBox43, Me.TextBox46, Me.TextBox49, Me.TextBox50, Me.TextBox53, Me.TextBox55, Me.TextBox501, Me.TextBox502, Me.TextBox503, Me.TextBox504, Me.TextBox505, Me.TextBox506, Me.TextBox507, Me.TextBox508, Me.TextBox509, Me.TextBox510, Me.TextBox511, Me.TextBox512, Me.TextBox513, Me.TextBox514, Me.TextBox515, Me.TextBox516, Me.TextBox517, Me.TextBox518, Me.TextBox23, Me.TextBox29})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.1995849609375R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6999011039733887R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002239227295R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Value = "UNIDADE: Euro"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.299583435058594R), Telerik.Reporting.Drawing.Unit.Cm(2.011666774749756R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999009013175964R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox5.Value = "F4"
        '
        'txt_ano
        '
        Me.txt_ano.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.579790115356445R), Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R))
        Me.txt_ano.Name = "txt_ano"
        Me.txt_ano.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399702787399292R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txt_ano.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_ano.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_ano.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ano.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ano.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ano.Value = "= Fields.Ano"
        '
        'TXT
        '
        Me.TXT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.57437515258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R))
        Me.TXT.Name = "TXT"
        Me.TXT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000025033950806R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TXT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TXT.Value = "ANO"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txt_Ministerio, Me.txt_ServicoOrganismo, Me.TextBox7, Me.txt_EntidadeAfetataria, Me.TextBox9, Me.TextBox10, Me.txt_CO_OE_1, Me.txt_CO_OE_2, Me.txt_CO_OE_3, Me.txt_CO_OE_4, Me.txt_CO_OE_5, Me.txt_CO_OE_6, Me.txt_CO_OE_7, Me.txt_CO_OE_8, Me.txt_CO_OE_9})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.831666469573975R), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.3590278625488281R))
        Me.Panel2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Panel2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998997449874878R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Ministério"
        '
        'txt_Ministerio
        '
        Me.txt_Ministerio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5001990795135498R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.txt_Ministerio.Multiline = False
        Me.txt_Ministerio.Name = "txt_Ministerio"
        Me.txt_Ministerio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.699801445007324R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txt_Ministerio.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_Ministerio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Ministerio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Ministerio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Ministerio.Value = "= Fields.Ministerio"
        '
        'txt_ServicoOrganismo
        '
        Me.txt_ServicoOrganismo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.000200033187866R), Telerik.Reporting.Drawing.Unit.Cm(0.6001997590065002R))
        Me.txt_ServicoOrganismo.Multiline = False
        Me.txt_ServicoOrganismo.Name = "txt_ServicoOrganismo"
        Me.txt_ServicoOrganismo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1998004913330078R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.txt_ServicoOrganismo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_ServicoOrganismo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ServicoOrganismo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ServicoOrganismo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ServicoOrganismo.Value = "= Fields.Servico"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0068665058352053165R), Telerik.Reporting.Drawing.Unit.Cm(0.6001997590065002R))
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
        Me.txt_EntidadeAfetataria.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_EntidadeAfetataria.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EntidadeAfetataria.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EntidadeAfetataria.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EntidadeAfetataria.Value = "= Fields.EntidadeAfetataria"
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
        Me.txt_CO_OE_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.892361164093018R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_1.Multiline = False
        Me.txt_CO_OE_1.Name = "txt_CO_OE_1"
        Me.txt_CO_OE_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_1.Value = " "
        '
        'txt_CO_OE_2
        '
        Me.txt_CO_OE_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.492360591888428R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_2.Multiline = False
        Me.txt_CO_OE_2.Name = "txt_CO_OE_2"
        Me.txt_CO_OE_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.txt_CO_OE_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_3.Value = " "
        '
        'txt_CO_OE_4
        '
        Me.txt_CO_OE_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.692359924316406R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_4.Multiline = False
        Me.txt_CO_OE_4.Name = "txt_CO_OE_4"
        Me.txt_CO_OE_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_4.Value = " "
        '
        'txt_CO_OE_5
        '
        Me.txt_CO_OE_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.292357444763184R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_5.Multiline = False
        Me.txt_CO_OE_5.Name = "txt_CO_OE_5"
        Me.txt_CO_OE_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_5.Value = " "
        '
        'txt_CO_OE_6
        '
        Me.txt_CO_OE_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.892355918884277R), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737R))
        Me.txt_CO_OE_6.Multiline = False
        Me.txt_CO_OE_6.Name = "txt_CO_OE_6"
        Me.txt_CO_OE_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49979937076568604R), Telerik.Reporting.Drawing.Unit.Cm(0.50000041723251343R))
        Me.txt_CO_OE_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.txt_CO_OE_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.txt_CO_OE_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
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
        Me.txt_CO_OE_9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_CO_OE_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_CO_OE_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_CO_OE_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_CO_OE_9.Value = " "
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.29104167222976685R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(2.2000005245208741R))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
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
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "MAPA SÍNTESE DOS BENS INVENTARIADOS"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(5.7364187240600586R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998999834060669R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "(0)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(5.7364187240600586R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "(1)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998024463653564R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "(3)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399802207946777R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999985933303833R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "(4)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.50000286102295R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8997976183891296R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "(5)"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399803161621094R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8997976183891296R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "(6)"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.300002098083496R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0997983217239381R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "(7)"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0997983217239381R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "(8=5+6+7)"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.499795913696289R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "(9)"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.399797439575195R), Telerik.Reporting.Drawing.Unit.Cm(5.7364187240600586R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox30.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "(10)"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798011779785R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox31.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "(11)"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299798011779785R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox32.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "(12)"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.89980125427246R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999967813491821R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox33.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox33.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "(13=9+10!11)"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999967813491821R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "(14=3+8-9-10)"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.90019416809082R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2996041774749756R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox37.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "(15=14-12)"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.199798583984375R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2996041774749756R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox38.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox38.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "(16=14-3)"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.499603271484375R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1001945734024048R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox42.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "(17=15-4)"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.53621768951416R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998999834060669R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox43.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "CÓDIGO"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(4.53621768951416R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox46.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "DESIGNAÇÃO DO BEM"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.7360174655914307R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499798774719238R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox49.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "CLASSIFICAÇÃO GERAL  a)"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499801635742188R), Telerik.Reporting.Drawing.Unit.Cm(4.536218643188477R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900001049041748R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox50.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "BRUTO"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399802207946777R), Telerik.Reporting.Drawing.Unit.Cm(4.536219596862793R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999984741210938R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox53.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox53.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "LÍQUIDO"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.736018657684326R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000059604644775R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox55.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox55.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "PATRIMÓNIO INICIAL  b)"
        '
        'TextBox501
        '
        Me.TextBox501.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.50020694732666R), Telerik.Reporting.Drawing.Unit.Cm(3.7360174655914307R))
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9995977878570557R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.TextBox501.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox501.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox501.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox501.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox501.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox501.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox501.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox501.Value = "ACRÉSCIMOS PATRIMONIAIS"
        '
        'TextBox502
        '
        Me.TextBox502.Angle = 270.0R
        Me.TextBox502.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.500205039978027R), Telerik.Reporting.Drawing.Unit.Cm(4.536219596862793R))
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8997975587844849R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox502.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox502.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox502.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox502.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox502.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox502.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox502.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox502.Value = "AQUISIÇÕES"
        '
        'TextBox503
        '
        Me.TextBox503.Angle = 270.0R
        Me.TextBox503.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.400203704833984R), Telerik.Reporting.Drawing.Unit.Cm(4.536218166351318R))
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8997975587844849R), Telerik.Reporting.Drawing.Unit.Mm(12.0R))
        Me.TextBox503.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox503.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox503.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox503.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox503.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox503.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox503.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox503.Value = "REAVALIAÇÕES OU OUTRAS ALTERAÇÕES  d)"
        '
        'TextBox504
        '
        Me.TextBox504.Angle = 270.0R
        Me.TextBox504.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.300201416015625R), Telerik.Reporting.Drawing.Unit.Cm(4.536220073699951R))
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995995998382568R), Telerik.Reporting.Drawing.Unit.Mm(12.0R))
        Me.TextBox504.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox504.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox504.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox504.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox504.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox504.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox504.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox504.Value = "GRANDES REPARAÇÕES OU BENEFICIAÇÕES"
        '
        'TextBox505
        '
        Me.TextBox505.Angle = 0.0R
        Me.TextBox505.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.39999771118164R), Telerik.Reporting.Drawing.Unit.Cm(4.536220073699951R))
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995980501174927R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox505.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox505.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox505.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox505.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox505.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox505.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox505.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox505.Value = "TOTAL"
        '
        'TextBox506
        '
        Me.TextBox506.Angle = 0.0R
        Me.TextBox506.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.499795913696289R), Telerik.Reporting.Drawing.Unit.Cm(4.53621768951416R))
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999994397163391R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox506.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox506.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox506.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox506.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox506.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox506.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox506.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox506.Value = "ABATES    e)"
        '
        'TextBox507
        '
        Me.TextBox507.Angle = 270.0R
        Me.TextBox507.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.399797439575195R), Telerik.Reporting.Drawing.Unit.Cm(4.536217212677002R))
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999994397163391R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox507.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox507.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox507.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox507.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox507.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox507.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox507.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox507.Value = "DESVALORIZAÇÕES    f)"
        '
        'TextBox508
        '
        Me.TextBox508.Angle = 0.0R
        Me.TextBox508.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.29979705810547R), Telerik.Reporting.Drawing.Unit.Cm(5.1362199783325195R))
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.TextBox508.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox508.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox508.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox508.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox508.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox508.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox508.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox508.Value = "DO EXERCÍCIO  g)"
        '
        'TextBox509
        '
        Me.TextBox509.Angle = 0.0R
        Me.TextBox509.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.59980010986328R), Telerik.Reporting.Drawing.Unit.Cm(5.1362199783325195R))
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R), Telerik.Reporting.Drawing.Unit.Mm(5.999974727630615R))
        Me.TextBox509.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox509.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox509.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox509.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox509.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox509.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox509.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox509.Value = "ACUMULADAS"
        '
        'TextBox510
        '
        Me.TextBox510.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(4.536217212677002R))
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799633026123R), Telerik.Reporting.Drawing.Unit.Mm(5.9980268478393555R))
        Me.TextBox510.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox510.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox510.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox510.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox510.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox510.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox510.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox510.Value = "AMORTIZAÇÕES"
        '
        'TextBox511
        '
        Me.TextBox511.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(3.7360174655914307R))
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.899795055389404R), Telerik.Reporting.Drawing.Unit.Mm(7.999996185302734R))
        Me.TextBox511.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox511.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox511.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox511.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox511.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox511.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox511.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox511.Value = "DIMINUIÇÕES PATRIMONIAIS"
        '
        'TextBox512
        '
        Me.TextBox512.Angle = 0.0R
        Me.TextBox512.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.899799346923828R), Telerik.Reporting.Drawing.Unit.Cm(4.536217212677002R))
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999966621398926R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox512.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox512.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox512.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox512.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox512.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox512.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox512.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox512.Value = "TOTAL"
        '
        'TextBox513
        '
        Me.TextBox513.Angle = 0.0R
        Me.TextBox513.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(4.536220550537109R))
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999966621398926R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox513.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox513.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox513.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox513.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox513.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox513.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox513.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox513.Value = "BRUTO"
        '
        'TextBox514
        '
        Me.TextBox514.Angle = 0.0R
        Me.TextBox514.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.90019416809082R), Telerik.Reporting.Drawing.Unit.Cm(4.536216735839844R))
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299604058265686R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox514.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox514.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox514.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox514.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox514.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox514.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox514.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox514.Value = "LÍQUIDO"
        '
        'TextBox515
        '
        Me.TextBox515.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.7360169887542725R))
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7997992038726807R), Telerik.Reporting.Drawing.Unit.Mm(7.999996185302734R))
        Me.TextBox515.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox515.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox515.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox515.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox515.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox515.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox515.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox515.Value = "PATRIMÓNIO FINAL"
        '
        'TextBox516
        '
        Me.TextBox516.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.199996948242188R), Telerik.Reporting.Drawing.Unit.Cm(3.7360191345214844R))
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399806499481201R), Telerik.Reporting.Drawing.Unit.Mm(7.935497760772705R))
        Me.TextBox516.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox516.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox516.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox516.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox516.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox516.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox516.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox516.Value = "VARIAÇÃO PATRIMONIAL"
        '
        'TextBox517
        '
        Me.TextBox517.Angle = 0.0R
        Me.TextBox517.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.4999942779541R), Telerik.Reporting.Drawing.Unit.Cm(4.529768943786621R))
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998057126998901R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox517.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox517.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox517.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox517.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox517.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox517.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox517.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox517.Value = "LÍQUIDO"
        '
        'TextBox518
        '
        Me.TextBox518.Angle = 0.0R
        Me.TextBox518.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.199996948242188R), Telerik.Reporting.Drawing.Unit.Cm(4.529768943786621R))
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2998021841049194R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox518.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox518.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox518.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox518.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox518.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox518.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox518.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox518.Value = "BRUTO"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.49980354309082R), Telerik.Reporting.Drawing.Unit.Cm(5.7364182472229R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1002020835876465R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "(17=15-4)"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatorioMapaBensInventariados_F4_NumInv.Dados)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=Fields.NumInventario"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5002007484436035R), Telerik.Reporting.Drawing.Unit.Cm(4.536220550537109R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9994008541107178R), Telerik.Reporting.Drawing.Unit.Mm(12.000003814697266R))
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Número " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inventário"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5002007484436035R), Telerik.Reporting.Drawing.Unit.Cm(5.73642110824585R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9994008541107178R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "(2)"
        '
        'RelatorioMapaBensInventariados
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.PageHeaderSection1})
        Me.Name = "RelatorioMapaBensInventariados"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
