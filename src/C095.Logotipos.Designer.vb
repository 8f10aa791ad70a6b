Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C095
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

End Class
