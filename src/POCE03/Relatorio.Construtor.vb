' Telerik report that builds its layout, applies shared settings from Utils, and accepts one
' Formula object as its data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace POCE03
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
        Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

        Public Sub New()
            InitializeComponent()
            ' Runs after InitializeComponent, so the report passed in already has its
            ' designer-built layout.
            Utils.SetDadosComuns(Me)
        End Sub

        Public Overloads Sub SetToReport(ByVal item As Formula)
            ' Each call replaces the data source with this single Formula.
            Me.DataSource = item
        End Sub
    End Class
End Namespace
