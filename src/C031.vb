' A Telerik report filled from a single Formula object. The constructor builds the designed layout
' and then hands the report to Utils.SetDadosComuns. SetToReport binds a Formula instance as the
' data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C031
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Class Formula
        Public Property TituloRelatorio As String = "CERTIDÃO DO SALDO DE ABERTURA DA CONTA"
        Public Property NomeRelatorio As String = "C031"
        Public Property MostraDataImpressao As Boolean = True

        Public Property Cofre As Double
        Public Property Deposito As Double
        Public Property Total As Double

        Public Property Concelho As String
        Public Property Gerencia As String
        Public Property DiaMesFim As String
        Public Property Ano As String
    End Class

    ''' <summary>
    ''' Total is kept as given and never summed from Cofre and Deposito, so callers must set it
    ''' themselves.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub
End Class
