' Holds the data for one POCE16 cost report table. The chosen report type in
' TipoRelatorioAimplementar drives the read-only Titulo, Quadro and NotaExplicativa texts and the
' first-column header. Callers fill in the date selection, the Atividades rows and the totals. The
' class computes no amounts: row values are set on each Atividades item and summary values through
' SetTotais. Campo1_Nome_Tabela must run after the report type is chosen and after at least one
' row is in ListaAtividades, because it writes the header into the first row only.
Imports MilaLia.Core

Namespace POCE16
Public Class Formula
    ''' <summary>
    ''' Ano defaults to the current calendar year as text and the list starts empty.
    ''' TipoRelatorioAimplementar is not set here, so until it is assigned it holds 0, which is
    ''' QuadroA42_AtividadesApoioUtentes.
    ''' </summary>
    Public Sub New()
        Ano = Date.Now.Year.ToString
        NomeRelatorio = "POCE16"
        UnidadeMonetaria = "Euro"
        ListaAtividades = New List(Of Atividades)
    End Sub


#Region "Campos"
    Public Property Ano As String
    Public Property NomeRelatorio As String
    ''' <summary>
    ''' Each line compares against one report type and otherwise keeps the previous value; the nine
    ''' types are distinct, so at most one line matches. Only A53, A55, A73 and A75 get note text,
    ''' and the other five get an empty string. A value outside the enum, such as CType(9,
    ''' TipoRelatorio), leaves Nothing.
    ''' </summary>
    Public ReadOnly Property NotaExplicativa As String
        Get
            Dim _retorno As String = Nothing
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA42_AtividadesApoioUtentes, "", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA52_PrestacaoServicos_CustosTotaisExercicioEconomico, "", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA53_PrestacaoServicos_CustosTotaisActividadesConcluidas, "Nota explicativa. - Este mapa inclui os custos totais de cada actividade de prestação de serviço concluída no exercício económico.", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA55_PrestacaoServicos_CustosTotaisActividadesNConcluidas, "Nota explicativa. - Este mapa inclui os custos até ao final do exercício económico de actividades de serviços externos ainda não concluídas.", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA72_ProducaoPropriaEntidade_CustosTotaisExercicioEconomico, "", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada, "Notas explicativa:" & vbCrLf & "Este quadro inclui os custos totais de cada actividade de prestação de serviços concluída no exercício económico.", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA75_ProducaoPropriaEntidade_CustosTotaisBensProdutosNconcluidos, "Nota explicativa - Este quadro inclui os custos até ao final do exercício económico necessários para a produção de bens ou produtos ainda não concluidos.", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA61_ProjetosOutrasAtividades_CustosDiretos, "", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA62_ProjetosOutrasAtividades_CustosDiretosComImputacao, "", _retorno)
            Return _retorno
        End Get
    End Property
    ''' <summary>
    ''' Uses the same chained-If lookup as NotaExplicativa: one title per report type, or Nothing if
    ''' the type is not one of the nine members.
    ''' </summary>
    Public ReadOnly Property Titulo As String
        Get
            Dim _retorno As String = Nothing
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA42_AtividadesApoioUtentes, "Actividades de apoio aos utentes - Custos diretos (com imputação de custos p/aluno)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA52_PrestacaoServicos_CustosTotaisExercicioEconomico, "Prestação de serviços - Custos diretos (com imputação de custos p/aluno)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA53_PrestacaoServicos_CustosTotaisActividadesConcluidas, "Prestação de serviços (custos totais de actividades concluídas)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA55_PrestacaoServicos_CustosTotaisActividadesNConcluidas, "Prestação de serviços (custos totais de actividades não concluídas)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA72_ProducaoPropriaEntidade_CustosTotaisExercicioEconomico, "Produção para a própria entidade - Custos diretos (Com imputação de custo p/aluno)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada, "Produção para a própria entidade (custos totais de produção acabada)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA75_ProducaoPropriaEntidade_CustosTotaisBensProdutosNconcluidos, "Produção para a própria entidade (custos totais de bens ou produtos não concluidos)", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA61_ProjetosOutrasAtividades_CustosDiretos, "Projetos e outras atividades - custos diretos", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA62_ProjetosOutrasAtividades_CustosDiretosComImputacao, "Projectos e outras actividades - custos diretos (com imputação de custos p/aluno)", _retorno)
            Return _retorno
        End Get
    End Property
    ''' <summary>
    ''' Gives the table code, such as "Quadro A53" for the A53 type. A new TipoRelatorio member
    ''' needs a matching line here, in Titulo, in NotaExplicativa and in Campo1_Nome_Tabela, or
    ''' these return Nothing for it.
    ''' </summary>
    Public ReadOnly Property Quadro As String
        Get
            Dim _retorno As String = Nothing
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA42_AtividadesApoioUtentes, "Quadro A42", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA52_PrestacaoServicos_CustosTotaisExercicioEconomico, "Quadro A52", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA53_PrestacaoServicos_CustosTotaisActividadesConcluidas, "Quadro A53", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA55_PrestacaoServicos_CustosTotaisActividadesNConcluidas, "Quadro A55", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA72_ProducaoPropriaEntidade_CustosTotaisExercicioEconomico, "Quadro A72", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada, "Quadro A73", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA75_ProducaoPropriaEntidade_CustosTotaisBensProdutosNconcluidos, "Quadro A75", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA61_ProjetosOutrasAtividades_CustosDiretos, "Quadro A61", _retorno)
            _retorno = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA62_ProjetosOutrasAtividades_CustosDiretosComImputacao, "Quadro A62", _retorno)
            Return _retorno
        End Get
    End Property

    '#### Muda nome da coluna 1 que é agrupamento das Atividades
    Public Sub Campo1_Nome_Tabela()
        'automático em função do TipoRelatorio - coluna nome atividade
        Dim RetornaNome As String = Nothing

        ' The three ProducaoPropriaEntidade types label the column "Bens ou produtos"; every other
        ' type uses "Actividade".
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA42_AtividadesApoioUtentes, "Actividade", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA52_PrestacaoServicos_CustosTotaisExercicioEconomico, "Actividade", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA53_PrestacaoServicos_CustosTotaisActividadesConcluidas, "Actividade", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA55_PrestacaoServicos_CustosTotaisActividadesNConcluidas, "Actividade", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA72_ProducaoPropriaEntidade_CustosTotaisExercicioEconomico, "Bens ou produtos", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada, "Bens ou produtos", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA75_ProducaoPropriaEntidade_CustosTotaisBensProdutosNconcluidos, "Bens ou produtos", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA61_ProjetosOutrasAtividades_CustosDiretos, "Actividade", RetornaNome)
        RetornaNome = If(TipoRelatorioAimplementar = TipoRelatorio.QuadroA62_ProjetosOutrasAtividades_CustosDiretosComImputacao, "Actividade", RetornaNome)

        ' The header is stored only on the first row, so the other rows keep NomeColuna1_tabela as
        ' Nothing. With an empty list the computed name is discarded, and rows added later do not
        ' receive it unless this method is called again.
        If ListaAtividades.Count > 0 Then
            ListaAtividades(0).DaNomeColuna(RetornaNome)
        End If
    End Sub

