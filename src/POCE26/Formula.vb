' Holds the data for the POCE26 contract report. It keeps header text, signature fields and a list
' of contract rows. The constructor fills default header values and an empty row list. The Total
' properties then walk that list on every read and sum one numeric column each, so they always
' reflect the rows present at that moment.
Namespace POCE26
Public Class Formula

#Region " Propriedades "

    ''' <summary>
    ''' Ano do Relatorio.
    ''' </summary>

    Public Property Ano As String

    ''' <summary>
    ''' Titulo do Relatorio.
    ''' </summary>

    Public Property TituloRelatorio As String


    ''' <summary>
    ''' Nome do Relatorio.
    ''' </summary>

    Public Property NomeRelatorio As String


    ''' <summary>
    ''' Unidade Monetaria do relatorio (Euro | USD)
    ''' </summary>

    Public Property UnidadeMonetaria As String

#End Region

#Region " Assinatura "

    ''' <summary>
    ''' Passa para a Descricao
    ''' </summary>

    Public Property Responsavel As String

    ''' <summary>
    ''' Responsavel pela emissao (femenino / masculino).
    ''' </summary>

    Public Property OresponsavelEmDia As String

    ''' <summary>
    ''' Responsavel pela emissao (femenino / masculino).
    ''' </summary>

    Public Property OresponsavelEmMes As String

    ''' <summary>
    ''' Responsavel pela emissao (femenino / masculino).
    ''' </summary>

    Public Property OresponsavelEmAno As String

    ''' <summary>
    ''' Conseldor de administracao
    ''' </summary>

    Public Property ConselheiroAdministracao As String

    ''' <summary>
    ''' Conseldor de administracao
    ''' </summary>

    Public Property ConselheiroAdministracaoEmDia As String

    ''' <summary>
    ''' Conseldor de administracao
    ''' </summary>

    Public Property ConselheiroAdministracaoEmMes As String

    ''' <summary>
    ''' Conseldor de administracao
    ''' </summary>

    Public Property ConselheiroAdministracaoEmAno As String

#End Region

#Region " Lista de Campos "

    ''' <summary>
    ''' Lista de Contratos
    ''' </summary>

    Public Property ListaDados As List(Of Dados)

#End Region

#Region " Metodos "

    ''' <summary>
    ''' Sets defaults so a new report needs only rows and signatures. Callers may overwrite any of
    ''' these values afterwards.
    ''' </summary>
    Public Sub New()

        ' Takes the year from the system clock at construction time as text. A report built late
        ' on 31 December keeps that year even if rendered after midnight.
        Me.Ano = Date.Now.Year.ToString()
        Me.TituloRelatorio = "8.3.2 - Contratação administrativa"
        Me.NomeRelatorio = "POCE26"
        Me.UnidadeMonetaria = "Euro"

        ' Starts with an empty list, so every total reads 0 until rows are added. Setting
        ' ListaDados to Nothing would make each total throw when read.
        Me.ListaDados = New List(Of Dados)()

    End Sub

    ''' <summary>
    ''' Sums Contrato_Valor over all rows and caches nothing. For example, rows with 1000 and 250.5
    ''' give 1250.5; adding a row changes the next read.
    ''' </summary>
    Public ReadOnly Property TotalContratoValor As Double
        Get
            Dim tValor As Double = 0
            For Each item In ListaDados
                tValor = tValor + item.Contrato_Valor
            Next
            Return tValor
        End Get
    End Property

    ''' <summary>
    ''' Same running sum as TotalContratoValor, over the current-period normal-work payments.
    ''' </summary>
    Public ReadOnly Property TotalPagamentosTrabalhosNormais As Double
        Get
            Dim tValor As Double = 0
            For Each item In ListaDados
                tValor = tValor + item.PagamentosGerencia_TrabalhosNormais
            Next
            Return tValor
        End Get
    End Property

    ''' <summary>
    ''' Same running sum, over the current-period price-revision payments.
    ''' </summary>
    Public ReadOnly Property TotalPagamentosRevisaoPrecos As Double
        Get
            Dim tValor As Double = 0
            For Each item In ListaDados
                tValor = tValor + item.PagamentosGerencia_RevisaoPrecos
            Next
            Return tValor
        End Get
    End Property

    ''' <summary>
    ''' Same running sum, over the current-period extra-work payments.
    ''' </summary>
    Public ReadOnly Property TotalPagamentosTrabalhosAmais As Double
        Get
            Dim tValor As Double = 0
            For Each item In ListaDados
                tValor = tValor + item.PagamentosGerencia_TrabalhosAmais
            Next
            Return tValor
        End Get
    End Property

#End Region

#Region " Classes "

    ''' <summary>
    ''' One contract row of the report. Only Contrato_Valor and the three PagamentosGerencia columns
    ''' feed the parent's totals.
    ''' </summary>
    Public Class Dados

#Region " Propriedades "

        Public Property Entidade As String
        Public Property Contrato_Objeto As String
        ''' <summary>
        ''' Dates are kept as text and are never parsed or checked here, so their format is whatever
        ''' the caller supplies.
        ''' </summary>
        Public Property Contrato_Data As String
        Public Property Contrato_Valor As Double
        Public Property VistoTribunalContas_NumeroRegisto As Double
        Public Property VistoTribunalContas_Data As String
        Public Property DataPrimeiroPagamento As String

        Public Property PagamentosGerencia_TrabalhosNormais As Double
        Public Property PagamentosGerencia_RevisaoPrecos As Double
        Public Property PagamentosGerencia_TrabalhosAmais As Double

        ''' <summary>
        ''' The accumulated payment columns are carried per row, but no total in Formula sums them.
        ''' </summary>
        Public Property PagamentosAcumulados_TrabalhosNormais As Double
        Public Property PagamentosAcumulados_RevisaoPrecos As Double
        Public Property PagamentosAcumulados_TrabalhosAmais As Double

        Public Property Observacoes As String

#End Region

    End Class

#End Region

End Class
End Namespace
