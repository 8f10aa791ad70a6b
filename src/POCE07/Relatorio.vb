' Telerik report that builds its layout when constructed and takes the item passed to SetToReport
' as its data source.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Formula = MilaLia.Core.Contabilidade.Orcamento.Relatorio.POCE07
Imports MilaLia.Core

Namespace POCE07
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent, so the report's components already exist when it is
        ' passed in.
        Call Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        MyBase.DataSource = item
    End Sub

End Class
End Namespace
