Namespace POCE01
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Private Sub InitializeComponentPart4()
            Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            CType(Me.TextBox171, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox172, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Panel14, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox185, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox186, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox187, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox188, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox189, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox190, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Panel13, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox179, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox180, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox181, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox182, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox183, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox184, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Panel12, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox173, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox175, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox176, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox177, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Table8, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Panel11, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'TextBox171
            '
            Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N_AL)"
            '
            'TextBox172
            '
            Me.TextBox172.Name = "TextBox172"
            Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox172.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox172.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox172.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox172.Style.Font.Name = "Times New Roman"
            Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox172.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox172.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1_AL)"
            '
            'Panel14
            '
            Me.Panel14.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190})
            Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.Panel14.Name = "Panel14"
            Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000007152557373R))
            '
            'TextBox185
            '
            Me.TextBox185.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox185.Name = "TextBox185"
            Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox185.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox185.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox185.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox185.Style.Font.Name = "Times New Roman"
            Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox185.Value = " "
            '
            'TextBox186
            '
            Me.TextBox186.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox186.Name = "TextBox186"
            Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox186.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox186.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox186.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox186.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox186.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox186.Style.Font.Name = "Times New Roman"
            Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox186.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox186.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox186.Value = " "
            '
            'TextBox187
            '
            Me.TextBox187.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox187.Name = "TextBox187"
            Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox187.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox187.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox187.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox187.Style.Font.Name = "Times New Roman"
            Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox187.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox187.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox187.Value = "= Format(""{0:0.00}"",Fields.SomaJKL)"
            '
            'TextBox188
            '
            Me.TextBox188.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox188.Name = "TextBox188"
            Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox188.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox188.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox188.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox188.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox188.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox188.Style.Font.Name = "Times New Roman"
            Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox188.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox188.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox188.Value = " "
            '
            'TextBox189
            '
            Me.TextBox189.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox189.Name = "TextBox189"
            Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox189.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox189.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox189.Style.Font.Italic = True
            Me.TextBox189.Style.Font.Name = "Times New Roman"
            Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox189.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
            Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox189.Value = "Total de Amortizações................."
            '
            'TextBox190
            '
            Me.TextBox190.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox190.Name = "TextBox190"
            Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox190.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox190.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox190.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox190.Value = " "
            '
            'Panel13
            '
            Me.Panel13.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184})
            Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0000007152557373R))
            Me.Panel13.Name = "Panel13"
            Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000007152557373R))
            '
            'TextBox179
            '
            Me.TextBox179.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox179.Name = "TextBox179"
            Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox179.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox179.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox179.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox179.Style.Font.Name = "Times New Roman"
            Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox179.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox179.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox179.Value = " "
            '
            'TextBox180
            '
            Me.TextBox180.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox180.Name = "TextBox180"
            Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox180.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox180.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox180.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox180.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox180.Style.Font.Name = "Times New Roman"
            Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox180.Value = " "
            '
            'TextBox181
            '
            Me.TextBox181.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox181.Name = "TextBox181"
            Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox181.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox181.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox181.Style.Font.Name = "Times New Roman"
            Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox181.Value = "= Format(""{0:0.00}"",Fields.SomaJMNO)"
            '
            'TextBox182
            '
            Me.TextBox182.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox182.Name = "TextBox182"
            Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox182.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox182.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox182.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox182.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox182.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox182.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox182.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox182.Style.Font.Name = "Times New Roman"
            Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox182.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox182.Value = " "
            '
            'TextBox183
            '
            Me.TextBox183.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox183.Name = "TextBox183"
            Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox183.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox183.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox183.Style.Font.Italic = True
            Me.TextBox183.Style.Font.Name = "Times New Roman"
            Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
            Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox183.Value = "Total de Provisões......................."
            '
            'TextBox184
            '
            Me.TextBox184.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox184.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox184.Name = "TextBox184"
            Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox184.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox184.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox184.Value = " "
            '
            'Panel12
            '
            Me.Panel12.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178})
            Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5000014305114746R))
            Me.Panel12.Name = "Panel12"
            Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000007152557373R))
            '
            'TextBox173
            '
            Me.TextBox173.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox173.Name = "TextBox173"
            Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox173.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox173.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox173.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox173.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox173.Style.Font.Name = "Times New Roman"
            Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox173.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox173.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox173.Value = "= Format(""{0:0.00}"",Fields.SomaTotalColuna4)"
            '
            'TextBox174
            '
            Me.TextBox174.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox174.Name = "TextBox174"
            Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox174.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox174.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox174.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox174.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox174.Style.Font.Name = "Times New Roman"
            Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox174.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox174.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox174.Value = "= Format(""{0:0.00}"",Fields.SomaTotalColuna3)"
            '
            'TextBox175
            '
            Me.TextBox175.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox175.Name = "TextBox175"
            Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox175.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox175.Style.Font.Name = "Times New Roman"
            Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox175.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox175.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox175.Value = " "
            '
            'TextBox176
            '
            Me.TextBox176.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox176.Name = "TextBox176"
            Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox176.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox176.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox176.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox176.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox176.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox176.Style.Font.Name = "Times New Roman"
            Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox176.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox176.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox176.Value = "= Format(""{0:0.00}"",Fields.SomaTotalColuna1)"
            '
            'TextBox177
            '
            Me.TextBox177.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox177.Name = "TextBox177"
            Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox177.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox177.Style.Font.Italic = True
            Me.TextBox177.Style.Font.Name = "Times New Roman"
            Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox177.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
            Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox177.Value = "Total do activo............................."
            '
            'TextBox178
            '
            Me.TextBox178.Docking = Telerik.Reporting.DockingStyle.Right
            Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox178.Name = "TextBox178"
            Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox178.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox178.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox178.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox178.Value = " "
            '
            'groupHeaderSection6
            '
            Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
            Me.groupHeaderSection6.Name = "groupHeaderSection6"
            '
            'groupFooterSection5
            '
            Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5026181936264038R)
            Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8, Me.Panel11, Me.Panel21})
            Me.groupFooterSection5.Name = "groupFooterSection5"
            '
            'Table8
            '
            Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_13a11"))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R)))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.5R)))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
            Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
            Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
            Me.Table8.Body.SetCellContent(0, 0, Me.TextBox148)
            Me.Table8.Body.SetCellContent(0, 1, Me.TextBox149)
            Me.Table8.Body.SetCellContent(0, 2, Me.TextBox150)
            Me.Table8.Body.SetCellContent(0, 3, Me.TextBox151)
            Me.Table8.Body.SetCellContent(0, 4, Me.TextBox152)
            Me.Table8.Body.SetCellContent(0, 5, Me.TextBox153)
            tableGroup.Name = "tableGroup"
            tableGroup1.Name = "tableGroup1"
            tableGroup2.Name = "tableGroup2"
            group1.Name = "group1"
            group2.Name = "group2"
            group3.Name = "group3"
            Me.Table8.ColumnGroups.Add(tableGroup)
            Me.Table8.ColumnGroups.Add(tableGroup1)
            Me.Table8.ColumnGroups.Add(tableGroup2)
            Me.Table8.ColumnGroups.Add(group1)
            Me.Table8.ColumnGroups.Add(group2)
            Me.Table8.ColumnGroups.Add(group3)
            Me.Table8.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152, Me.TextBox153})
            Me.Table8.KeepTogether = False
            Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.Table8.Name = "Table8"
            detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            detailTableGroup.Name = "detailTableGroup"
            Me.Table8.RowGroups.Add(detailTableGroup)
            Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.Table8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'TextBox148
            '
            Me.TextBox148.Name = "TextBox148"
            Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox148.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox148.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox148.Style.Font.Name = "Times New Roman"
            Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox148.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.Value = "=Fields.CodigoContas"
            '
            'TextBox149
            '
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox149.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox149.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox149.Style.Font.Name = "Times New Roman"
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40.0R)
            Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.Value = "=Fields.Activo"
            '
            'TextBox150
            '
            Me.TextBox150.Name = "TextBox150"
            Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox150.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox150.Style.Font.Name = "Times New Roman"
            Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox150.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N_AB)"
            '
            'TextBox151
            '
            Me.TextBox151.Name = "TextBox151"
            Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox151.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox151.Style.Font.Name = "Times New Roman"
            Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox151.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox152.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox152.Style.Font.Name = "Times New Roman"
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N_AL)"
            '
            'TextBox153
            '
            Me.TextBox153.Name = "TextBox153"
            Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox153.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
            Me.TextBox153.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox153.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox153.Style.Font.Name = "Times New Roman"
            Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox153.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox153.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1_AL)"
            '
            'Panel11
            '
            Me.Panel11.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159})
            CType(Me.TextBox171, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox172, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Panel14, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox185, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox186, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox187, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox188, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox189, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox190, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Panel13, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox179, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox180, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox181, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox182, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox183, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox184, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Panel12, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox173, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox175, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox176, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox177, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Table8, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Panel11, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
    End Class
End Namespace
