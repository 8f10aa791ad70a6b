' Telerik report that builds its layout, passes itself to Utils.SetDadosComuns, then shows one
' Formula item as data.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace C035
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(item As Formula)
        ' The single item replaces any earlier data source.
        Me.DataSource = item

    End Sub


End Class
End Namespace
