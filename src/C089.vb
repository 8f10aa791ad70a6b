' Defines a Telerik report fed by one Formula object: header settings, supplier name and address,
' fiscal year, relation number, notes and a list of product/quantity lines. The constructor builds
' the layout and then passes the report to Utils.SetDadosComuns, and SetToReport afterwards binds
' a filled Formula as the DataSource.
Partial Public Class C089
    Inherits Telerik.Reporting.Report

    Public Class Formula

        Public Property TituloRelatorio As String = "Pedido de orçamento"
        Public Property NomeRelatorio As String = "C089"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True

        Public Property NomeFornecedor As String
        Public Property ResidenciaFornecedor As String
        Public Property LocalidadeFornecedor As String
        Public Property AnoEconomico As Integer
        Public Property NumeroRelacao As Integer

        Public Property Observacoes As String

        Public Class Linhas
            Public Property NomeProduto As String
            Public Property Quantidade As Double


        End Class

        Public Property Dados As List(Of Linhas) = New List(Of Linhas)

    End Class

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub


    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub

End Class