#End Region

#Region "Datas"
    Public ReadOnly Property DataUnicaEscolhida As Boolean
        'Retorna True, se for Data Única e false se for Intervalo de Datas
        Get
            ' Only the year field decides the result. A single date counts as chosen when
            ' DataUnica_Ano has a value, even if day and month are blank, and the IntervaloDatas_*
            ' fields are not consulted.
            Return Not Extensions.StringExt.NullOrEmpty(DataUnica_Ano)
        End Get
    End Property
    ''' <summary>
    ''' Date parts are plain strings; nothing in this class parses or range-checks them.
    ''' </summary>
    Public Property DataUnica_Dia As String
    Public Property DataUnica_Mes As String
    Public Property DataUnica_Ano As String

    ''' <summary>
    ''' Only the first two members have explicit values and the rest count on from 1, so A53 = 2
    ''' through A62 = 8, with A61 and A62 placed after A75. Inserting a member in the middle
    ''' renumbers every member after it.
    ''' </summary>
    Public Enum TipoRelatorio As Integer
        QuadroA42_AtividadesApoioUtentes = 0
        QuadroA52_PrestacaoServicos_CustosTotaisExercicioEconomico = 1   '#### NA
        QuadroA53_PrestacaoServicos_CustosTotaisActividadesConcluidas
        QuadroA55_PrestacaoServicos_CustosTotaisActividadesNConcluidas
        QuadroA72_ProducaoPropriaEntidade_CustosTotaisExercicioEconomico    '#### NA
        QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada
        QuadroA75_ProducaoPropriaEntidade_CustosTotaisBensProdutosNconcluidos
        QuadroA61_ProjetosOutrasAtividades_CustosDiretos
        QuadroA62_ProjetosOutrasAtividades_CustosDiretosComImputacao
    End Enum
    Public Property TipoRelatorioAimplementar As TipoRelatorio

    ''' <summary>
    ''' The IntervaloDatas_De_* and IntervaloDatas_A_* triples hold the two ends of the range as
    ''' text. No check is made here that one end comes before the other.
    ''' </summary>
    Public Property IntervaloDatas_De_Dia As String
    Public Property IntervaloDatas_De_Mes As String
    Public Property IntervaloDatas_De_Ano As String
    Public Property IntervaloDatas_A_Dia As String
    Public Property IntervaloDatas_A_Mes As String
    Public Property IntervaloDatas_A_Ano As String

    ''' <summary>
    ''' The constructor sets this to "Euro". It is a label only, and this class converts no amounts.
    ''' </summary>
    Public Property UnidadeMonetaria As String
#End Region

#Region "Atividades"
    ''' <summary>
    ''' Represents one table row. Its cost columns and Total are independent properties: Total is
    ''' not derived from PessoalDocente, PessoalNDocente, Funcionamento, AmortizacoesProvisoes and
    ''' Outros, so the caller keeps them consistent.
    ''' </summary>
    Public Class Atividades

