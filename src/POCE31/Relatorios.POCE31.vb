' Holds the data for the "8.3.4 - Transferências e subsídios" report: header fields (year,
' currency unit, two signatories with day, month and year of signing) and a list of detail rows.
' The constructor fills the fixed header values and creates an empty row list; callers then choose
' the report kind and add rows to ListaDados. _TR turns the chosen kind into a section heading.
' The two totals sum one amount column each over the rows on every read.
Namespace POCE31

    Public Class Formula

        Public Sub New()
            NomeRelatorio = "POCE31"
            TituloRelatorio = "8.3.4 - Transferências e subsídios"
            ' Taken from the local clock when the object is built, so it is the current year
            ' unless a caller overwrites it.
            Ano = DateTime.Now.Year.ToString()
            UnidadeMonetaria = "Euro"
            ListaDados = New List(Of Formula.Dados)()
        End Sub

        Public Property TipoRelatorioAimplementar As Formula.TipoRelatorio

        ''' <summary>
        ''' An unset TipoRelatorioAimplementar holds the enum's default value 0, so this returns the
        ''' section 4 heading; Case Else only applies to values outside the enum.
        ''' </summary>
        Public ReadOnly Property _TR As String
            Get
                Select Case TipoRelatorioAimplementar
                    Case Formula.TipoRelatorio.Relatorio_8_3_4_4
                        Return "4 - Transferências correntes - Receita"
                    Case Formula.TipoRelatorio.Relatorio_8_3_4_5
                        Return "5 - Transferências de capital - Receita"
                    Case Formula.TipoRelatorio.Relatorio_8_3_4_6
                        Return "6 - Subsídios obtidos"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        Public Property NomeRelatorio As String
        Public Property TituloRelatorio As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String
        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        ''' <summary>
        ''' Setting this to Nothing makes both totals throw when their loop runs.
        ''' </summary>
        Public Property ListaDados As List(Of Formula.Dados)

        ''' <summary>
        ''' Sums over every row on each read, so an empty list gives 0; rows with 100.5 and 200 give
        ''' 300.5.
        ''' </summary>
        Public ReadOnly Property TotalTransferenciasOrcamentais As Double
            Get
                Dim k As Double = 0
                For Each s As Formula.Dados In ListaDados
                    k += s.TransferenciasOrcamentais_ou_SubsidiosRecebidos
                Next
                Return k
            End Get
        End Property

        ''' <summary>
        ''' Same summation as the total above, over the second amount column.
        ''' </summary>
        Public ReadOnly Property TotalTransferenciasObtidas As Double
            Get
                Dim k As Double = 0
                For Each s As Formula.Dados In ListaDados
                    k += s.TransferenciasObtidas_ou_SubsPrevNRecebidos
                Next
                Return k
            End Get
        End Property

        Public Class Dados
            Public Property DisposicoesLegais As String
            Public Property EntidadeFinanciadora_ou_Finalidade As String
            Public Property TransferenciasOrcamentais_ou_SubsidiosRecebidos As Double
            Public Property TransferenciasObtidas_ou_SubsPrevNRecebidos As Double
            Public Property Observacoes As String
        End Class

        ''' <summary>
        ''' The first member is the default kind, so reordering changes what an unset report shows.
        ''' </summary>
        Public Enum TipoRelatorio
            Relatorio_8_3_4_4
            Relatorio_8_3_4_5
            Relatorio_8_3_4_6
        End Enum

    End Class

End Namespace
