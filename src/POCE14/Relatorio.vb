' Turns a Formula object into this Telerik report. The constructor builds the layout and applies
' shared settings through Utils. SetToReport then fills in the date parts and the title, hides
' empty cost sections, and binds the Formula as the data source. SetToReport must run before
' rendering, because detail_ItemDataBound casts DataSource back to Formula to decide whether the
' footer shows.
Namespace POCE14
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents Table3 As Telerik.Reporting.Table
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents PanelTotalCC As Telerik.Reporting.Panel
    Friend WithEvents PanelTotalCI As Telerik.Reporting.Panel
    Friend WithEvents PanelTotalCD As Telerik.Reporting.Panel
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)

        ' PadLeft only lengthens strings shorter than two characters, so "5" becomes "05" and "12"
        ' stays as it is; the caller's Formula is changed in place.
        item.IntervaloDatas_De_Dia = item.IntervaloDatas_De_Dia.PadLeft(2, "0"c)
        item.IntervaloDatas_De_Mes = item.IntervaloDatas_De_Mes.PadLeft(2, "0"c)
        item.IntervaloDatas_A_Dia = item.IntervaloDatas_A_Dia.PadLeft(2, "0"c)
        item.IntervaloDatas_A_Mes = item.IntervaloDatas_A_Mes.PadLeft(2, "0"c)

        ' When the name is empty, TextBox1 keeps the value it was given by InitializeComponent.
        If item.Campo1_Nome_Tabela() <> "" Then
            TextBox1.Value = item.Campo1_Nome_Tabela()
        End If

        ' Each table and its total panel use the same count test, so an empty list hides both.
        Table1.Visible = item.ListaCustosComuns.Count > 0
        Table2.Visible = item.ListaCustosIndiretos.Count > 0
        Table3.Visible = item.ListaCustosDiretos.Count > 0

        PanelTotalCC.Visible = item.ListaCustosComuns.Count > 0
        PanelTotalCI.Visible = item.ListaCustosIndiretos.Count > 0
        PanelTotalCD.Visible = item.ListaCustosDiretos.Count > 0

        Me.DataSource = item
    End Sub

    Private Sub detail_ItemDataBound(sender As Object, e As EventArgs) Handles detail.ItemDataBound
        Dim processingReportData As Formula = CType(Me.DataSource, Formula)
        ' Shows the footer only when the bound Formula has a non-empty NotaExplicativa.
        ReportFooterSection1.Visible = Not String.IsNullOrEmpty(processingReportData.NotaExplicativa)
    End Sub

End Class
End Namespace
