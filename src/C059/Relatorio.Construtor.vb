Namespace C059
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    Public Sub New(dados As Formula)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' The report's data binding reads from the same Formula whose AnoInicial sets the year
        ' labels.
        MyBase.DataSource = dados
        ' Labels show the four years after AnoInicial, not AnoInicial itself; for example, an
        ' AnoInicial of 10 gives labels 11, 12, 13 and 14.
        txtAno1.Value = CStr(dados.AnoInicial + 1)
        txtAno2.Value = CStr(dados.AnoInicial + 2)
        txtAno3.Value = CStr(dados.AnoInicial + 3)
        txtAno4.Value = CStr(dados.AnoInicial + 4)
    End Sub
End Class
End Namespace
