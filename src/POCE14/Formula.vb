' Holds the settings and figures for one cost report, where TipoRelatorioAimplementar picks which
' table is produced. NotaExplicativa, Titulo, Quadro, Campo1_Nome_Tabela and RelatorioA71Escolhido
' all derive their text or flag from that one value on each read. Callers fill the three row lists
' and push the column totals through SetTotaisCC, SetTotaisCD and SetTotaisCI. Nothing in this
' class sums the lists, so the totals are only as consistent as the caller makes them. The date
' filter is either a single date or a range, and DataUnicaEscolhida tells them apart.
Imports InovarMais.Core.Extensions

Namespace POCE14

	Public Class Formula

		''' <summary>
		''' Sets defaults before any caller data arrives. Ano becomes the current calendar year as
		''' text, and the monetary unit starts as "Euro". The three lists start empty rather than
		''' Nothing, so rows can be added straight away. TipoRelatorioAimplementar is not set here,
		''' so it keeps the enum default of 0, which is QuadroA21.
		''' </summary>
		Public Sub New()
			Me.NomeRelatorio = "POCE14"
			Me.Ano = DateTime.Now.Year.ToString
			Me.UnidadeMonetaria = "Euro"
			Me.ListaCustosComuns = New List(Of CustosComuns)
			Me.ListaCustosDiretos = New List(Of CustosDiretos)
			Me.ListaCustosIndiretos = New List(Of CustosIndiretos)
		End Sub

		Public Property NomeRelatorio As String
		Public Property Ano As String

		''' <summary>
		''' Each If is independent rather than ElseIf. The tests compare against distinct enum
		''' members, so at most one branch runs. All six members have a branch. The result is
		''' Nothing only if the property holds a value outside the enum, for example an integer cast
		''' to TipoRelatorio.
		''' </summary>
		Public ReadOnly Property NotaExplicativa As String
			Get
				Dim nota As String = Nothing

				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA21_Ensino_custosDiretosComunsIndiretos Then
					' Parts joined with vbNewLine become separate lines. Parts joined with a plain
					' & continue the same line, as in the two sentences of item b.
					nota = "Notas explicativas:" & vbNewLine &
							 "a) Os custos comuns referem-se a custos totalmente identificados com a atividade ensino, mas comuns a vários cursos, turmas ou disciplinas." & vbNewLine &
							 "Estes cursos serão posteriormente repartidos, obtendo-se o quadro A22. Deve ser explicado o critério de repartição pelas diferentes atividades de ensino." & vbNewLine &
							 "b) Os custos indiretos de atividades ou centros de custos auxiliares de apoio referem-se aos custos do quadro A12 imputados à função ensino. " &
								"Deve ser explicado o critério de repartição pelas diferentes atividades de ensino."
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosDiretosIndiretosImputacaoPorAluno Then
					nota = "Notas explicativas:" & vbNewLine &
								 "- Este quadro inclui todos os custos acumulados das atividades de ensino concluídas neste exercício económico."
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA41_AtividadesApoioUtentes Then
					nota = "Notas explicativas: " & vbNewLine &
								 "a) Neste quadro incluem-se os custos totalmente identificados com atividades de apoio aos utentes, utilizadas e comparticipadas direta ou indiretamente pelos mesmos, tais como:" & vbNewLine &
								 " Cantinas e bares;" & vbNewLine &
								 "Residências;" & vbNewLine &
								 "Pavilhões desportivos;" & vbNewLine &
								 "Serviço de reprografia;" & vbNewLine &
								 "..." & vbNewLine &
								 "b) Os custos indiretos de atividades ou centros de custos auxiliares de apoio referem-se aos custos do quadro A12 imputados a estas atividades. " &
								 "Deve ser explicado o critério de repartição pelas diferentes atividades de investigação."
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA51_PrestacaoServicos Then
					nota = "Notas explicativas: " & vbNewLine &
								 "a) Neste quadro incluem-se os custos totalmente identificados com atividades de serviços ao exterior cujos custos são suportados por esses clientes, " &
								 "considerando-se assim como atividades económicas, com características das atividades das empresas privadas (regra geral com faturação, " &
								 "lucro e liquidação de IVA). São exemplos de atividades a incluir neste mapa:" & vbNewLine &
								 " Trabalho especializado realizado a pedido de uma empresa ou outra entidade;" & vbNewLine &
								 "Aluguer de espaços;" & vbNewLine &
								 "Exploração de restaurantes ou bares, com venda a preço de mercado;" & vbNewLine &
								 "..." & vbNewLine &
								 "b) Os custos referem-se aos custos totalmente identificados com estas atividades (por exemplo um gabinete de apoio a projetos). Estes custos " &
								  "serão posteriormente repartidos, obtendo-se o quadro A52. Deve ser explicado o critério de repartição pelas diferentes atividades de investigação." & vbNewLine &
								 "c) Os custos indiretos de atividades ou centros de custos auxiliares de apoio referem-se aos custos do quadro A12 imputados a estas atividades. " &
								"Deve ser explicado o critério de repartição utilizado."
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA71_ProducaoPropriaEntidade Then
					nota = "Notas explicativas: " & vbNewLine &
								 "a) Neste quadro incluem-se os custos totalmente identificados com a produção de bens inventariáveis para a própria entidade." & vbNewLine &
								 " Trabalho especializado realizado a pedido de uma empresa ou outra entidade;" & vbNewLine &
								 "b) Os custos comuns referem-se a custos totalmente identificados com esta atividade (por exemplo um gabinete de apoio a projetos de construção). " &
								 "Estes custos serão posteriormente repartidos, obtendo-se o quadro A72. Dever ser explicado o critério de repartição pelas diferentes atividades" &
								 " de investigação. " & vbNewLine &
								 "c) Os custos indiretos de atividades ou centros de custos auxiliares de apoio referem-se aos custos do quadro A12, imputados  a estas atividades. " &
								 "Deve ser explicado o critério de repartição utilizado."
				End If
				' A12 returns an empty string, not Nothing, so a caller that tests for Nothing
				' sees a note here, even though it has no text.
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA12_AtividadesPrincipalEnsinoCcustosIndiretos Then
					nota = ""
				End If
				Return nota
			End Get
		End Property

		''' <summary>
		''' Uses the same selection pattern as NotaExplicativa. Each enum member maps to exactly one
		''' title, and any unknown value returns Nothing.
		''' </summary>
		Public ReadOnly Property Titulo As String
			Get
				Dim ti As String = Nothing

				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA21_Ensino_custosDiretosComunsIndiretos Then
					ti = "Ensino - Custos diretos"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosDiretosIndiretosImputacaoPorAluno Then
					ti = "Ensino (custos diretos e indiretos com imputação de custos p/aluno)"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA41_AtividadesApoioUtentes Then
					ti = "Atividades de apoio aos utentes - Custos diretos"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA51_PrestacaoServicos Then
					ti = "Prestação de serviços - Custos diretos"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA71_ProducaoPropriaEntidade Then
					ti = "Produção própria da entidade - Custos diretos"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA12_AtividadesPrincipalEnsinoCcustosIndiretos Then
					ti = "Atividades Principal Ensino - custos indiretos"
				End If
				Return ti

			End Get
		End Property
		''' <summary>
		''' The label is the table code taken from the enum member's name prefix, for example
		''' QuadroA51_PrestacaoServicos gives "Quadro A51".
		''' </summary>
		Public ReadOnly Property Quadro As String
			Get
				Dim q As String = Nothing

				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA21_Ensino_custosDiretosComunsIndiretos Then
					q = "Quadro A21"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA23_Ensino_custosDiretosIndiretosImputacaoPorAluno Then
					q = "Quadro A23"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA41_AtividadesApoioUtentes Then
					q = "Quadro A41"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA51_PrestacaoServicos Then
					q = "Quadro A51"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA71_ProducaoPropriaEntidade Then
					q = "Quadro A71"
				End If
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA12_AtividadesPrincipalEnsinoCcustosIndiretos Then
					q = "Quadro A12"
				End If
				Return q
			End Get
		End Property
		''' <summary>
		''' Only A41 and A51 get a heading for the first column. The other four report types return
		''' Nothing, so any caller using this as a column header must cope with Nothing.
		''' </summary>
		Public Function Campo1_Nome_Tabela() As String
			Dim nome As String = Nothing
			If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA41_AtividadesApoioUtentes Then
				nome = "Atividade"
			End If
			If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA51_PrestacaoServicos Then
				nome = "Atividade"
			End If
			Return nome
		End Function
		''' <summary>
		''' If yields 0 or 1, CInt keeps it an Integer, and the return converts it to Boolean: 0
		''' becomes False and 1 becomes True. Only the year is tested. An entered year with an empty
		''' day and month still counts as a single date, and a missing year means the range fields
		''' apply.
		''' </summary>
		Public ReadOnly Property DataUnicaEscolhida As Boolean
			Get
				Return CInt(If(Me.DataUnica_Ano.NullOrEmpty, 0, 1))
			End Get
		End Property
		''' <summary>
		''' True only for QuadroA71_ProducaoPropriaEntidade. Every other value, including values
		''' outside the enum, gives False.
		''' </summary>
		Public ReadOnly Property RelatorioA71Escolhido As Boolean
			Get
				If Me.TipoRelatorioAimplementar = TipoRelatorio.QuadroA71_ProducaoPropriaEntidade Then Return True
				Return False
			End Get
		End Property
		''' <summary>
		''' Drives every derived text property above. Changing it after construction changes their
		''' results on the next read.
		''' </summary>
		Public Property TipoRelatorioAimplementar As TipoRelatorio

		''' <summary>
		''' Date parts are kept as separate strings, and nothing here checks or parses them.
		''' </summary>
		Public Property DataUnica_Dia As String
		Public Property DataUnica_Mes As String
		Public Property DataUnica_Ano As String

		Public Property IntervaloDatas_De_Dia As String
		Public Property IntervaloDatas_De_Mes As String
		Public Property IntervaloDatas_De_Ano As String
		Public Property IntervaloDatas_A_Dia As String
		Public Property IntervaloDatas_A_Mes As String
		Public Property IntervaloDatas_A_Ano As String

		Public Property UnidadeMonetaria As String

		''' <summary>
		''' Members take the values 0 to 5 in declaration order, so QuadroA12 is 5 even though it is
		''' listed last. Reordering members changes the default report type and the meaning of any
		''' stored integer value.
		''' </summary>
		Public Enum TipoRelatorio
			QuadroA21_Ensino_custosDiretosComunsIndiretos
			QuadroA23_Ensino_custosDiretosIndiretosImputacaoPorAluno
			QuadroA41_AtividadesApoioUtentes
			QuadroA51_PrestacaoServicos
			QuadroA71_ProducaoPropriaEntidade
			QuadroA12_AtividadesPrincipalEnsinoCcustosIndiretos
		End Enum


		''' <summary>
		''' CustosComuns, CustosDiretos and CustosIndiretos have identical members but are distinct
		''' types. A row cannot be placed in another list without copying its fields. Total is
		''' stored as given and is not computed from the other five columns. MostrarNegrito is a
		''' per-row flag carried with the data.
		''' </summary>
		Public Class CustosComuns
			Public Property MostrarNegrito As Boolean
			Public Property Nome As String
			Public Property PessoalDocente As Double
			Public Property PessoalNDocente As Double
			Public Property Funcionamento As Double
			Public Property AmortizacoesProvisoes As Double
			Public Property Outros As Double
			Public Property Total As Double
		End Class

		Public Class CustosDiretos
			Public Property MostrarNegrito As Boolean
			Public Property Nome As String
			Public Property PessoalDocente As Double
			Public Property PessoalNDocente As Double
			Public Property Funcionamento As Double
			Public Property AmortizacoesProvisoes As Double
			Public Property Outros As Double
			Public Property Total As Double
		End Class

		Public Class CustosIndiretos
			Public Property MostrarNegrito As Boolean
			Public Property Nome As String
			Public Property PessoalDocente As Double
			Public Property PessoalNDocente As Double
			Public Property Funcionamento As Double
			Public Property AmortizacoesProvisoes As Double
			Public Property Outros As Double
			Public Property Total As Double
		End Class

		''' <summary>
		''' These lists have public setters, so a caller can replace them, including with Nothing,
		''' after the constructor has initialised them.
		''' </summary>
		Public Property ListaCustosComuns As List(Of CustosComuns)
		Public Property ListaCustosDiretos As List(Of CustosDiretos)
		Public Property ListaCustosIndiretos As List(Of CustosIndiretos)

		''' <summary>
		''' Each group of six totals, with the CC, CD or CI suffix, is written by the matching
		''' SetTotais method or by its own public setter. Nothing here ties a group to the contents
		''' of the corresponding list.
		''' </summary>
		Public Property TotalPessoalDocenteCC As Double
		Public Property TotalPessoalNDocenteCC As Double
		Public Property TotalFuncionamentoCC As Double
		Public Property TotalAmortizacoesProvisoesCC As Double
		Public Property TotalOutrosCC As Double
		Public Property TotalTotalCC As Double

		Public Property TotalPessoalDocenteCD As Double
		Public Property TotalPessoalNDocenteCD As Double
		Public Property TotalFuncionamentoCD As Double
		Public Property TotalAmortizacoesProvisoesCD As Double
		Public Property TotalOutrosCD As Double
		Public Property TotalTotalCD As Double

		Public Property TotalPessoalDocenteCI As Double
		Public Property TotalPessoalNDocenteCI As Double
		Public Property TotalFuncionamentoCI As Double
		Public Property TotalAmortizacoesProvisoesCI As Double
		Public Property TotalOutrosCI As Double
		Public Property TotalTotalCI As Double

		''' <summary>
		''' Arguments are positional and all Double, so swapping two of them still compiles and
		''' silently stores figures in the wrong columns. Total is stored as passed and is not
		''' checked. For example, SetTotaisCC(10, 5, 3, 2, 0, 25) keeps 25, although the first five
		''' add to 20.
		''' </summary>
		Sub SetTotaisCC(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double)
			Me.TotalPessoalDocenteCC = PD
			Me.TotalPessoalNDocenteCC = PND
			Me.TotalFuncionamentoCC = Func
			Me.TotalAmortizacoesProvisoesCC = Amort
			Me.TotalOutrosCC = Outros
			Me.TotalTotalCC = Total
		End Sub

		''' <summary>
		''' Same positional mapping as SetTotaisCC, writing the CD group of six totals.
		''' </summary>
		Sub SetTotaisCD(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double)
			Me.TotalPessoalDocenteCD = PD
			Me.TotalPessoalNDocenteCD = PND
			Me.TotalFuncionamentoCD = Func
			Me.TotalAmortizacoesProvisoesCD = Amort
			Me.TotalOutrosCD = Outros
			Me.TotalTotalCD = Total
		End Sub

		''' <summary>
		''' Same positional mapping again, writing the CI group. Each call overwrites all six values
		''' of that group at once.
		''' </summary>
		Sub SetTotaisCI(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double)
			Me.TotalPessoalDocenteCI = PD
			Me.TotalPessoalNDocenteCI = PND
			Me.TotalFuncionamentoCI = Func
			Me.TotalAmortizacoesProvisoesCI = Amort
			Me.TotalOutrosCI = Outros
			Me.TotalTotalCI = Total
		End Sub

	End Class

End Namespace
