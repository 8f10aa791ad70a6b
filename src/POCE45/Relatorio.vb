' Telerik report that applies shared setup on construction and reports on one Formula object.
Namespace POCE45
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer-created components already exist.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' The single Formula object becomes the report's whole data source.
        Me.DataSource = item
    End Sub


End Class
End Namespace
