' Creates the Telerik report, passes it to Utils.SetDadosComuns, and binds a Formula as its data
' source.
Namespace POCE34
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub
End Class
End Namespace
