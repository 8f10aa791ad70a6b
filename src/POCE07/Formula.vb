' Holds the figures and header data for a budget-changes report: one Dados row per budget line
' plus institution, year, funding-source and signatory fields. Each row derives its corrected
' allocation from its four amounts. The Totais properties sum each amount across the rows every
' time they are read. The constructor fills the title, report name and currency, starts with an
' empty row list and turns on the print date, so the totals read 0 until rows are added.
Namespace POCE07

    Public Class Formula

        Public Sub New()
            MyBase.New()

            Me.TituloRelatorio = "8.3.1 - Alterações orçamentais"
            Me.NomeRelatorio = "POCE07"
            Me.UnidadeMonetaria = "Euro"

            ' Starting with an empty list lets every total loop run and return 0; if Dados_ is
            ' later set to Nothing, reading any total throws.
            Me.Dados_ = New List(Of Dados)

            Me.MostraDataImpressao = True
        End Sub

        Public Class Dados
            Public Sub New()
                MyBase.New()
            End Sub

            Public Property Economica As String

            Public Property POC_Educacao As String

            Public Property Descricao As String

            Public Property Previsoes_iniciais As Double        ' a
            Public Property AltOrcam_CreditosEspeciais As Double        ' b
            Public Property AltOrcam_Reforcos As Double     ' c
            Public Property AltOrcam_Anulacoes As Double        ' d

            ''' <summary>
            ''' Recomputed on every read, so it always follows edits to the four amounts; for
            ''' example a=100, b=20, c=30, d=10 gives e=140.
            ''' </summary>
            Public ReadOnly Property DotacoesCorrigidas As Double
                Get
                    '' correcao para o 2025
                    ' e = a+b+c-d
                    Return Me.Previsoes_iniciais + Me.AltOrcam_CreditosEspeciais + Me.AltOrcam_Reforcos - Me.AltOrcam_Anulacoes
                End Get
            End Property

            Public Property Observacoes As String

        End Class

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Instituicao As String
        Public Property Ano As String
        Public Property FonteFinanciamento As String
        Public Property UnidadeMonetaria As String

        Public Property Responsavel As String
        ''' <summary>
        ''' The signature date is kept as separate day, month and year strings, with no parsing or
        ''' validation in this class.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property Dados_ As List(Of Dados)

#Region "Totais"

        ''' <summary>
        ''' Each total walks the whole list on every read and is never cached, so it reflects rows
        ''' added or changed since the last read.
        ''' </summary>
        Public ReadOnly Property Total_PrevisoesIniciais As Double
            Get
                Dim d As Double = 0

                For Each Registo In Me.Dados_
                    d += Registo.Previsoes_iniciais
                Next

                Return d
            End Get
        End Property

        Public ReadOnly Property Total_AltOrcam_CreditosEspeciais As Double
            Get
                Dim d As Double = 0

                For Each Registo In Me.Dados_

                    d += Registo.AltOrcam_CreditosEspeciais

                Next

                Return d
            End Get
        End Property

        Public ReadOnly Property Total_AltOrcam_Reforcos As Double
            Get
                Dim d As Double = 0

                For Each Registo In Me.Dados_

                    d += Registo.AltOrcam_Reforcos

                Next

                Return d
            End Get
        End Property

        Public ReadOnly Property Total_AltOrcam_Anulacoes As Double
            Get
                Dim d As Double = 0

                For Each Registo In Me.Dados_

                    d += Registo.AltOrcam_Anulacoes

                Next

                Return d
            End Get
        End Property

        ''' <summary>
        ''' Because the per-row formula is a plain sum and difference, this equals the
        ''' initial-forecasts total plus the special-credits and reinforcements totals minus the
        ''' annulments total, apart from Double rounding.
        ''' </summary>
        Public ReadOnly Property Total_DotacoesCorrigidas As Double
            Get
                Dim d As Double = 0

                For Each Registo In Me.Dados_

                    d += Registo.DotacoesCorrigidas

                Next

                Return d
            End Get
        End Property

#End Region

        Public Property MostraDataImpressao As Boolean

    End Class

End Namespace
