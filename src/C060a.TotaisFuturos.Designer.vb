Partial Class C060a
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer.
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox123
        '
        Me.TextBox123.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.Font.Name = "Times New Roman"
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox123.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "Compromissos assumidos para períodos futuros"
        '
        'txtObAno1
        '
        Me.txtObAno1.Name = "txtObAno1"
        Me.txtObAno1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9203085899353027R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.txtObAno1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtObAno1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtObAno1.Style.Font.Name = "Times New Roman"
        Me.txtObAno1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObAno1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtObAno1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtObAno1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObAno1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObAno1.StyleName = ""
        Me.txtObAno1.Value = "(n+1)"
        '
        'txtObAno2
        '
        Me.txtObAno2.Name = "txtObAno2"
        Me.txtObAno2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135424137115478R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.txtObAno2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtObAno2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtObAno2.Style.Font.Name = "Times New Roman"
        Me.txtObAno2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObAno2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtObAno2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtObAno2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObAno2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObAno2.StyleName = ""
        Me.txtObAno2.Value = "(n+2)"
        '
        'txtObAno3
        '
        Me.txtObAno3.Name = "txtObAno3"
        Me.txtObAno3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135440826416016R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.txtObAno3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtObAno3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtObAno3.Style.Font.Name = "Times New Roman"
        Me.txtObAno3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObAno3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtObAno3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtObAno3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObAno3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObAno3.StyleName = ""
        Me.txtObAno3.Value = "(n+3)"
        '
        'txtObAno4
        '
        Me.txtObAno4.Name = "txtObAno4"
        Me.txtObAno4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135440826416016R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.txtObAno4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtObAno4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtObAno4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtObAno4.Style.Font.Name = "Times New Roman"
        Me.txtObAno4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtObAno4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtObAno4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtObAno4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtObAno4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObAno4.StyleName = ""
        Me.txtObAno4.Value = "(n+4)"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5135440826416016R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox26.Style.Font.Name = "Times New Roman"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "Períodos seguintes"
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.974483489990234R), Telerik.Reporting.Drawing.Unit.Cm(0.7143750786781311R))
        Me.TextBox124.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox124.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox124.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Font.Name = "Times New Roman"
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox124.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "Obrigações para períodos futuros"
        '
        'TextBox72
        '
        Me.TextBox72.Format = "{0:0.00}"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8311313390731812R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox72.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox72.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox72.Style.Font.Name = "Times New Roman"
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.TextWrap = False
        Me.TextBox72.Value = "= Fields.SomaCompTransitar"
        '
        'TextBox73
        '
        Me.TextBox73.Format = "{0:0.00}"
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox73.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox73.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.Font.Name = "Times New Roman"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.TextWrap = False
        Me.TextBox73.Value = "= Fields.SomaObrigPorPagar"
        '
        'TextBox77
        '
        Me.TextBox77.Format = "{0:0.00}"
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.18999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox77.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox77.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox77.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox77.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox77.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox77.Style.Font.Name = "Times New Roman"
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox77.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.TextWrap = False
        Me.TextBox77.Value = "= Fields.SomaCompAssumidosFutN1"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:0.00}"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox79.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox79.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox79.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Name = "Times New Roman"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox79.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.TextWrap = False
        Me.TextBox79.Value = "= Fields.SomaCompAssumidosFutN2"
        '
        'TextBox82
        '
        Me.TextBox82.Format = "{0:0.00}"
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox82.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox82.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox82.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox82.Style.Font.Name = "Times New Roman"
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.TextWrap = False
        Me.TextBox82.Value = "= Fields.SomaCompAssumidosFutN3"
        '
        'TextBox83
        '
        Me.TextBox83.Format = "{0:0.00}"
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6389999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox83.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox83.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox83.Style.Font.Name = "Times New Roman"
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.TextWrap = False
        Me.TextBox83.Value = "= Fields.SomaCompAssumidosFutN4"
        '
        'TextBox85
        '
        Me.TextBox85.Format = "{0:0.00}"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.639000177383423R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox85.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox85.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox85.Style.Font.Name = "Times New Roman"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.TextWrap = False
        Me.TextBox85.Value = "= Fields.SomaCompAssumodosFutPSeguintes"
        '
        'TextBox86
        '
        Me.TextBox86.Format = "{0:0.00}"
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox86.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.Font.Name = "Times New Roman"
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox86.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.TextWrap = False
        Me.TextBox86.Value = "= Fields.SomaObrigPFuturosN1"
        '
        'TextBox88
        '
        Me.TextBox88.Format = "{0:0.00}"
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox88.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.Font.Name = "Times New Roman"
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox88.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.TextWrap = False
        Me.TextBox88.Value = "= Fields.SomaObrigPfuturosN2"
        '
        'TextBox101
        '
        Me.TextBox101.Format = "{0:0.00}"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox101.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox101.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Font.Name = "Times New Roman"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.TextWrap = False
        Me.TextBox101.Value = "= Fields.SomaObrigPfuturosN3"
        '
        'TextBox102
        '
        Me.TextBox102.Format = "{0:0.00}"
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.514000177383423R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox102.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox102.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox102.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox102.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.Font.Name = "Times New Roman"
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox102.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.TextWrap = False
        Me.TextBox102.Value = "= Fields.SomaObrigPfuturosN4"
        '
        'TextBox103
        '
        Me.TextBox103.Format = "{0:0.00}"
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5139999389648438R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox103.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox103.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox103.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Font.Name = "Times New Roman"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox103.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.TextWrap = False
        Me.TextBox103.Value = "= Fields.SomaObrigPfuturosSeguintes"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PrintOnEveryPage = True
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(1.929133653640747R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8, Me.Table7, Me.Table6, Me.Table5})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'Table8
        '
        Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(51.9899787902832R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.180004119873047R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.502927780151367R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.502927780151367R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.500015258789062R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(16.177093505859375R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.122905731201172R)))
        Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5447922945022583R)))
        Me.Table8.Body.SetCellContent(0, 0, Me.TextBox196)
        Me.Table8.Body.SetCellContent(0, 1, Me.TextBox197)
        Me.Table8.Body.SetCellContent(0, 2, Me.TextBox198)
        Me.Table8.Body.SetCellContent(0, 3, Me.TextBox199)
        Me.Table8.Body.SetCellContent(0, 4, Me.TextBox200)
        Me.Table8.Body.SetCellContent(0, 5, Me.TextBox201)
        Me.Table8.Body.SetCellContent(0, 6, Me.TextBox202)
        Me.Table8.Body.SetCellContent(0, 7, Me.TextBox203)
        Me.Table8.Body.SetCellContent(0, 8, Me.TextBox204)
        Me.Table8.Body.SetCellContent(0, 9, Me.TextBox205)
        Me.Table8.Body.SetCellContent(0, 10, Me.TextBox206)
        Me.Table8.Body.SetCellContent(0, 11, Me.TextBox207)
        Me.Table8.Body.SetCellContent(0, 12, Me.TextBox208)
        Me.Table8.Body.SetCellContent(0, 13, Me.TextBox209)
        Me.Table8.Body.SetCellContent(0, 14, Me.TextBox210)
        group27.Name = "group27"
        tableGroup1.ChildGroups.Add(group27)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox27
        group30.Name = "group30"
        group79.ChildGroups.Add(group30)
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox213
        tableGroup3.ChildGroups.Add(group79)
        tableGroup3.Name = "tableGroup3"
        tableGroup3.ReportItem = Me.TextBox214
        group32.Name = "group32"
        group80.ChildGroups.Add(group32)
        group80.Name = "group80"
        group80.ReportItem = Me.TextBox2
        tableGroup4.ChildGroups.Add(group80)
        tableGroup4.Name = "tableGroup4"
        tableGroup4.ReportItem = Me.TextBox216
        group34.Name = "group34"
        group81.ChildGroups.Add(group34)
        group81.Name = "group81"
        group81.ReportItem = Me.TextBox1
        group44.ChildGroups.Add(group81)
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox218
        group36.Name = "group36"
        group82.ChildGroups.Add(group36)
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox3
        group35.ChildGroups.Add(group82)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox220
        group37.Name = "group37"
        group83.ChildGroups.Add(group37)
        group83.Name = "group83"
        group83.ReportItem = Me.TextBox4
        group33.ChildGroups.Add(group83)
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox222
        group38.Name = "group38"
        group84.ChildGroups.Add(group38)
        group84.Name = "group84"
        group84.ReportItem = Me.TextBox6
        group31.ChildGroups.Add(group84)
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox224
        group55.Name = "group55"
        group85.ChildGroups.Add(group55)
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox7
        group28.ChildGroups.Add(group85)
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox226
        group58.Name = "group58"
        group86.ChildGroups.Add(group58)
        group86.Name = "group86"
        group86.ReportItem = Me.TextBox8
        group29.ChildGroups.Add(group86)
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox228
        group59.Name = "group59"
        group87.ChildGroups.Add(group59)
        group87.Name = "group87"
        group87.ReportItem = Me.TextBox9
        group76.ChildGroups.Add(group87)
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox230
        group60.Name = "group60"
        group88.ChildGroups.Add(group60)
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox10
        group75.ChildGroups.Add(group88)
        group75.Name = "group75"
        group75.ReportItem = Me.TextBox232
        group61.Name = "group61"
        group89.ChildGroups.Add(group61)
        group89.Name = "group89"
        group89.ReportItem = Me.TextBox11
        group73.ChildGroups.Add(group89)
        group73.Name = "group73"
        group73.ReportItem = Me.TextBox234
        group74.ChildGroups.Add(group75)
        group74.ChildGroups.Add(group73)
        group74.Name = "group74"
        group74.ReportItem = Me.TextBox235
        group62.Name = "group62"
        group90.ChildGroups.Add(group62)
        group90.Name = "group90"
        group90.ReportItem = Me.TextBox12
        group71.ChildGroups.Add(group90)
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox237
        group63.Name = "group63"
        group91.ChildGroups.Add(group63)
        group91.Name = "group91"
        group91.ReportItem = Me.TextBox238
        group69.ChildGroups.Add(group91)
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox239
        group64.Name = "group64"
        group92.ChildGroups.Add(group64)
        group92.Name = "group92"
        group92.ReportItem = Me.TextBox240
        group67.ChildGroups.Add(group92)
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox241
        group70.ChildGroups.Add(group71)
        group70.ChildGroups.Add(group69)
        group70.ChildGroups.Add(group67)
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox242
        Me.Table8.ColumnGroups.Add(tableGroup1)
        Me.Table8.ColumnGroups.Add(tableGroup3)
        Me.Table8.ColumnGroups.Add(tableGroup4)
        Me.Table8.ColumnGroups.Add(group44)
        Me.Table8.ColumnGroups.Add(group35)
        Me.Table8.ColumnGroups.Add(group33)
        Me.Table8.ColumnGroups.Add(group31)
        Me.Table8.ColumnGroups.Add(group28)
        Me.Table8.ColumnGroups.Add(group29)
        Me.Table8.ColumnGroups.Add(group76)
        Me.Table8.ColumnGroups.Add(group74)
        Me.Table8.ColumnGroups.Add(group70)
        Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox27, Me.TextBox214, Me.TextBox213, Me.TextBox216, Me.TextBox2, Me.TextBox218, Me.TextBox1, Me.TextBox220, Me.TextBox3, Me.TextBox222, Me.TextBox4, Me.TextBox224, Me.TextBox6, Me.TextBox226, Me.TextBox7, Me.TextBox228, Me.TextBox8, Me.TextBox230, Me.TextBox9, Me.TextBox235, Me.TextBox232, Me.TextBox10, Me.TextBox234, Me.TextBox11, Me.TextBox242, Me.TextBox237, Me.TextBox12, Me.TextBox239, Me.TextBox238, Me.TextBox241, Me.TextBox240})
        Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table8.Name = "Table8"
    End Sub

End Class
