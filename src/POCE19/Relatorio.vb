' Defines a Telerik report whose designer-built layout is bound at run time to a Formula object
' passed to SetToReport.
Imports Telerik.Reporting
Namespace POCE19
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Preenche dados comuns a todos os relatórios
        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetToReport(item As Formula)
        ' Binding the Formula object itself exposes all of its properties, including the computed
        ' totals, to the report's expressions.
        Me.DataSource = item
    End Sub
End Class
End Namespace
