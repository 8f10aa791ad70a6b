Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace POCE01
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart3()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox215
        '
        Me.TextBox215.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.299997329711914R), Telerik.Reporting.Drawing.Unit.Cm(0.4411713778972626R))
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8516020774841309R), Telerik.Reporting.Drawing.Unit.Cm(0.4895327687263489R))
        Me.TextBox215.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox215.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox215.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox215.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox215.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox215.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox215.Style.Font.Name = "Times New Roman"
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox215.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox215.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = " "
        '
        'TextBox216
        '
        Me.TextBox216.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(0.4461904466152191R))
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.20000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.48471716046333313R))
        Me.TextBox216.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox216.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox216.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox216.Style.Font.Name = "Times New Roman"
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox216.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = " "
        '
        'TextBox217
        '
        Me.TextBox217.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.44547343254089355R))
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.47999998927116394R))
        Me.TextBox217.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox217.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = " "
        '
        'TextBox221
        '
        Me.TextBox221.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.15354347229004R), Telerik.Reporting.Drawing.Unit.Cm(0.4411703050136566R))
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8464568853378296R), Telerik.Reporting.Drawing.Unit.Cm(0.48973777890205383R))
        Me.TextBox221.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox221.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox221.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox221.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox221.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox221.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox221.Style.Font.Name = "Times New Roman"
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox221.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox221.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox221.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = " "
        '
        'groupHeaderSection9
        '
        Me.groupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        '
        'groupFooterSection8
        '
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6260881423950195R)
        Me.groupFooterSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel70, Me.Table10, Me.Panel22})
        Me.groupFooterSection8.Name = "groupFooterSection8"
        '
        'Panel70
        '
        Me.Panel70.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel70.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox414, Me.TextBox415, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox423})
        Me.Panel70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.7000012397766113R))
        Me.Panel70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel70.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox408
        '
        Me.TextBox408.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.100200891494751R), Telerik.Reporting.Drawing.Unit.Cm(2.099749803543091R))
        Me.TextBox408.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox408.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox408.Style.Font.Name = "Times New Roman"
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox408.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox408.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox408.Value = "Código " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "das contas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POC-Educação"
        '
        'TextBox409
        '
        Me.TextBox409.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.301199913024902R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.698697090148926R), Telerik.Reporting.Drawing.Unit.Cm(0.6999502778053284R))
        Me.TextBox409.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox409.Style.Font.Name = "Times New Roman"
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox409.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox409.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox409.Value = "Exercícios"
        '
        'TextBox410
        '
        Me.TextBox410.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.301200866699219R), Telerik.Reporting.Drawing.Unit.Cm(0.7001504898071289R))
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499956130981445R), Telerik.Reporting.Drawing.Unit.Cm(0.6997497081756592R))
        Me.TextBox410.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox410.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox410.Style.Font.Italic = True
        Me.TextBox410.Style.Font.Name = "Times New Roman"
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox410.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox410.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox410.Value = "N"
        '
        'TextBox411
        '
        Me.TextBox411.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.15188980102539R), Telerik.Reporting.Drawing.Unit.Cm(0.7001504898071289R))
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.848003625869751R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox411.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox411.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox411.Style.Font.Italic = True
        Me.TextBox411.Style.Font.Name = "Times New Roman"
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox411.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox411.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox411.Value = "N-1"
        '
        'TextBox414
        '
        Me.TextBox414.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.301200866699219R), Telerik.Reporting.Drawing.Unit.Cm(1.400350570678711R))
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8485995531082153R), Telerik.Reporting.Drawing.Unit.Cm(0.6991974115371704R))
        Me.TextBox414.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox414.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox414.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox414.Style.Font.Italic = False
        Me.TextBox414.Style.Font.Name = "Times New Roman"
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = " "
        '
        'TextBox415
        '
        Me.TextBox415.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151395797729492R), Telerik.Reporting.Drawing.Unit.Cm(1.400350570678711R))
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8484976291656494R), Telerik.Reporting.Drawing.Unit.Cm(0.6997981667518616R))
        Me.TextBox415.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox415.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox415.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox415.Style.Font.Italic = False
        Me.TextBox415.Style.Font.Name = "Times New Roman"
        Me.TextBox415.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox415.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox415.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox415.Value = " "
        '
        'TextBox418
        '
        Me.TextBox418.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox418.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.301200866699219R), Telerik.Reporting.Drawing.Unit.Cm(2.0997490882873535R))
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499947786331177R), Telerik.Reporting.Drawing.Unit.Cm(1.5993504524230957R))
        Me.TextBox418.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox418.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox418.Style.Font.Italic = False
        Me.TextBox418.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox418.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox418.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox418.Value = " "
        '
        'TextBox419
        '
        Me.TextBox419.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox419.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R), Telerik.Reporting.Drawing.Unit.Cm(2.1000499725341797R))
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1001007556915283R), Telerik.Reporting.Drawing.Unit.Cm(1.0994521379470825R))
        Me.TextBox419.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox419.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox419.Style.Font.Italic = False
        Me.TextBox419.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox419.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox419.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox419.Value = " "
        '
        'TextBox420
        '
        Me.TextBox420.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.100400924682617R), Telerik.Reporting.Drawing.Unit.Cm(2.6995034217834473R))
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.199596405029297R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.Font.Bold = True
        Me.TextBox420.Style.Font.Name = "Times New Roman"
        Me.TextBox420.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "Fundos próprios e passivo"
        '
        'TextBox421
        '
        Me.TextBox421.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox421.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R), Telerik.Reporting.Drawing.Unit.Cm(3.1997013092041016R))
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.199596405029297R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox421.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox421.Style.Font.Bold = False
        Me.TextBox421.Style.Font.Name = "Times New Roman"
        Me.TextBox421.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox421.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox421.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox421.Value = "Fundos próprios:"
        '
        'TextBox423
        '
        Me.TextBox423.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox423.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.151395797729492R), Telerik.Reporting.Drawing.Unit.Cm(2.1003503799438477R))
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8484976291656494R), Telerik.Reporting.Drawing.Unit.Cm(1.5987497568130493R))
        Me.TextBox423.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox423.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.Font.Italic = False
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = " "
        '
        'Table10
        '
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_51a56"))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.100313663482666R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(13.201973915100098R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8502765893936157R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8474347591400146R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R)))
        Me.Table10.Body.SetCellContent(0, 0, Me.TextBox203)
        Me.Table10.Body.SetCellContent(0, 1, Me.TextBox205)
        Me.Table10.Body.SetCellContent(0, 2, Me.TextBox207)
        Me.Table10.Body.SetCellContent(0, 3, Me.TextBox209)
        tableGroup3.Name = "tableGroup3"
        tableGroup4.Name = "tableGroup4"
        tableGroup5.Name = "tableGroup5"
        group14.Name = "group14"
        Me.Table10.ColumnGroups.Add(tableGroup3)
        Me.Table10.ColumnGroups.Add(tableGroup4)
        Me.Table10.ColumnGroups.Add(tableGroup5)
        Me.Table10.ColumnGroups.Add(group14)
        Me.Table10.DataSource = Nothing
        Me.Table10.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox203, Me.TextBox205, Me.TextBox207, Me.TextBox209})
        Me.Table10.KeepTogether = False
        Me.Table10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.700200319290161R))
        Me.Table10.Name = "Table10"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table10.RowGroups.Add(detailTableGroup1)
        Me.Table10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.100313663482666R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox203.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox203.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Font.Name = "Times New Roman"
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "=Fields.CodigoContas"
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.201974868774414R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox205.Style.Font.Name = "Times New Roman"
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Value = "=Fields.Activo"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8502767086029053R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox207.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox207.Style.Font.Name = "Times New Roman"
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N)"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8474347591400146R), Telerik.Reporting.Drawing.Unit.Cm(0.4409722089767456R))
        Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox209.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Font.Name = "Times New Roman"
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N1)"
        '
        'Panel22
        '
        Me.Panel22.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox208, Me.TextBox206, Me.TextBox6, Me.TextBox204})
        Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.1409735679626465R))
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4851144254207611R))
        '
        'TextBox208
        '
        Me.TextBox208.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001001230048132129R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.47999998927116394R))
        Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = " "
        '
        'TextBox206
        '
        Me.TextBox206.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1006057262420654R), Telerik.Reporting.Drawing.Unit.Cm(0.00039726257091388106R))
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.198989868164062R), Telerik.Reporting.Drawing.Unit.Cm(0.48471716046333313R))
        Me.TextBox206.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox206.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox206.Style.Font.Name = "Times New Roman"
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "Reservas:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.15188980102539R), Telerik.Reporting.Drawing.Unit.Cm(0.0012951405951753259R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.47999998927116394R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox6.Style.Font.Name = "Times New Roman"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = " "
        '
        'TextBox204
        '
        Me.TextBox204.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.301405906677246R), Telerik.Reporting.Drawing.Unit.Cm(0.0008978779660537839R))
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8483957052230835R), Telerik.Reporting.Drawing.Unit.Cm(0.4842176139354706R))
        Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox204.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox204.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox204.Style.Font.Name = "Times New Roman"
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox204.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = " "
        '
        'groupHeaderSection8
        '
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        '
        'groupFooterSection7
        '
        Me.groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999958276748657R)
        Me.groupFooterSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox202, Me.TextBox5})
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupFooterSection7.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'TextBox202
        '
        Me.TextBox202.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0037126285023987293R), Telerik.Reporting.Drawing.Unit.Cm(0.3949952721595764R))
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.105000615119934R))
        Me.TextBox202.Style.Font.Name = "Times New Roman"
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "AB= activo bruto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AP= amortizações e provisões acumuladas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AL= activo líquido."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0093052793536117E-07R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3947950005531311R))
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox5.Style.Font.Name = "Times New Roman"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "(a) A desenvolver, segundo as rúbricas existentes no ""curto prazo"", atendendo à e" & _
    "xigibilidade da dívida ou de parte dela, a mais de um ano."
        '
        'groupHeaderSection7
        '
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        '
        'groupFooterSection6
        '
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(2.000002145767212R)
        Me.groupFooterSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table9, Me.Panel14, Me.Panel13, Me.Panel12})
        Me.groupFooterSection6.Name = "groupFooterSection6"
        '
        'Table9
        '
        Me.Table9.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados_271a272"))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.5R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R)))
        Me.Table9.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table9.Body.SetCellContent(0, 0, Me.TextBox167)
        Me.Table9.Body.SetCellContent(0, 1, Me.TextBox168)
        Me.Table9.Body.SetCellContent(0, 2, Me.TextBox169)
        Me.Table9.Body.SetCellContent(0, 3, Me.TextBox170)
        Me.Table9.Body.SetCellContent(0, 4, Me.TextBox171)
        Me.Table9.Body.SetCellContent(0, 5, Me.TextBox172)
        tableGroup.Name = "tableGroup"
        tableGroup1.Name = "tableGroup1"
        tableGroup2.Name = "tableGroup2"
        group1.Name = "group1"
        group2.Name = "group2"
        group3.Name = "group3"
        Me.Table9.ColumnGroups.Add(tableGroup)
        Me.Table9.ColumnGroups.Add(tableGroup1)
        Me.Table9.ColumnGroups.Add(tableGroup2)
        Me.Table9.ColumnGroups.Add(group1)
        Me.Table9.ColumnGroups.Add(group2)
        Me.Table9.ColumnGroups.Add(group3)
        Me.Table9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172})
        Me.Table9.KeepTogether = False
        Me.Table9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table9.Name = "Table9"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table9.RowGroups.Add(detailTableGroup)
        Me.Table9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Table9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox167.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.Font.Name = "Times New Roman"
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "=Fields.CodigoContas"
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox168.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox168.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox168.Style.Font.Name = "Times New Roman"
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "=Fields.Activo"
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox169.Style.Font.Name = "Times New Roman"
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N_AB)"
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox170.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox170.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox170.Style.Font.Name = "Times New Roman"
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Format(""{0:0.00}"",Fields.Exercicios_N_AP)"
        '
        'TextBox171
        '
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox171.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox171.Style.Font.Name = "Times New Roman"
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    End Sub
End Class
End Namespace
