' Telerik report that applies shared settings on construction, then binds one Formula as its data
' source.
Namespace C055
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class
End Namespace
