Namespace POCE35
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' This only sets DataSource. Unlike C100b's SetToReport, it changes no visibility and no
    ''' column text.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class
End Namespace
