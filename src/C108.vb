' Defines a Telerik report built from a nested Formula object. The constructor builds the layout
' and then applies shared settings. SetToReport binds one filled Formula as the data source and
' copies four of its header fields into text boxes. Formula holds the titles, flags, signatory
' fields and a list of Linhas rows.
Partial Public Class C108
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Class Formula
        Public Sub New()
            TituloRelatorio = "Despesa de alunos"
            NomeRelatorio = "C108"
            MostraDataImpressao = True
            ' Dados starts as an empty list rather than Nothing, so callers can add rows straight
            ' away.
            Dados = New List(Of Linhas)
        End Sub

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String

        Public Property Localidade As String

        Public Property MostraDataImpressao As Boolean

        Public Property Dados As List(Of Linhas)

        Public Class Linhas
            Public Property Processo As String
            Public Property Valor As Double
            Public Property AnoTurma As String
            Public Property Nome As String
            Public Property NumRDF As String
            Public Property Pagamento As String
        End Class

        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        Public Property Descricao As String
        Public Property Produto As String
        Public Property Observacoes As String
        Public Property AnoLetivo As String
    End Class

    ''' <summary>
    ''' Call this with a fully filled Formula. The whole object becomes the DataSource, while
    ''' AnoLetivo, Descricao, Observacoes and Produto are written straight into header text boxes.
    ''' </summary>
    Sub SetToReport(item As Formula)

        Me.DataSource = item

        'Cabeçalho
        txtAnoLetivo.Value = item.AnoLetivo
        txtDescricao.Value = item.Descricao
        txtObs.Value = item.Observacoes
        txtProduto.Value = item.Produto

    End Sub

End Class
