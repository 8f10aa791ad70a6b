' Telerik report that builds its layout, passes itself to Utils.SetDadosComuns, then binds one
' Formula as data.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace POCE22
Public Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' Assigns a single Formula object, not a collection, as the report's data source.
        Me.DataSource = item
    End Sub

End Class
End Namespace
