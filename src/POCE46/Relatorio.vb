Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Namespace POCE46
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()

        Dim group19 As New Telerik.Reporting.Group()
        Dim group18 As New Telerik.Reporting.Group()
        Dim group17 As New Telerik.Reporting.Group()
        Dim group16 As New Telerik.Reporting.Group()
        Dim group15 As New Telerik.Reporting.Group()
        Dim group12 As New Telerik.Reporting.Group()
        Dim group11 As New Telerik.Reporting.Group()
        Dim group10 As New Telerik.Reporting.Group()
        Dim group9 As New Telerik.Reporting.Group()
        Dim group8 As New Telerik.Reporting.Group()
        Dim group13 As New Telerik.Reporting.Group()
        Dim group0 As New Telerik.Reporting.Group()
        Dim group4 As New Telerik.Reporting.Group()
        Dim group5 As New Telerik.Reporting.Group()
        Dim group6 As New Telerik.Reporting.Group()
        Dim group7 As New Telerik.Reporting.Group()
        Dim styleRule23 As New Telerik.Reporting.Drawing.StyleRule()

        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObjectDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox45
        '
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "=Fields.Exercicios_N1_AL"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox44.Style.Font.Name = "Times New Roman"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "=Fields.Exercicios_N_AL"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox43.Style.Font.Name = "Times New Roman"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "=Fields.Exercicios_N_AP"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.Font.Name = "Times New Roman"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.Exercicios_N_AB"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.00000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.Font.Name = "Times New Roman"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "=Fields.Activo"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Name = "Times New Roman"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "=Fields.CodigoContas"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        '
        'group19
        '
        group19.GroupFooter = Me.groupFooterSection20
        group19.GroupHeader = Me.groupHeaderSection20
        group19.Name = "group19"
        '
        'group18
        '
        group18.GroupFooter = Me.groupFooterSection19
        group18.GroupHeader = Me.groupHeaderSection19
        group18.Name = "group18"
        '
        'group17
        '
        group17.GroupFooter = Me.groupFooterSection18
        group17.GroupHeader = Me.groupHeaderSection18
        group17.Name = "group17"
        '
        'group16
        '
        group16.GroupFooter = Me.groupFooterSection17
        group16.GroupHeader = Me.groupHeaderSection17
        group16.Name = "group16"
        '
        'group15
        '
        group15.GroupFooter = Me.groupFooterSection16
        group15.GroupHeader = Me.groupHeaderSection16
        group15.Name = "group15"
        '
        'group12
        '
        group12.GroupFooter = Me.groupFooterSection9
        group12.GroupHeader = Me.groupHeaderSection9
        group12.Name = "group12"
        '
        'group11
        '
        group11.GroupFooter = Me.groupFooterSection8
        group11.GroupHeader = Me.groupHeaderSection8
        group11.Name = "group11"
        '
        'group10
        '
        group10.GroupFooter = Me.groupFooterSection7
        group10.GroupHeader = Me.groupHeaderSection7
        group10.Name = "group10"
        '
        'group9
        '
        group9.GroupFooter = Me.groupFooterSection6
        group9.GroupHeader = Me.groupHeaderSection6
        group9.Name = "group9"
        '
        'group8
        '
        group8.GroupFooter = Me.groupFooterSection5
        group8.GroupHeader = Me.groupHeaderSection5
        group8.Name = "group8"
        '
        'group13
        '
        group13.GroupFooter = Me.groupFooterSection10
        group13.GroupHeader = Me.groupHeaderSection10
        group13.Name = "group13"
        '
        'group
        '
        group0.GroupFooter = Me.groupFooterSection
        group0.GroupHeader = Me.groupHeaderSection
        group0.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group0.Name = "group"
        '
        'group4
        '
        group4.GroupFooter = Me.groupFooterSection1
        group4.GroupHeader = Me.groupHeaderSection1
        group4.Name = "group4"
        '
        'group5
        '
        group5.GroupFooter = Me.groupFooterSection2
        group5.GroupHeader = Me.groupHeaderSection2
        group5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group5.Name = "group5"
        '
        'group6
        '
        group6.GroupFooter = Me.groupFooterSection3
        group6.GroupHeader = Me.groupHeaderSection3
        group6.Name = "group6"
        '
        'group7
        '
        group7.GroupFooter = Me.groupFooterSection4
        group7.GroupHeader = Me.groupHeaderSection4
        group7.Name = "group7"
        '
        'POC01
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group19, group18, group17, group16, group15, group12, group11, group10, group9, group8, group13, group0, group4, group5, group6, group7})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection20, Me.groupFooterSection20, Me.groupHeaderSection19, Me.groupFooterSection19, Me.groupHeaderSection18, Me.groupFooterSection18, Me.groupHeaderSection17, Me.groupFooterSection17, Me.groupHeaderSection16, Me.groupFooterSection16, Me.groupHeaderSection9, Me.groupFooterSection9, Me.groupHeaderSection8, Me.groupFooterSection8, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection10, Me.groupFooterSection10, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.detail, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "POCE46"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(3.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        styleRule23.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule23})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.003711700439453R)
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObjectDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
