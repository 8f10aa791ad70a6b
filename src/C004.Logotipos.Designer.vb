Partial Class C004
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
End Class
