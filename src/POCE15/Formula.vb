' Holds the inputs for a teaching-cost report table. The chosen report kind in
' TipoRelatorioAimplementar decides the table label, title and explanatory note that the read-only
' properties return. The period is stored either as a single date or as a from/to range, each held
' as separate day, month and year strings. Rows go into ListaDados as Dados items. The totals line
' is stored separately through SetTotais; the class only stores the values it is given.
Imports InovarMais.Core.Extensions

Namespace POCE15
Public Class Formula

    ''' <summary>
    ''' Set once when the object is created, as the current year in text, for example "2024"; it is
    ''' not updated later.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property NomeRelatorio As String = "POCE15"
    ''' <summary>
    ''' Nothing else in the class changes this value. Titulo, Quadro and NotaExplicativa each check
    ''' it against the same three kinds and return Nothing for any other kind.
    ''' </summary>
    Public Property TipoRelatorioAimplementar As TipoRelatorio
    Public ReadOnly Property NotaExplicativa As String
        Get
            Dim str As String = Nothing
            If TipoRelatorioAimplementar = TipoRelatorio.QuadroA22_Ensino_custosTotaisExercicioEconomico Then
                ' Quadro A22 gets an empty note, while kinds not listed here fall through and
                ' return Nothing, so callers can receive either value.
                str = ""
            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosTotaisActividadesConcluidas Then
                str = "Nota explicativa. - Este quadro inclui todos os custos acumulados das actividades de ensino concluídas neste exercício económico."

            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA25_Ensino_custosTotaisActividadesNconcluidas Then
                str = "Nota explicativa. - Este quadro inclui todos os custos até ao final do exercício económico de actividades de ensino ainda não concluídas."
            End If
            Return str
        End Get
    End Property
    Public ReadOnly Property Titulo As String
        Get
            Dim str As String = Nothing
            If TipoRelatorioAimplementar = TipoRelatorio.QuadroA22_Ensino_custosTotaisExercicioEconomico Then
                str = "Ensino - custos directos (com imputação de custos p/aluno)"
            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosTotaisActividadesConcluidas Then
                str = "Ensino (custos diretos e indiretos com imputação de custos p/aluno)"
            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA25_Ensino_custosTotaisActividadesNconcluidas Then
                str = "Ensino (custos totais de actividades não concluídas)"
            End If
            Return str
        End Get
    End Property
    Public ReadOnly Property Quadro As String
        Get
            Dim str As String = Nothing
            If TipoRelatorioAimplementar = TipoRelatorio.QuadroA22_Ensino_custosTotaisExercicioEconomico Then
                str = "Quadro A22"
            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosTotaisActividadesConcluidas Then
                str = "Quadro A23"
            Else If TipoRelatorioAimplementar = TipoRelatorio.QuadroA25_Ensino_custosTotaisActividadesNconcluidas Then
                str = "Quadro A25"
            End If
            Return str
        End Get
    End Property

    Public ReadOnly Property DataUnicaEscolhida As Boolean
        Get

            ' Only the year is checked, through the imported NullOrEmpty extension. A year with no
            ' day or month still counts as a single date, and day or month set without a year does
            ' not.
            Return Not (DataUnica_Ano.NullOrEmpty)

        End Get
    End Property
#Region "Data Única"
    Public Property DataUnica_Dia As String
    Public Property DataUnica_Mes As String
    Public Property DataUnica_Ano As String
#End Region

#Region "Intervalo de Datas"
    ''' <summary>
    ''' Each part is kept as free text with no parsing or range check, so a start date after the end
    ''' date is accepted as given.
    ''' </summary>
    Public Property IntervaloDatas_De_Dia As String
    Public Property IntervaloDatas_De_Mes As String
    Public Property IntervaloDatas_De_Ano As String
    Public Property IntervaloDatas_A_Dia As String
    Public Property IntervaloDatas_A_Mes As String
    Public Property IntervaloDatas_A_Ano As String

#End Region

#Region "unidade monetaria"
    Public Property UnidadeMonetaria As String = "Euro"
#End Region
#Region "Lista"
    ''' <summary>
    ''' Starts as an empty list, so rows can be added without first creating the list.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
#End Region
#Region "Colunas Tabela"
    Public Property TotalPessoalDocente As Double
    Public Property TotalPessoalNDocente As Double
    Public Property TotalFuncionamento As Double
    Public Property TotalAmortizacoesProvisoes As Double
    Public Property TotalOutros As Double
    Public Property TotalTotal As Double
    Public Property TotalNumeroAlunos As Double
    Public Property TotalCustoPorAluno As Double

    ''' <summary>
    ''' The last two parameters are in a different order from the properties: cost per student comes
    ''' before the student count. For example, passing 250.5 and then 20 sets TotalCustoPorAluno to
    ''' 250.5 and TotalNumeroAlunos to 20.0. The Integer count is widened to Double. Nothing is
    ''' computed from ListaDados.
    ''' </summary>
    Public Sub SetTotais(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double, CustoPorAl As Double, NumAlunos As Integer)
        Me.TotalPessoalDocente = PD
        Me.TotalPessoalNDocente = PND
        Me.TotalFuncionamento = Func
        Me.TotalAmortizacoesProvisoes = Amort
        Me.TotalOutros = Outros
        Me.TotalTotal = Total
        Me.TotalNumeroAlunos = NumAlunos
        Me.TotalCustoPorAluno = CustoPorAl
    End Sub

#End Region
    ''' <summary>
    ''' One table row, with the same cost columns as the totals line. The row label is free text,
    ''' and the Boolean flag is stored per row.
    ''' </summary>
    Public Class Dados
        Public Property MostrarNegrito As Boolean
        Public Property CursoTurmaOuDisciplina As String
        Public Property PessoalDocente As Double
        Public Property PessoalNDocente As Double
        Public Property Funcionamento As Double
        Public Property AmortizacoesProvisoes As Double
        Public Property Outros As Double
        Public Property Total As Double
        Public Property NumeroAlunos As Double
        Public Property CustoPorAluno As Double
    End Class

End Class
End Namespace
