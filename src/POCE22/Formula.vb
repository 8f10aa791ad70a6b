' Holds the title, currency, signatories and row data for one report, with defaults set when an
' instance is created. Callers fill Listadados with Dados rows, and the two read-only totals sum
' one amount column over those rows each time they are read.
Namespace POCE22

    Public Class Formula
        ''' <summary>
        ''' Takes the current year as text when the instance is created, so it does not change later
        ''' unless set.
        ''' </summary>
        Public Property Ano As String = Date.Now.Year.ToString
        Public Property TituloRelatorio As String = "8.2.33 - Demonstração do custo das mercadorias vendidas e das matérias consumidas"
        Public Property NomeRelatorio As String = "POCE22"
        Public Property UnidadeMonetaria As String = "Euro"
        'ASSINATURAS
        Public Property Responsavel As String         'delegacao,orgao,seccao,cargo e  nome
        ''' <summary>
        ''' The signing day, month and year are kept as three separate strings rather than one date.
        ''' </summary>
        Public Property OresponsavelEmDia As String     'data em que foi assinado
        Public Property OresponsavelEmMes As String     'data em que foi assinado
        Public Property OresponsavelEmAno As String     'data em que foi assinado
        Public Property ConselheiroAdministracao As String  'delegacao,orgao,seccao,cargo e  nome
        Public Property ConselheiroAdministracaoEmDia As String   'data em que foi assinado
        Public Property ConselheiroAdministracaoEmMes As String   'data em que foi assinado
        Public Property ConselheiroAdministracaoEmAno As String   'data em que foi assinado

        ''' <summary>
        ''' Starts as an empty list, so both totals return 0 before any row is added; the totals
        ''' loop over it directly, so it must not be Nothing.
        ''' </summary>
        Public Property Listadados As New List(Of Dados)
        ''' <summary>
        ''' Recomputed on every read rather than cached, so rows 100.5 and 20 give 120.5.
        ''' </summary>
        Public ReadOnly Property TotalMercadorias() As Double
            Get
                Dim ret As Double = 0
                For Each dr In Listadados
                    ret = ret + dr.Mercadorias
                Next
                Return ret
            End Get
        End Property
        Public ReadOnly Property TotalMateriasPrimas_Subsidiarias_Consumo() As Double
            Get
                Dim ret As Double = 0
                For Each dr In Listadados
                    ret = ret + dr.MateriasPrimas_Subsidiarias_Consumo
                Next
                Return ret
            End Get
        End Property


        ''' <summary>
        ''' One report row; only its two Double amounts feed the totals, and the account code and
        ''' movements stay as text.
        ''' </summary>
        Public Class Dados
            Public Property CodigoContas As String
            Public Property Movimentos As String
            Public Property Mercadorias As Double
            Public Property MateriasPrimas_Subsidiarias_Consumo As Double

        End Class
    End Class


End Namespace
