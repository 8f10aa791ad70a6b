Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C060b
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
End Class
