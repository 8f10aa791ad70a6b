' Holds the header fields, signatories and row data for a report of transfers and subsidies
' received, and derives column totals from those rows. Each row stores its amounts as text. Each
' total property keeps only the rows flagged for summing whose value in that column is numeric,
' converts those values to Decimal, adds them and returns the sum as Double.
Namespace C078
Public Class Formula
    ''' <summary>
    ''' Defaults to the current calendar year as text, read once when the object is created.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString
    Public Property TituloRelatorio As String = "Transferências e subsídios recebidos"
    Public Property NomeRelatorio As String = "C078"
    Public Property UnidadeMonetaria As String = "Euro"
    Public Property ListaDados As New List(Of Dados)
    Public Property Responsavel As String
    Public Property OresponsavelEmDia As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String
    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmDia As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String
    Public Property MostraDataImpressao As Boolean = True


    ''' <summary>
    ''' Amounts are held as text so a cell can hold non-numeric content, and any such cell is left
    ''' out of the totals.
    ''' </summary>
    Public Class Dados
        Public Property TipoReceita As String
        Public Property DisposicoesLegais As String
        Public Property Finalidade As String
        Public Property EntidadeFinanciadora As String
        Public Property ReceitaPrevista As String
        Public Property ReceitaRecebida As String
        Public Property ReceitaPrevistaNaoRecebida As String
        Public Property DevolucaoSubsidiosExercicio As String
        Public Property Observacoes As String
        Public Property Negrito As Boolean
        ''' <summary>
        ''' Only rows with this flag set count toward the totals; Negrito does not affect them.
        ''' </summary>
        Public Property SomarNosTotais As Boolean
    End Class

    Public ReadOnly Property TotalReceitaPrevista As Double
        Get
            ' Example: flagged rows "100" and "abc" plus an unflagged row "50" give 100. An empty
            ' list gives 0.
            Return ListaDados.FindAll(Function(x) x.SomarNosTotais AndAlso IsNumeric(x.ReceitaPrevista)).Sum(Function(x) CType(x.ReceitaPrevista, Decimal))
        End Get
    End Property

    Public ReadOnly Property TotalReceitaRecebida As Double
        Get
            Return ListaDados.FindAll(Function(x) x.SomarNosTotais AndAlso IsNumeric(x.ReceitaRecebida)).Sum(Function(x) CType(x.ReceitaRecebida, Decimal))
        End Get
    End Property

    Public ReadOnly Property TotalReceitaPrevistaNaoRecebida As Double
        Get
            Return ListaDados.FindAll(Function(x) x.SomarNosTotais AndAlso IsNumeric(x.ReceitaPrevistaNaoRecebida)).Sum(Function(x) CType(x.ReceitaPrevistaNaoRecebida, Decimal))
        End Get
    End Property

    Public ReadOnly Property TotalDevolucaoSubsidiosExercicio As Double
        Get
            ' Uses the same filter-and-sum steps as the other totals, applied to the
            ' returned-subsidy column.
            Return ListaDados.FindAll(Function(x) x.SomarNosTotais AndAlso IsNumeric(x.DevolucaoSubsidiosExercicio)).Sum(Function(x) CType(x.DevolucaoSubsidiosExercicio, Decimal))
        End Get
    End Property
End Class
End Namespace
