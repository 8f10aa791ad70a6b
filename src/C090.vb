Partial Public Class C090
    Inherits Telerik.Reporting.Report
    Public Sub New
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub


    ''' <summary>
    ''' Se a fonte de dados tiver valores de parametros para definir fazemos a chamada a este metodo
    ''' passando como unico parametro a nossa classe com os campos.
    ''' Neste metodo passamos esses valores para os parametros do relatorio.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        ' Replaces the designer's data source; Table1 binds to Dados and the header and footer
        ' read the other properties.
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Caso a fonte dos dados para o relatorio necessite de algum processamento
    ''' usamos 1 classe que gera os dados necessarios para o relatorio.
    ''' </summary>
    Public Class Formula
        Public Property TituloRelatorio As String = "Receitas"
        Public Property NomeRelatorio As String = "C090"
        Public Property Localidade As String
        ''' <summary>
        ''' False hides the print-date line.
        ''' </summary>
        Public Property MostraDataImpressao As Boolean = True
        Public Property FF As String
        Public ReadOnly Property TotalInicial As Double
            Get
                ' Totals are summed from Dados on every read, so an empty list gives 0; setting
                ' Dados to Nothing makes Sum throw.
                Return Dados.Sum(Function(x) x.Inicial)
            End Get
        End Property

        Public ReadOnly Property TotalEntradas As Double
            Get
                Return Dados.Sum(Function(x) x.Entradas)
            End Get
        End Property

        Public ReadOnly Property TotalSaidas As Double
            Get
                Return Dados.Sum(Function(x) x.Saidas)
            End Get
        End Property

        Public ReadOnly Property TotalSaldo As Double
            Get
                ' Sums each row's Saldo as given, not Inicial plus Entradas minus Saidas.
                Return Dados.Sum(Function(x) x.Saldo)
            End Get
        End Property
        ''' <summary>
        ''' Printed as-is in the period line, unformatted.
        ''' </summary>
        Public Property DataInicio As String
        Public Property DataFim As String
        Public Property Dados As New List(Of Linhas)

        Public Class Linhas
            Property ClEconomica As String
            Property Descricao As String
            Property Inicial As Double
            Property Entradas As Double
            Property Saidas As Double
            Property Saldo As Double
        End Class
    End Class
End Class
