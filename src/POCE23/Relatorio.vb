' Telerik report that builds its designed layout, passes itself to Utils.SetDadosComuns, then
' binds to one Formula object.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace POCE23
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Sub SetToReport(ByVal item As Formula)
        ' The report binds to this single Formula, replacing any earlier data source.
        Me.DataSource = item
    End Sub


End Class
End Namespace