#Region "Atividade"
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Written only through DaNomeColuna and read back through NomeColuna1_tabela. This lets
        ''' Formula set the header, while outside code cannot assign the property directly.
        ''' </summary>
        Private Property NomeColuna_ As String
        Public Sub DaNomeColuna(nome As String)
            NomeColuna_ = nome
        End Sub
        Public Property Nome As String
        Public ReadOnly Property NomeColuna1_tabela As String       'depende do tipo de relatório
            Get
                Return NomeColuna_
            End Get
        End Property

        Public Property MostrarNegrito As Boolean

        Public Property PessoalDocente As Double
        Public Property PessoalNDocente As Double
        Public Property Funcionamento As Double
        Public Property AmortizacoesProvisoes As Double
        Public Property Outros As Double
        Public Property Total As Double

        ''' <summary>
        ''' Describes the imputation unit for this row. NumeroUnidadesImputacao and
        ''' CustoPorUnidadeImputacao are stored as given, with no division done here.
        ''' </summary>
        Public Property UnidadeImputacao As String
        Public Property NumeroUnidadesImputacao As Double
        Public Property CustoPorUnidadeImputacao As Double

#End Region

    End Class
    ''' <summary>
    ''' Copies caller-computed totals into the Total_* properties without summing or checking them.
    ''' CustoPorAl comes before NumAlunos, so SetTotais(100, 50, 30, 20, 0, 200, 40, 5) sets
    ''' Total_CustoPorUnidadeImputacao to 40 and Total_NumeroUnidadesImputacao to 5. The Integer
    ''' NumAlunos is widened into a Double property.
    ''' </summary>
    Public Sub SetTotais(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double, CustoPorAl As Double, NumAlunos As Integer)
        Total_PessoalDocente = PD
        Total_PessoalNDocente = PND
        Total_Funcionamento = Func
        Total_AmortizacoesProvisoes = Amort
        Total_Outros = Outros
        Total_Total = Total
        Total_NumeroUnidadesImputacao = NumAlunos
        Total_CustoPorUnidadeImputacao = CustoPorAl
    End Sub
    Public Property Total_PessoalDocente As Double
    Public Property Total_PessoalNDocente As Double
    Public Property Total_Funcionamento As Double
    Public Property Total_AmortizacoesProvisoes As Double
    Public Property Total_Outros As Double
    Public Property Total_Total As Double
    Public Property Total_NumeroUnidadesImputacao As Double
    Public Property Total_CustoPorUnidadeImputacao As Double


    ''' <summary>
    ''' The constructor creates this list empty. Replacing it with Nothing would make
    ''' Campo1_Nome_Tabela throw a NullReferenceException when it reads Count.
    ''' </summary>
    Public Property ListaAtividades As List(Of Atividades)


#End Region


End Class
End Namespace
