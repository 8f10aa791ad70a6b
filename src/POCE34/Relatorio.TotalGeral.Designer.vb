Namespace POCE34
    Partial Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart10()
            Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox169.Style.Font.Name = "Times New Roman"
            Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox169.Value = "= Format(""{0:0.00}"",Fields.Subtotal2JurosVencidos31Dezembro)"
            Me.TextBox170.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.679353713989258R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox170.Name = "TextBox170"
            Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001392364501953R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox170.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox170.Style.Font.Name = "Times New Roman"
            Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox170.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox170.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox170.Value = "= Format(""{0:0.00}"",Fields.Subtotal2JurosVencidosPagos31Dezembro)"
            Me.TextBox171.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.68074607849121R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox171.Name = "TextBox171"
            Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998528957366943R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox171.Style.Font.Name = "Times New Roman"
            Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox171.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox171.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.Value = "= Format(""{0:0.00}"",Fields.Subtotal2JurosVincendos)"
            Me.Panel17.Docking = Telerik.Reporting.DockingStyle.Top
            Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186})
            Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.700003623962402R))
            Me.Panel17.Name = "Panel17"
            Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.Panel17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.Panel17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox172.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox172.Name = "TextBox172"
            Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.676731109619141R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox172.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox172.Style.Font.Italic = True
            Me.TextBox172.Style.Font.Name = "Times New Roman"
            Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox172.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox172.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox172.Value = "Total.................."
            Me.TextBox173.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.676731109619141R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox173.Name = "TextBox173"
            Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.503269076347351R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox173.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox173.Style.Font.Name = "Times New Roman"
            Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox173.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox173.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox173.Value = "= Format(""{0:0.00}"",Fields.TotalDivida_1Janeiro)"
            Me.TextBox174.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.179999828338623R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox174.Name = "TextBox174"
            Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox174.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox174.Style.Font.Name = "Times New Roman"
            Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox174.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox174.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox174.Value = "= Format(""{0:0.00}"",Fields.TotalAumentos_Constituicao)"
            Me.TextBox175.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.681046009063721R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox175.Name = "TextBox175"
            Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox175.Style.Font.Name = "Times New Roman"
            Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox175.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox175.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox175.Value = "= Format(""{0:0.00}"",Fields.TotalAumentos_Conversao)"
            Me.TextBox176.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.182092666625977R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox176.Name = "TextBox176"
            Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox176.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox176.Style.Font.Name = "Times New Roman"
            Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox176.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox176.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox176.Value = "= Format(""{0:0.00}"",Fields.TotalAumentos_Assuncao)"
            Me.TextBox177.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.683138847351074R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox177.Name = "TextBox177"
            Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox177.Style.Font.Name = "Times New Roman"
            Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox177.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox177.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox177.Value = "= Format(""{0:0.00}"",Fields.TotalAumentos_Outros)"
            Me.TextBox178.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.184185028076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox178.Name = "TextBox178"
            Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.496012568473816R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox178.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox178.Style.Font.Name = "Times New Roman"
            Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox178.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox178.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox178.Value = "= Format(""{0:0.00}"",Fields.TotalAumentos_Total)"
            Me.TextBox179.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.680197715759277R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox179.Name = "TextBox179"
            Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001595973968506R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox179.Style.Font.Name = "Times New Roman"
            Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox179.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox179.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox179.Value = "= Format(""{0:0.00}"",Fields.TotalDiminuicoes_Amortizacoes)"
            Me.TextBox180.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.681793212890625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox180.Name = "TextBox180"
            Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox180.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox180.Style.Font.Name = "Times New Roman"
            Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox180.Value = "= Format(""{0:0.00}"",Fields.TotalDiminuicoes_Conversao)"
            Me.TextBox181.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.18284034729004R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox181.Name = "TextBox181"
            Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5010461807250977R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox181.Style.Font.Name = "Times New Roman"
            Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox181.Value = "= Format(""{0:0.00}"",Fields.TotalDiminuicoes_Outros)"
            Me.TextBox182.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.68388557434082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox182.Name = "TextBox182"
            Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9959179162979126R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox182.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox182.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox182.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox182.Style.Font.Name = "Times New Roman"
            Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox182.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox182.Value = "= Format(""{0:0.00}"",Fields.TotalDiminuicoes_Total)"
            Me.TextBox183.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.6798038482666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox183.Name = "TextBox183"
            Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001394510269165R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox183.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox183.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox183.Style.Font.Name = "Times New Roman"
            Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox183.Value = "= Format(""{0:0.00}"",Fields.TotalDivida31Dezembro)"
            Me.TextBox184.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox184.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.681198120117188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox184.Name = "TextBox184"
            Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9981566667556763R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox184.Style.Font.Name = "Times New Roman"
            Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox184.Value = "= Format(""{0:0.00}"",Fields.TotalJurosVencidos31Dezembro)"
            Me.TextBox185.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.679353713989258R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox185.Name = "TextBox185"
            Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.001392364501953R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox185.Style.Font.Name = "Times New Roman"
            Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox185.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox185.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox185.Value = "= Format(""{0:0.00}"",Fields.TotalJurosVencidosPagos31Dezembro)"
            Me.TextBox186.Docking = Telerik.Reporting.DockingStyle.Left
            Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.68074607849121R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Me.TextBox186.Name = "TextBox186"
            Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9998528957366943R), Telerik.Reporting.Drawing.Unit.Cm(0.5042132139205933R))
            Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox186.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox186.Style.Font.Name = "Times New Roman"
            Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox186.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox186.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox186.Value = "= Format(""{0:0.00}"",Fields.TotalJurosVincendos)"
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.TextBox350, Me.TextBox36, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.txtMoradaEscola.Name = "txtMoradaEscola"
            Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.660205841064453R), Telerik.Reporting.Drawing.Unit.Cm(0.8185446858406067R))
            Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.010207709856331348R), Telerik.Reporting.Drawing.Unit.Cm(0.8188453316688538R))
            Me.TextBox350.Name = "TextBox350"
            Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.TextBox350.Style.Color = System.Drawing.Color.Gray
            Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox350.Value = "Impresso em: {Now()}"
            Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.010207709856331348R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox36.Name = "TextBox36"
            Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.989591598510742R), Telerik.Reporting.Drawing.Unit.Cm(0.38000041246414185R))
            Me.TextBox36.Style.Color = System.Drawing.Color.Gray
            Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox36.Value = "= Fields.NomeRelatorio"
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.660404205322266R), Telerik.Reporting.Drawing.Unit.Cm(0.399844229221344R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.660404205322266R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9999988079071045R), Telerik.Reporting.Drawing.Unit.Cm(0.3799999952316284R))
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.730504989624023R), Telerik.Reporting.Drawing.Unit.Cm(0.8188442587852478R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.929899215698242R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.ObjectDataSource1.DataSource = GetType(Relatorios.Contabilidade.POCE34.Formula)
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            Me.DataSource = Me.ObjectDataSource1
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
            Me.Name = "POCE34"
            Me.PageSettings.Landscape = True
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule2})
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        End Sub
    End Class
End Namespace
