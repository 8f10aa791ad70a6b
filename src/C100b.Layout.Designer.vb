Partial Class C100b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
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
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtColuna1 = New Telerik.Reporting.TextBox()
        Me.txtColuna2 = New Telerik.Reporting.TextBox()
        Me.txtColuna3 = New Telerik.Reporting.TextBox()
        Me.txtColuna4 = New Telerik.Reporting.TextBox()
        Me.txtColuna5 = New Telerik.Reporting.TextBox()
        Me.txtColuna6 = New Telerik.Reporting.TextBox()
        Me.txtColuna7 = New Telerik.Reporting.TextBox()
        Me.txtColuna8 = New Telerik.Reporting.TextBox()
        Me.txtColuna9 = New Telerik.Reporting.TextBox()
        Me.txtColuna10 = New Telerik.Reporting.TextBox()
        Me.txtColuna11 = New Telerik.Reporting.TextBox()
        Me.txtColuna12 = New Telerik.Reporting.TextBox()
        Me.txtColuna13 = New Telerik.Reporting.TextBox()
        Me.txtColuna14 = New Telerik.Reporting.TextBox()
        Me.txtColuna15 = New Telerik.Reporting.TextBox()
        Me.txtColuna16 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel43 = New Telerik.Reporting.Panel()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PanelLegenda = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.PnlTabela2 = New Telerik.Reporting.Panel()
        Me.pnlTotais2 = New Telerik.Reporting.Panel()
        Me.txtTotalValor14 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor13 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor12 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor11 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor10 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor9 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor8 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor15 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.PnlTotais1 = New Telerik.Reporting.Panel()
        Me.txtTotalValor7 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor6 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor5 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor4 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor3 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor2 = New Telerik.Reporting.TextBox()
        Me.txtTotalValor1 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtColuna1
        '
        Me.txtColuna1.Name = "txtColuna1"
        Me.txtColuna1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8060312271118164R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtColuna1.Style.Font.Bold = True
        Me.txtColuna1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna1.Value = " "
        '
        'txtColuna2
        '
        Me.txtColuna2.Name = "txtColuna2"
        Me.txtColuna2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna2.Style.Font.Bold = True
        Me.txtColuna2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna2.StyleName = ""
        Me.txtColuna2.Value = " "
        '
        'txtColuna3
        '
        Me.txtColuna3.Name = "txtColuna3"
        Me.txtColuna3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna3.Style.Font.Bold = True
        Me.txtColuna3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna3.StyleName = ""
        '
        'txtColuna4
        '
        Me.txtColuna4.Name = "txtColuna4"
        Me.txtColuna4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna4.Style.Font.Bold = True
        Me.txtColuna4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna4.StyleName = ""
        '
        'txtColuna5
        '
        Me.txtColuna5.Name = "txtColuna5"
        Me.txtColuna5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna5.Style.Font.Bold = True
        Me.txtColuna5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna5.StyleName = ""
        '
        'txtColuna6
        '
        Me.txtColuna6.Name = "txtColuna6"
        Me.txtColuna6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna6.Style.Font.Bold = True
        Me.txtColuna6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna6.StyleName = ""
        '
        'txtColuna7
        '
        Me.txtColuna7.Name = "txtColuna7"
        Me.txtColuna7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna7.Style.Font.Bold = True
        Me.txtColuna7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna7.StyleName = ""
        '
        'txtColuna8
        '
        Me.txtColuna8.Name = "txtColuna8"
        Me.txtColuna8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna8.Style.Font.Bold = True
        Me.txtColuna8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna8.StyleName = ""
        '
        'txtColuna9
        '
        Me.txtColuna9.Name = "txtColuna9"
        Me.txtColuna9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna9.Style.Font.Bold = True
        Me.txtColuna9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna9.StyleName = ""
        Me.txtColuna9.Value = " "
        '
        'txtColuna10
        '
        Me.txtColuna10.Name = "txtColuna10"
        Me.txtColuna10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna10.Style.Font.Bold = True
        Me.txtColuna10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna10.StyleName = ""
        '
        'txtColuna11
        '
        Me.txtColuna11.Name = "txtColuna11"
        Me.txtColuna11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna11.Style.Font.Bold = True
        Me.txtColuna11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna11.StyleName = ""
        '
        'txtColuna12
        '
        Me.txtColuna12.Name = "txtColuna12"
        Me.txtColuna12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna12.Style.Font.Bold = True
        Me.txtColuna12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna12.StyleName = ""
        '
        'txtColuna13
        '
        Me.txtColuna13.Name = "txtColuna13"
        Me.txtColuna13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna13.Style.Font.Bold = True
        Me.txtColuna13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna13.StyleName = ""
        '
        'txtColuna14
        '
        Me.txtColuna14.Name = "txtColuna14"
        Me.txtColuna14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna14.Style.Font.Bold = True
        Me.txtColuna14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna14.StyleName = ""
        '
        'txtColuna15
        '
        Me.txtColuna15.Name = "txtColuna15"
        Me.txtColuna15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna15.Style.Font.Bold = True
        Me.txtColuna15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna15.StyleName = ""
        '
        'txtColuna16
        '
        Me.txtColuna16.Name = "txtColuna16"
        Me.txtColuna16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.7932907342910767R))
        Me.txtColuna16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtColuna16.Style.Font.Bold = True
        Me.txtColuna16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtColuna16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtColuna16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtColuna16.StyleName = ""
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2102084159851074R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel43})
        Me.groupFooterSection.KeepTogether = False
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel43
        '
        Me.Panel43.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox545, Me.TextBox547, Me.TextBox351, Me.TextBox548, Me.TextBox549, Me.TextBox352})
        Me.Panel43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012512211687863R))
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.70009994506836R), Telerik.Reporting.Drawing.Unit.Cm(2.2101078033447266R))
        Me.Panel43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel43.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'TextBox545
        '
        Me.TextBox545.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.499899387359619R), Telerik.Reporting.Drawing.Unit.Cm(0.30000025033950806R))
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox545.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox545.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox545.Style.Font.Name = "Times New Roman"
        Me.TextBox545.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox545.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox545.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox545.Value = "{Fields.Responsavel}"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.499899387359619R), Telerik.Reporting.Drawing.Unit.Cm(0.7502012848854065R))
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox547.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox547.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox547.Style.Font.Name = "Times New Roman"
        Me.TextBox547.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox547.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox547.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox547.Value = "Em {Fields.Localidade}, {Fields.OresponsavelEmDia} de {Fields.OresponsavelEmMes} " &
    "de {Fields.OresponsavelEmAno}"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899899482727051R), Telerik.Reporting.Drawing.Unit.Cm(1.4620965719223022R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox351.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox351.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox351.Style.Font.Name = "Times New Roman"
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox351.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox351.Value = "_______________________________________"
        '
        'TextBox548
        '
        Me.TextBox548.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.500100135803223R), Telerik.Reporting.Drawing.Unit.Cm(0.3001003861427307R))
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox548.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox548.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox548.Style.Font.Name = "Times New Roman"
        Me.TextBox548.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox548.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox548.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox548.Value = "{Fields.ConselheiroAdministracao}"
        '
        'TextBox549
        '
        Me.TextBox549.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.500100135803223R), Telerik.Reporting.Drawing.Unit.Cm(0.7506292462348938R))
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox549.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox549.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox549.Style.Font.Name = "Times New Roman"
        Me.TextBox549.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox549.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox549.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox549.Value = "Em {Fields.Localidade}, {Fields.ConselheiroAdministracaoEmDia} de {Fields.Conselh" &
    "eiroAdministracaoEmMes} de {Fields.ConselheiroAdministracaoEmAno}"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.89989948272705R), Telerik.Reporting.Drawing.Unit.Cm(1.450827956199646R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.600200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.4352240264415741R))
        Me.TextBox352.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox352.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox352.Style.Font.Name = "Times New Roman"
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox352.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox352.Value = "_______________________________________"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229157030582428R)
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(4.794373512268066R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.PictureBox1, Me.PanelLegenda, Me.PnlTabela2, Me.PnlTotais1, Me.TextBox5, Me.TextBox8})
        Me.detail.Name = "detail"
        Me.detail.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.detail.Style.Visible = True
        '
        'Table1
        '
        Me.Table1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.Dados")})
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8060311079025269R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox28)
        TableGroup1.Name = "tableGroupCol1"
        TableGroup1.ReportItem = Me.txtColuna1
        TableGroup3.Name = "group5"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "tableGroupCol2"
        TableGroup2.ReportItem = Me.txtColuna2
        TableGroup5.Name = "group3"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "tableGroupCol3"
        TableGroup4.ReportItem = Me.txtColuna3
        TableGroup7.Name = "group6"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "tableGroupCol4"
        TableGroup6.ReportItem = Me.txtColuna4
        TableGroup9.Name = "group1"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "tableGroupCol5"
        TableGroup8.ReportItem = Me.txtColuna5
        TableGroup11.Name = "group7"
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Name = "tableGroupCol6"
        TableGroup10.ReportItem = Me.txtColuna6
        TableGroup13.Name = "group11"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "tableGroupCol7"
        TableGroup12.ReportItem = Me.txtColuna7
        TableGroup15.Name = "group25"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "tableGroupCol8"
        TableGroup14.ReportItem = Me.txtColuna8
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup4)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup8)
        Me.Table1.ColumnGroups.Add(TableGroup10)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox18, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox9, Me.TextBox13, Me.TextBox28, Me.txtColuna1, Me.txtColuna2, Me.txtColuna3, Me.txtColuna4, Me.txtColuna5, Me.txtColuna6, Me.txtColuna7, Me.txtColuna8})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.Table1.Name = "Table1"
        TableGroup16.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup16.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup16)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.606030464172363R), Telerik.Reporting.Drawing.Unit.Cm(1.1830650568008423R))
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Table1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8060312271118164R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "= Fields.Descricao"
        '
        'TextBox18
        '
        Me.TextBox18.Format = ""
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.TextWrap = False
        Me.TextBox18.Value = "= Fields.Valor1"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = ""
        Me.TextBox4.Value = "= Fields.Valor2"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = "= Fields.Valor3"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= Fields.Valor4"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "= Fields.Valor5"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "= Fields.Valor6"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "= Fields.Valor7"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "=Fields.Grafico1")})
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(10.867708206176758R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'PanelLegenda
        '
        Me.PanelLegenda.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3})
        Me.PanelLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.867708444595337R))
        Me.PanelLegenda.Name = "PanelLegenda"
        Me.PanelLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.699699401855469R), Telerik.Reporting.Drawing.Unit.Cm(3.3000001907348633R))
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.606030464172363R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox1.TextWrap = True
        Me.TextBox1.Value = "= Fields.Legenda"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.647083282470703R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "Legenda:"
        '
        'PnlTabela2
        '
        Me.PnlTabela2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlTotais2, Me.Table2})
        Me.PnlTabela2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.0677084922790527R))
        Me.PnlTabela2.Name = "PnlTabela2"
        Me.PnlTabela2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.699699401855469R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.PnlTabela2.Style.Visible = False
        '
        'pnlTotais2
        '
        Me.pnlTotais2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotalValor14, Me.txtTotalValor13, Me.txtTotalValor12, Me.txtTotalValor11, Me.txtTotalValor10, Me.txtTotalValor9, Me.txtTotalValor8, Me.txtTotalValor15})
        Me.pnlTotais2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        Me.pnlTotais2.Name = "pnlTotais2"
        Me.pnlTotais2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.6097993850708R), Telerik.Reporting.Drawing.Unit.Cm(0.3898744583129883R))
        '
        'txtTotalValor14
        '
        Me.txtTotalValor14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.799798965454102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor14.Name = "txtTotalValor14"
        Me.txtTotalValor14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor14.StyleName = ""
        Me.txtTotalValor14.Value = "=Fields.TotalValor14"
        '
        'txtTotalValor13
        '
        Me.txtTotalValor13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.399797439575195R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor13.Name = "txtTotalValor13"
        Me.txtTotalValor13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor13.StyleName = ""
        Me.txtTotalValor13.Value = "=Fields.TotalValor13"
        '
        'txtTotalValor12
        '
        Me.txtTotalValor12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor12.Name = "txtTotalValor12"
        Me.txtTotalValor12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor12.StyleName = ""
        Me.txtTotalValor12.Value = "=Fields.TotalValor12"
        '
        'txtTotalValor11
        '
        Me.txtTotalValor11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.599800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor11.Name = "txtTotalValor11"
        Me.txtTotalValor11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor11.StyleName = ""
        Me.txtTotalValor11.Value = "=Fields.TotalValor11"
        '
        'txtTotalValor10
        '
        Me.txtTotalValor10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1998002529144287R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor10.Name = "txtTotalValor10"
        Me.txtTotalValor10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor10.StyleName = ""
        Me.txtTotalValor10.Value = "=Fields.TotalValor10"
        '
        'txtTotalValor9
        '
        Me.txtTotalValor9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor9.Name = "txtTotalValor9"
        Me.txtTotalValor9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor9.StyleName = ""
        Me.txtTotalValor9.Value = "=Fields.TotalValor9"
        '
        'txtTotalValor8
        '
        Me.txtTotalValor8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39979976415634155R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTotalValor8.Name = "txtTotalValor8"
        Me.txtTotalValor8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor8.StyleName = ""
        Me.txtTotalValor8.Value = "=Fields.TotalValor8"
        '
        'txtTotalValor15
        '
        Me.txtTotalValor15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.209799766540527R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtTotalValor15.Name = "txtTotalValor15"
        Me.txtTotalValor15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.txtTotalValor15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor15.StyleName = ""
        Me.txtTotalValor15.Value = "=Fields.TotalValor15"
        '
        'Table2
        '
        Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.Dados")})
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999994993209839R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3999994993209839R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox11)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox14)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox15)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox16)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox17)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox12)
        TableGroup18.Name = "group5"
        TableGroup17.ChildGroups.Add(TableGroup18)
        TableGroup17.Name = "tableGroupCol10"
        TableGroup17.ReportItem = Me.txtColuna9
        TableGroup20.Name = "group3"
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "tableGroupCol11"
        TableGroup19.ReportItem = Me.txtColuna10
        TableGroup22.Name = "group6"
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "tableGroupCol12"
        TableGroup21.ReportItem = Me.txtColuna11
        TableGroup24.Name = "group1"
        TableGroup23.ChildGroups.Add(TableGroup24)
        TableGroup23.Name = "tableGroupCol13"
        TableGroup23.ReportItem = Me.txtColuna12
        TableGroup26.Name = "group7"
        TableGroup25.ChildGroups.Add(TableGroup26)
        TableGroup25.Name = "tableGroupCol14"
        TableGroup25.ReportItem = Me.txtColuna13
        TableGroup28.Name = "group11"
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "tableGroupCol15"
        TableGroup27.ReportItem = Me.txtColuna14
        TableGroup30.Name = "group25"
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Name = "tableGroupCol16"
        TableGroup29.ReportItem = Me.txtColuna15
        TableGroup32.Name = "group4"
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.Name = "tableGroupCol17"
        TableGroup31.ReportItem = Me.txtColuna16
        Me.Table2.ColumnGroups.Add(TableGroup17)
        Me.Table2.ColumnGroups.Add(TableGroup19)
        Me.Table2.ColumnGroups.Add(TableGroup21)
        Me.Table2.ColumnGroups.Add(TableGroup23)
        Me.Table2.ColumnGroups.Add(TableGroup25)
        Me.Table2.ColumnGroups.Add(TableGroup27)
        Me.Table2.ColumnGroups.Add(TableGroup29)
        Me.Table2.ColumnGroups.Add(TableGroup31)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox12, Me.txtColuna9, Me.txtColuna10, Me.txtColuna11, Me.txtColuna12, Me.txtColuna13, Me.txtColuna14, Me.txtColuna15, Me.txtColuna16})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3998998701572418R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Name = "Table2"
        TableGroup33.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup33.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(TableGroup33)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(1.1830650568008423R))
        Me.Table2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Table2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox11
        '
        Me.TextBox11.Format = ""
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "= Fields.Valor8"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "= Fields.Valor9"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= Fields.Valor10"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "= Fields.Valor11"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "= Fields.Valor12"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "= Fields.Valor13"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "= Fields.Valor14"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.Valor15"
        '
        'PnlTotais1
        '
        Me.PnlTotais1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotalValor7, Me.txtTotalValor6, Me.txtTotalValor5, Me.txtTotalValor4, Me.txtTotalValor3, Me.txtTotalValor2, Me.txtTotalValor1})
        Me.PnlTotais1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2361822128295898R))
        Me.PnlTotais1.Name = "PnlTotais1"
        Me.PnlTotais1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.609999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        '
        'txtTotalValor7
        '
        Me.txtTotalValor7.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.210000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor7.Name = "txtTotalValor7"
        Me.txtTotalValor7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor7.StyleName = ""
        Me.txtTotalValor7.Value = "=Fields.TotalValor7"
        '
        'txtTotalValor6
        '
        Me.txtTotalValor6.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.814269065856934R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor6.Name = "txtTotalValor6"
        Me.txtTotalValor6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.395730972290039R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor6.StyleName = ""
        Me.txtTotalValor6.Value = "=Fields.TotalValor6"
        '
        'txtTotalValor5
        '
        Me.txtTotalValor5.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.414268493652344R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor5.Name = "txtTotalValor5"
        Me.txtTotalValor5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor5.StyleName = ""
        Me.txtTotalValor5.Value = "=Fields.TotalValor5"
        '
        'txtTotalValor4
        '
        Me.txtTotalValor4.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.014267921447754R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor4.Name = "txtTotalValor4"
        Me.txtTotalValor4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor4.StyleName = ""
        Me.txtTotalValor4.Value = "=Fields.TotalValor4"
        '
        'txtTotalValor3
        '
        Me.txtTotalValor3.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.614267826080322R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor3.Name = "txtTotalValor3"
        Me.txtTotalValor3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor3.StyleName = ""
        Me.txtTotalValor3.Value = "=Fields.TotalValor3"
        '
        'txtTotalValor2
        '
        Me.txtTotalValor2.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2142672538757324R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor2.Name = "txtTotalValor2"
        Me.txtTotalValor2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor2.StyleName = ""
        Me.txtTotalValor2.Value = "=Fields.TotalValor2"
        '
        'txtTotalValor1
        '
        Me.txtTotalValor1.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTotalValor1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.814267635345459R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotalValor1.Name = "txtTotalValor1"
        Me.txtTotalValor1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.38999998569488525R))
        Me.txtTotalValor1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalValor1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTotalValor1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalValor1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalValor1.StyleName = ""
        Me.txtTotalValor1.Value = "=Fields.TotalValor1"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.967709541320801R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.606030464172363R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.TextWrap = True
        Me.TextBox5.Value = "= Fields.Observacoes"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(7.267708778381348R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.647083282470703R), Telerik.Reporting.Drawing.Unit.Cm(0.389774352312088R))
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = True
        Me.TextBox8.Value = "Observações:"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Contabilidade.C062)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6610499620437622R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.TextBox50, Me.TextBox49, Me.txtMoradaEscola})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.63749885559082R), Telerik.Reporting.Drawing.Unit.Cm(1.061050295829773R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.000625610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.638124465942383R), Telerik.Reporting.Drawing.Unit.Cm(0.2575165629386902R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9953184127807617R), Telerik.Reporting.Drawing.Unit.Cm(0.3799999952316284R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.638124465942383R), Telerik.Reporting.Drawing.Unit.Cm(0.6377170085906982R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9953196048736572R), Telerik.Reporting.Drawing.Unit.Cm(0.4166751503944397R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.2575165629386902R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.989591121673584R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Gray
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox50.Value = "= Fields.NomeRelatorio"
        '
        'TextBox49
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraDataImpressao", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(1.061050295829773R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox49.Style.Color = System.Drawing.Color.Gray
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox49.Value = "Impresso em: {Now()}"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.042708158493042R), Telerik.Reporting.Drawing.Unit.Cm(0.2575165629386902R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.595216751098633R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.Shape1, Me.Shape2, Me.pbLogoCentral, Me.txtNomeEscola})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6987500190734863R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699899673461914R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Maroon
        Me.TextBox46.Style.Color = System.Drawing.Color.White
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.TituloRelatorio"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5820833444595337R), Telerik.Reporting.Drawing.Unit.Cm(0.37041667103767395R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.28874969482422R), Telerik.Reporting.Drawing.Unit.Cm(0.37041667103767395R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3547916412353516R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.70020294189453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Maroon
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.70020294189453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.493749618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.37041667103767395R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8520833253860474R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.7002010345459R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Maroon
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'C100b
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        Me.Name = "C100b"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.7002010345459R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
