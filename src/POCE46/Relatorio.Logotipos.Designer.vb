Namespace POCE46
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
End Class
End Namespace
