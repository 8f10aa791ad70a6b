' Telerik report whose constructor runs designer setup then Utils.SetDadosComuns; SetToReport
' binds a Formula.
Namespace POCE46
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()

        InitializeComponent()
        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        DataSource = item
    End Sub

End Class
End Namespace
