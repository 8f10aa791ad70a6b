Partial Class C090
    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not change the following procedure 
    '''contents with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group
Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
Me.TextBox5 = New Telerik.Reporting.TextBox
Me.TextBox39 = New Telerik.Reporting.TextBox
Me.TextBox40 = New Telerik.Reporting.TextBox
Me.TextBox41 = New Telerik.Reporting.TextBox
Me.TextBox42 = New Telerik.Reporting.TextBox
Me.TextBox43 = New Telerik.Reporting.TextBox
Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
Me.Panel43 = New Telerik.Reporting.Panel
Me.TextBox12 = New Telerik.Reporting.TextBox
Me.TextBox11 = New Telerik.Reporting.TextBox
Me.TextBox9 = New Telerik.Reporting.TextBox
Me.TextBox6 = New Telerik.Reporting.TextBox
Me.TextBox1 = New Telerik.Reporting.TextBox
Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
Me.TextBox10 = New Telerik.Reporting.TextBox
Me.Table1 = New Telerik.Reporting.Table
Me.TextBox2 = New Telerik.Reporting.TextBox
Me.TextBox4 = New Telerik.Reporting.TextBox
Me.TextBox7 = New Telerik.Reporting.TextBox
Me.TextBox15 = New Telerik.Reporting.TextBox
Me.TextBox17 = New Telerik.Reporting.TextBox
Me.TextBox31 = New Telerik.Reporting.TextBox
Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
Me.txtNomeEscola = New Telerik.Reporting.TextBox
Me.pbLogoCentral = New Telerik.Reporting.PictureBox
Me.Shape2 = New Telerik.Reporting.Shape
Me.Shape1 = New Telerik.Reporting.Shape
Me.pbLogoDireita = New Telerik.Reporting.PictureBox
Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
Me.TextBox332 = New Telerik.Reporting.TextBox
Me.TextBox3 = New Telerik.Reporting.TextBox
Me.detail = New Telerik.Reporting.DetailSection
Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection
Me.txtMoradaEscola = New Telerik.Reporting.TextBox
Me.TextBox330 = New Telerik.Reporting.TextBox
Me.TextBox331 = New Telerik.Reporting.TextBox
Me.txtFaxEscola = New Telerik.Reporting.TextBox
Me.txtTelfEscola = New Telerik.Reporting.TextBox
Me.txtEmailEscola = New Telerik.Reporting.TextBox
CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
'
'TextBox5
'
Me.TextBox5.Name = "TextBox5"
Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2185559272766113R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox5.Style.Font.Bold = true
Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox5.Value = "Cl. Económica"
'
'TextBox39
'
Me.TextBox39.Name = "TextBox39"
Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4531412124633789R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox39.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox39.Style.BorderColor.Right = System.Drawing.Color.White
Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox39.Style.Font.Bold = true
Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox39.StyleName = ""
Me.TextBox39.Value = "Descrição"
'
'TextBox40
'
Me.TextBox40.Name = "TextBox40"
Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox40.Style.BorderColor.Right = System.Drawing.Color.White
Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox40.Style.Font.Bold = true
Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox40.StyleName = ""
Me.TextBox40.Value = "Inicial"
'
'TextBox41
'
Me.TextBox41.Name = "TextBox41"
Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox41.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox41.Style.BorderColor.Right = System.Drawing.Color.White
Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox41.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox41.Style.Font.Bold = true
Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox41.StyleName = ""
Me.TextBox41.Value = "Entradas"
'
'TextBox42
'
Me.TextBox42.Name = "TextBox42"
Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox42.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox42.Style.BorderColor.Right = System.Drawing.Color.White
Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox42.Style.Font.Bold = true
Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox42.StyleName = ""
Me.TextBox42.Value = "Saídas"
'
'TextBox43
'
Me.TextBox43.Name = "TextBox43"
Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9967519044876099R), Telerik.Reporting.Drawing.Unit.Cm(0.84007209539413452R))
Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.TextBox43.Style.BorderColor.Bottom = System.Drawing.Color.White
Me.TextBox43.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox43.Style.Font.Bold = true
Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox43.StyleName = ""
Me.TextBox43.Value = "Saldo"
'
'groupFooterSection
'
Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.43760797381401062R)
Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel43})
Me.groupFooterSection.KeepTogether = false
Me.groupFooterSection.Name = "groupFooterSection"
Me.groupFooterSection.Style.BackgroundColor = System.Drawing.Color.LightGray
Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
Me.groupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
Me.groupFooterSection.Style.Visible = true
'
'Panel43
'
Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox11, Me.TextBox9, Me.TextBox6, Me.TextBox1})
Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024820696562529R))
Me.Panel43.Name = "Panel43"
Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(0.43740770220756531R))
Me.Panel43.Style.BorderColor.Top = System.Drawing.Color.Silver
Me.Panel43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
Me.Panel43.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
'
'TextBox12
'
Me.TextBox12.Format = "{0:N2}"
Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.003246307373047R), Telerik.Reporting.Drawing.Unit.Cm(0.037407681345939636R))
Me.TextBox12.Name = "TextBox12"
Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9855108261108398R), Telerik.Reporting.Drawing.Unit.Cm(0.38999986648559573R))
Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox12.StyleName = ""
Me.TextBox12.TextWrap = false
Me.TextBox12.Value = "= Fields.TotalSaldo"
'
'TextBox11
'
Me.TextBox11.Format = "{0:N2}"
Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.892728805541992R), Telerik.Reporting.Drawing.Unit.Cm(0.037407681345939636R))
Me.TextBox11.Name = "TextBox11"
Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1103167533874512R), Telerik.Reporting.Drawing.Unit.Cm(0.38999986648559573R))
Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox11.StyleName = ""
Me.TextBox11.TextWrap = false
Me.TextBox11.Value = "= Fields.TotalSaidas"
'
'TextBox9
'
Me.TextBox9.Format = "{0:N2}"
Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.773958206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.037407681345939636R))
Me.TextBox9.Name = "TextBox9"
Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1185712814331055R), Telerik.Reporting.Drawing.Unit.Cm(0.38999986648559573R))
Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox9.TextWrap = false
Me.TextBox9.Value = "= Fields.TotalEntradas"
'
'TextBox6
'
Me.TextBox6.Format = "{0:N2}"
Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6716957092285156R), Telerik.Reporting.Drawing.Unit.Cm(0.037407692521810532R))
Me.TextBox6.Name = "TextBox6"
Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1020617485046387R), Telerik.Reporting.Drawing.Unit.Cm(0.38999986648559573R))
Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.Silver
Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox6.TextWrap = false
Me.TextBox6.Value = "= Fields.TotalInicial"
'
'TextBox1
'
Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.037407681345939636R))
Me.TextBox1.Name = "TextBox1"
Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.6714963912963867R), Telerik.Reporting.Drawing.Unit.Cm(0.38999986648559573R))
Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.Silver
Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox1.TextWrap = false
Me.TextBox1.Value = "TOTAL"
'
'groupHeaderSection
'
Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)
Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10})
Me.groupHeaderSection.KeepTogether = false
Me.groupHeaderSection.Name = "groupHeaderSection"
Me.groupHeaderSection.PrintOnEveryPage = true
Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
'
'TextBox10
'
Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
Me.TextBox10.Name = "TextBox10"
Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6560401916503906R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
Me.TextBox10.Style.Font.Bold = true
Me.TextBox10.Style.Font.Name = "Times New Roman"
Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox10.Value = "{Fields.FF}"
'
'Table1
'
Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Dados"))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.2185556888580322R)))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.4531412124633789R)))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R)))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R)))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R)))
Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9967519044876099R)))
Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R)))
Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
Me.Table1.Body.SetCellContent(0, 2, Me.TextBox7)
Me.Table1.Body.SetCellContent(0, 3, Me.TextBox15)
Me.Table1.Body.SetCellContent(0, 4, Me.TextBox17)
Me.Table1.Body.SetCellContent(0, 5, Me.TextBox31)
TableGroup1.Name = "group"
TableGroup1.ReportItem = Me.TextBox5
TableGroup2.Name = "group7"
TableGroup2.ReportItem = Me.TextBox39
TableGroup3.Name = "group8"
TableGroup3.ReportItem = Me.TextBox40
TableGroup4.Name = "group9"
TableGroup4.ReportItem = Me.TextBox41
TableGroup5.Name = "group10"
TableGroup5.ReportItem = Me.TextBox42
TableGroup6.Name = "group11"
TableGroup6.ReportItem = Me.TextBox43
Me.Table1.ColumnGroups.Add(TableGroup1)
Me.Table1.ColumnGroups.Add(TableGroup2)
Me.Table1.ColumnGroups.Add(TableGroup3)
Me.Table1.ColumnGroups.Add(TableGroup4)
Me.Table1.ColumnGroups.Add(TableGroup5)
Me.Table1.ColumnGroups.Add(TableGroup6)
Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox7, Me.TextBox15, Me.TextBox17, Me.TextBox31, Me.TextBox5, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43})
Me.Table1.KeepTogether = false
Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
Me.Table1.Name = "Table1"
TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
TableGroup7.Name = "detailTableGroup"
Me.Table1.RowGroups.Add(TableGroup7)
Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20R), Telerik.Reporting.Drawing.Unit.Cm(1.2300000190734863R))
Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
Me.Table1.Style.BorderColor.Top = System.Drawing.Color.Silver
Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
Me.Table1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
'
'TextBox2
'
Me.TextBox2.Format = ""
Me.TextBox2.Name = "TextBox2"
Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2185559272766113R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox2.TextWrap = true
Me.TextBox2.Value = "= Fields.ClEconomica"
'
'TextBox4
'
Me.TextBox4.Format = ""
Me.TextBox4.Name = "TextBox4"
Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4531412124633789R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox4.TextWrap = true
Me.TextBox4.Value = "= Fields.Descricao"
'
'TextBox7
'
Me.TextBox7.Format = "{0:N2}"
Me.TextBox7.Name = "TextBox7"
Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox7.TextWrap = true
Me.TextBox7.Value = "= Fields.Inicial"
'
'TextBox15
'
Me.TextBox15.Format = "{0:N2}"
Me.TextBox15.Name = "TextBox15"
Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox15.StyleName = ""
Me.TextBox15.TextWrap = true
Me.TextBox15.Value = "= Fields.Entradas"
'
'TextBox17
'
Me.TextBox17.Format = "{0:N2}"
Me.TextBox17.Name = "TextBox17"
Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1105170249938965R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox17.StyleName = ""
Me.TextBox17.TextWrap = true
Me.TextBox17.Value = "= Fields.Saidas"
'
'TextBox31
'
Me.TextBox31.Format = "{0:N2}"
Me.TextBox31.Name = "TextBox31"
Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9967519044876099R), Telerik.Reporting.Drawing.Unit.Cm(0.38992792367935181R))
Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.Silver
Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox31.StyleName = ""
Me.TextBox31.TextWrap = true
Me.TextBox31.Value = "= Fields.Saldo"
'
'pageHeaderSection1
'
Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0998997688293457R)
Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox332, Me.TextBox3})
Me.pageHeaderSection1.Name = "pageHeaderSection1"
'
'txtNomeEscola
'
Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
Me.txtNomeEscola.Name = "txtNomeEscola"
Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988454818725586R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
Me.txtNomeEscola.Style.Font.Bold = true
Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.txtNomeEscola.Value = ""
'
'pbLogoCentral
'
Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1016664505004883R), Telerik.Reporting.Drawing.Unit.Cm(0.2312499433755874R))
Me.pbLogoCentral.Name = "pbLogoCentral"
Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
'
'Shape2
'
Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5143749713897705R))
Me.Shape2.Name = "Shape2"
Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988756179809571R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
Me.Shape2.Style.Color = System.Drawing.Color.Silver
Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
'
'Shape1
'
Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3820831775665283R))
Me.Shape1.Name = "Shape1"
Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988756179809571R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
Me.Shape1.Style.Color = System.Drawing.Color.Maroon
Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
'
'pbLogoDireita
'
Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.689791679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.2312499433755874R))
Me.pbLogoDireita.Name = "pbLogoDireita"
Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
'
'pbLogoEsquerda
'
Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.47624999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.2312499433755874R))
Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
'
'TextBox332
'
Me.TextBox332.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6995832920074463R))
Me.TextBox332.Name = "TextBox332"
Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.988452911376953R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Maroon
Me.TextBox332.Style.Color = System.Drawing.Color.White
Me.TextBox332.Style.Font.Bold = true
Me.TextBox332.Style.Font.Name = "Tahoma"
Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox332.Value = "= Fields.TituloRelatorio"
'
'TextBox3
'
Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4999997615814209R))
Me.TextBox3.Name = "TextBox3"
Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.2999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
Me.TextBox3.Style.Font.Bold = true
Me.TextBox3.Style.Font.Name = "Times New Roman"
Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox3.Value = "Periodo de {Fields.DataInicio} a {Fields.DataFim}"
'
'detail
'
Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.48429155349731445R)
Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
Me.detail.Name = "detail"
Me.detail.Style.Visible = true
'
'ObjectDataSource1
'
Me.ObjectDataSource1.DataSource = GetType(Relatorios.Contabilidade.C062)
Me.ObjectDataSource1.Name = "ObjectDataSource1"
'
'PageFooterSection1
'
Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5757741928100586R)
Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox330, Me.TextBox331, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola})
Me.PageFooterSection1.Name = "PageFooterSection1"
Me.PageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
Me.PageFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
'
'txtMoradaEscola
'
Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.17577415704727173R))
Me.txtMoradaEscola.Name = "txtMoradaEscola"
Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.814591407775879R), Telerik.Reporting.Drawing.Unit.Cm(0.81854468584060669R))
Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.txtMoradaEscola.Value = ""
'
'TextBox330
'
FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
FormattingRule1.Style.Visible = false
Me.TextBox330.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
Me.TextBox330.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99451625347137451R))
Me.TextBox330.Name = "TextBox330"
Me.TextBox330.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
Me.TextBox330.Style.Color = System.Drawing.Color.Gray
Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.TextBox330.Value = "Impresso em: {Now()}"
'
'TextBox331
'
Me.TextBox331.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.17557652294635773R))
Me.TextBox331.Name = "TextBox331"
Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
Me.TextBox331.Style.Color = System.Drawing.Color.Gray
Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.TextBox331.Value = "= Fields.NomeRelatorio"
'
'txtFaxEscola
'
Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.814792633056641R), Telerik.Reporting.Drawing.Unit.Cm(0.57562375068664551R))
Me.txtFaxEscola.Name = "txtFaxEscola"
Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.txtFaxEscola.Value = ""
'
'txtTelfEscola
'
Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.814792633056641R), Telerik.Reporting.Drawing.Unit.Cm(0.17557652294635773R))
Me.txtTelfEscola.Name = "txtTelfEscola"
Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.37999999523162842R))
Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.txtTelfEscola.Value = ""
'
'txtEmailEscola
'
Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.814790725708008R), Telerik.Reporting.Drawing.Unit.Cm(0.99451625347137451R))
Me.txtEmailEscola.Name = "txtEmailEscola"
Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9998993873596191R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
Me.txtEmailEscola.Value = ""
'
'C090
'
Me.DataSource = Me.ObjectDataSource1
Group1.GroupFooter = Me.groupFooterSection
Group1.GroupHeader = Me.groupHeaderSection
Group1.Name = "group2"
Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
Me.Name = "C090"
Me.PageSettings.Landscape = false
Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(10R))
Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20R)
CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

End Sub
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
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents Panel43 As Telerik.Reporting.Panel
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
End Class
