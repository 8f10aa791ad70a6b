' Holds the header values and detail rows for a report on subsidies granted, and sums each
' monetary column across the rows. Callers fill ListaDados with Dados rows. The total properties
' walk the list on every read, with no caching, so each result reflects the list's current
' contents.
Namespace POCE30
Public Class Formula

    Property TituloRelatorio As String = "8.3.4 - Transferências e subsídios"
    Property SubTituloRelatorio As String = "3 - Subsídios concedidos"
    Property NomeRelatorio As String = "POCE30"

    ''' <summary>
    ''' Set to the current year as text when the object is created, not when it is read; it stays
    ''' fixed after that unless assigned.
    ''' </summary>
    Property Ano As String = Date.Now.Year.ToString
    Property UnidadeMonetaria As String = "Euro"

    ''' <summary>
    ''' Starts empty, so every total reads 0 until rows are added.
    ''' </summary>
    Property ListaDados As New List(Of Dados)

#Region "Responsavel"
    Property Responsavel As String

    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String

    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String
#End Region

#Region "totais"

    ''' <summary>
    ''' Adds each row's SubsidiosAutorizados; for example, rows holding 100 and 250.5 give 350.5.
    ''' </summary>
    ReadOnly Property TotalSubsidiosAutorizados As Double
        Get
            Dim result As Double = 0
            For Each item In ListaDados
                result = result + item.SubsidiosAutorizados
            Next
            Return result
        End Get
    End Property

    ReadOnly Property TotalSubsidiosPagos As Double
        Get
            Dim result As Double = 0
            For Each item In ListaDados
                result = result + item.SubsidiosPagos
            Next
            Return result
        End Get
    End Property

    ReadOnly Property TotalSubsidiosAutorizadosNaoPagos As Double
        Get
            Dim result As Double = 0
            For Each item In ListaDados
                result = result + item.SubsidiosAutorizadosNaoPagos
            Next
            Return result
        End Get
    End Property


    ReadOnly Property TotalDevolucaoSubsidiosOcorridaExercicio As Double
        Get
            Dim result As Double = 0
            For Each item In ListaDados
                result = result + item.DevolucaoSubsidiosOcorridaExercicio
            Next
            Return result
        End Get
    End Property

#End Region

    Public Class Dados
        Property DisposicoesLegais As String

        Property Finalidades As String

        Property EntidadeBeneficiaria As String

        Property SubsidiosAutorizados As Double

        Property SubsidiosPagos As Double

        ''' <summary>
        ''' Stored as given for each row. Nothing here derives it from authorised minus paid, so its
        ''' total sums the values the rows hold.
        ''' </summary>
        Property SubsidiosAutorizadosNaoPagos As Double
        Property DevolucaoSubsidiosOcorridaExercicio As Double

        Property Observacoes As String
    End Class


End Class
End Namespace
