' Builds a Telerik report whose data is a list of Formula rows, each row holding Double amounts,
' matching Soma amounts, paging numbers and heading defaults. The constructor prepares the
' designer components and common data, binds the list as DataSource, then writes the largest
' NumPag into every row's TotalPag. As Table8 binds each item, its handler reads the same list
' back from DataSource and sets the report footer's visibility from the NumPag and TotalPag match.
' The list instance is shared state: it is changed after binding, and the handler needs DataSource
' to still be that List(Of Formula).
Partial Public Class C060b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Takes the rows that become the report's data. dados must not be Nothing, because dados.Count
    ''' below dereferences it. Each row's NumPag must be filled in before this call: TotalPag is
    ''' worked out once here and is not recomputed if NumPag changes later, and any TotalPag the
    ''' caller set is overwritten.
    ''' </summary>
    Public Sub New(dados As List(Of C060b.Formula))
        InitializeComponent()
        ' Runs after InitializeComponent, so the report it receives already has the sections and
        ' items that InitializeComponent creates.
        Utils.SetDadosComuns(Me)
        ' DataSource holds a reference to this same List, not a copy. The TotalPag values written
        ' below are therefore seen by the report and by Table8_ItemDataBound, which casts
        ' DataSource back to List(Of Formula).
        Me.DataSource = dados

        ' Max throws on an empty sequence, so an empty list gets 0.
        Dim totalPaginas As Double = If(dados.Count > 0, dados.Max(Function(x) x.NumPag), 0)
        ' Every row gets the same page total, so any row can tell whether it is on the last page.
        dados.ForEach(Sub(x) x.TotalPag = totalPaginas)
    End Sub

    ''' <summary>
    ''' Runs once for each item Table8 binds. sender and e are not read, so every call does the same
    ''' work over the whole list. The test checks every row, not the item just bound. While TotalPag
    ''' still holds the constructor's maximum, at least one row matches, so a non-empty list makes
    ''' the footer visible on every call and an empty list leaves it hidden. The = on Double is
    ''' exact, which is enough here because TotalPag was copied from one row's NumPag.
    ''' </summary>
    Private Sub Table8_ItemDataBound(sender As Object, e As EventArgs) Handles Table8.ItemDataBound
        ' CType throws InvalidCastException if DataSource was replaced by another type. If
        ' DataSource is Nothing, the cast yields Nothing and the Any call below throws
        ' ArgumentNullException.
        Dim dados As List(Of Formula) = CType(Me.DataSource, List(Of Formula))
        ' The totals (Table7) sit in the report footer, which the designer hides: show it once the
        ' rows of the last page are bound.
        ReportFooterSection1.Visible = dados.Any(Function(x) x.NumPag = x.TotalPag)
    End Sub

    Partial Public Class Formula

#Region "Propriedades"
        ''' <summary>
        ''' Formula is a plain row type. Each property reads and writes only its own private field,
        ''' with no checks and no link to any other property, so setting one value never changes
        ''' another. ClassifDetalhada starts as Nothing until a value is assigned.
        ''' </summary>
        Dim _ClassifDetalhada As String
        Public Property ClassifDetalhada() As String
            Get
                Return Me._ClassifDetalhada
            End Get
            Set(ByVal Value As String)
                Me._ClassifDetalhada = Value
            End Set
        End Property

        ''' <summary>
        ''' Double fields left unassigned read as 0, so a row that fills only some columns reports
        ''' zero for the rest.
        ''' </summary>
        Dim _DespPorPagarPeriodoAnt As Double
        Public Property DespPorPagarPeriodoAnt() As Double
            Get
                Return Me._DespPorPagarPeriodoAnt
            End Get
            Set(ByVal Value As Double)
                Me._DespPorPagarPeriodoAnt = Value
            End Set
        End Property

        Dim _DotacoesCorrigidas As Double
        Public Property DotacoesCorrigidas() As Double
            Get
                Return Me._DotacoesCorrigidas
            End Get
            Set(ByVal Value As Double)
                Me._DotacoesCorrigidas = Value
            End Set
        End Property

        Dim _Cativos As Double
        Public Property Cativos() As Double
            Get
                Return Me._Cativos
            End Get
            Set(ByVal Value As Double)
                Me._Cativos = Value
            End Set
        End Property

        Dim _Descativos As Double
        Public Property Descativos() As Double
            Get
                Return Me._Descativos
            End Get
            Set(ByVal Value As Double)
                Me._Descativos = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as given. Nothing here derives it from DotacoesCorrigidas, Cativos or
        ''' Descativos, so any relation between those values is the caller's to keep.
        ''' </summary>
        Dim _DotacoesDisp As Double
        Public Property DotacoesDisp() As Double
            Get
                Return Me._DotacoesDisp
            End Get
            Set(ByVal Value As Double)
                Me._DotacoesDisp = Value
            End Set
        End Property

        Dim _Cabimentos As Double
        Public Property Cabimentos() As Double
            Get
                Return Me._Cabimentos
            End Get
            Set(ByVal Value As Double)
                Me._Cabimentos = Value
            End Set
        End Property

        Dim _Compromissos As Double
        Public Property Compromissos() As Double
            Get
                Return Me._Compromissos
            End Get
            Set(ByVal Value As Double)
                Me._Compromissos = Value
            End Set
        End Property

        ''' <summary>
        ''' Obrigacoes and ObrigPorPagar are separate fields; assigning one leaves the other at its
        ''' previous value.
        ''' </summary>
        Dim _Obrigacoes As Double
        Public Property Obrigacoes() As Double
            Get
                Return Me._Obrigacoes
            End Get
            Set(ByVal Value As Double)
                Me._Obrigacoes = Value
            End Set
        End Property

        Dim _DespPagasBrutas As Double
        Public Property DespPagasBrutas() As Double
            Get
                Return Me._DespPagasBrutas
            End Get
            Set(ByVal Value As Double)
                Me._DespPagasBrutas = Value
            End Set
        End Property

        ''' <summary>
        ''' RepEmitidas and RepRecebidas are independent Doubles; the class does not net them
        ''' against DespPagasBrutas or any other amount.
        ''' </summary>
        Dim _RepEmitidas As Double
        Public Property RepEmitidas() As Double
            Get
                Return Me._RepEmitidas
            End Get
            Set(ByVal Value As Double)
                Me._RepEmitidas = Value
            End Set
        End Property

        Dim _RepRecebidas As Double
        Public Property RepRecebidas() As Double
            Get
                Return Me._RepRecebidas
            End Get
            Set(ByVal Value As Double)
                Me._RepRecebidas = Value
            End Set
        End Property

        Dim _DespPagasLiqPanterior As Double
        Public Property DespPagasLiqPanterior() As Double
            Get
                Return Me._DespPagasLiqPanterior
            End Get
            Set(ByVal Value As Double)
                Me._DespPagasLiqPanterior = Value
            End Set
        End Property

        Dim _DespPagasLiqPcorrente As Double
        Public Property DespPagasLiqPcorrente() As Double
            Get
                Return Me._DespPagasLiqPcorrente
            End Get
            Set(ByVal Value As Double)
                Me._DespPagasLiqPcorrente = Value
            End Set
        End Property


        ''' <summary>
        ''' Held apart from DespPagasLiqPanterior and DespPagasLiqPcorrente. The class does not add
        ''' those two, so the total is whatever the caller assigns, and it stays 0 if never set.
        ''' </summary>
        Dim _DespPagasLiqPTotal As Double
        Public Property DespPagasLiqPTotal() As Double
            Get
                Return Me._DespPagasLiqPTotal
            End Get
            Set(ByVal Value As Double)
                Me._DespPagasLiqPTotal = Value
            End Set
        End Property

        Dim _CompTransitar As Double
        Public Property CompTransitar() As Double
            Get
                Return Me._CompTransitar
            End Get
            Set(ByVal Value As Double)
                Me._CompTransitar = Value
            End Set
        End Property

        Dim _ObrigPorPagar As Double
        Public Property ObrigPorPagar() As Double
            Get
                Return Me._ObrigPorPagar
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPorPagar = Value
            End Set
        End Property

        ''' <summary>
        ''' CompAssumidosFutN1 through N4 and CompAssumodosFutPSeguintes form a group of five
        ''' separate columns, none computed from another. Code that refers to the last one by name
        ''' must use the spelling CompAssumodosFutPSeguintes exactly as declared.
        ''' </summary>
        Dim _CompAssumidosFutN1 As Double
        Public Property CompAssumidosFutN1() As Double
            Get
                Return Me._CompAssumidosFutN1
            End Get
            Set(ByVal Value As Double)
                Me._CompAssumidosFutN1 = Value
            End Set
        End Property

        Dim _CompAssumidosFutN2 As Double
        Public Property CompAssumidosFutN2() As Double
            Get
                Return Me._CompAssumidosFutN2
            End Get
            Set(ByVal Value As Double)
                Me._CompAssumidosFutN2 = Value
            End Set
        End Property

        Dim _CompAssumidosFutN3 As Double
        Public Property CompAssumidosFutN3() As Double
            Get
                Return Me._CompAssumidosFutN3
            End Get
            Set(ByVal Value As Double)
                Me._CompAssumidosFutN3 = Value
            End Set
        End Property

        Dim _CompAssumidosFutN4 As Double
        Public Property CompAssumidosFutN4() As Double
            Get
                Return Me._CompAssumidosFutN4
            End Get
            Set(ByVal Value As Double)
                Me._CompAssumidosFutN4 = Value
            End Set
        End Property

        Dim _CompAssumodosFutPSeguintes As Double
        Public Property CompAssumodosFutPSeguintes() As Double
            Get
                Return Me._CompAssumodosFutPSeguintes
            End Get
            Set(ByVal Value As Double)
                Me._CompAssumodosFutPSeguintes = Value
            End Set
        End Property

        ''' <summary>
        ''' ObrigPFuturosN1 through N4 and ObrigPfuturosSeguintes form another group of five
        ''' independent Doubles, set one by one by the caller.
        ''' </summary>
        Dim _ObrigPFuturosN1 As Double
        Public Property ObrigPFuturosN1() As Double
            Get
                Return Me._ObrigPFuturosN1
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPFuturosN1 = Value
            End Set
        End Property

        Dim _ObrigPfuturosN2 As Double
        Public Property ObrigPfuturosN2() As Double
            Get
                Return Me._ObrigPfuturosN2
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPfuturosN2 = Value
            End Set
        End Property

        Dim _ObrigPfuturosN3 As Double
        Public Property ObrigPfuturosN3() As Double
            Get
                Return Me._ObrigPfuturosN3
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPfuturosN3 = Value
            End Set
        End Property

        Dim _ObrigPfuturosN4 As Double
        Public Property ObrigPfuturosN4() As Double
            Get
                Return Me._ObrigPfuturosN4
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPfuturosN4 = Value
            End Set
        End Property

        Dim _ObrigPfuturosSeguintes As Double
        Public Property ObrigPfuturosSeguintes() As Double
            Get
                Return Me._ObrigPfuturosSeguintes
            End Get
            Set(ByVal Value As Double)
                Me._ObrigPfuturosSeguintes = Value
            End Set
        End Property


        ''' <summary>
        ''' Defaults to False. The class only stores this flag and does not act on it.
        ''' </summary>
        Dim _Negrito As Boolean
        Public Property Negrito() As Boolean
            Get
                Return Me._Negrito
            End Get
            Set(ByVal Value As Boolean)
                Me._Negrito = Value
            End Set
        End Property

        ''' <summary>
        ''' The C060b constructor overwrites this for every row with the largest NumPag in the list,
        ''' so any value assigned before the report is built is lost. Table8_ItemDataBound compares
        ''' it with NumPag.
        ''' </summary>
        Dim _TotalPag As Double
        Public Property TotalPag() As Double
            Get
                Return Me._TotalPag
            End Get
            Set(ByVal Value As Double)
                Me._TotalPag = Value
            End Set
        End Property

        ''' <summary>
        ''' A Double, not an integer type. The constructor's Max and the handler's exact comparison
        ''' both use it as a Double, and a row matches only when its NumPag is the largest value in
        ''' the list.
        ''' </summary>
        Dim _NumPag As Double
        Public Property NumPag() As Double
            Get
                Return Me._NumPag
            End Get
            Set(ByVal Value As Double)
                Me._NumPag = Value
            End Set
        End Property


        ''' <summary>
        ''' The Soma properties are stored the same way as the row amounts and are not computed from
        ''' the list here. Each row carries its own copy, and nothing keeps those copies equal
        ''' across rows.
        ''' </summary>
        Dim _SomaDespPorPagarPeriodoAnt As Double
        Public Property SomaDespPorPagarPeriodoAnt() As Double
            Get
                Return Me._SomaDespPorPagarPeriodoAnt
            End Get
            Set(ByVal Value As Double)
                Me._SomaDespPorPagarPeriodoAnt = Value
            End Set
        End Property

        Dim _SomaDotacoesCorrigidas As Double
        Public Property SomaDotacoesCorrigidas() As Double
            Get
                Return Me._SomaDotacoesCorrigidas
            End Get
            Set(ByVal Value As Double)
                Me._SomaDotacoesCorrigidas = Value
            End Set
        End Property

        Dim _SomaCativos As Double
        Public Property SomaCativos() As Double
            Get
                Return Me._SomaCativos
            End Get
            Set(ByVal Value As Double)
                Me._SomaCativos = Value
            End Set
        End Property

        Dim _SomaDescativos As Double
        Public Property SomaDescativos() As Double
            Get
                Return Me._SomaDescativos
            End Get
            Set(ByVal Value As Double)
                Me._SomaDescativos = Value
            End Set
        End Property

        Dim _SomaDotacoesDisp As Double
        Public Property SomaDotacoesDisp() As Double
            Get
                Return Me._SomaDotacoesDisp
            End Get
            Set(ByVal Value As Double)
                Me._SomaDotacoesDisp = Value
            End Set
        End Property

        Dim _SomaCabimentos As Double
        Public Property SomaCabimentos() As Double
            Get
                Return Me._SomaCabimentos
            End Get
            Set(ByVal Value As Double)
                Me._SomaCabimentos = Value
            End Set
        End Property

        Dim _SomaCompromissos As Double
        Public Property SomaCompromissos() As Double
            Get
                Return Me._SomaCompromissos
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompromissos = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Soma fields, this stays 0 unless the caller assigns it, however many rows
        ''' have a non-zero Obrigacoes.
        ''' </summary>
        Dim _SomaObrigacoes As Double
        Public Property SomaObrigacoes() As Double
            Get
                Return Me._SomaObrigacoes
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigacoes = Value
            End Set
        End Property

        Dim _SomaDespPagasBrutas As Double
        Public Property SomaDespPagasBrutas() As Double
            Get
                Return Me._SomaDespPagasBrutas
            End Get
            Set(ByVal Value As Double)
                Me._SomaDespPagasBrutas = Value
            End Set
        End Property

        Dim _SomaRepEmitidas As Double
        Public Property SomaRepEmitidas() As Double
            Get
                Return Me._SomaRepEmitidas
            End Get
            Set(ByVal Value As Double)
                Me._SomaRepEmitidas = Value
            End Set
        End Property

        Dim _SomaRepRecebidas As Double
        Public Property SomaRepRecebidas() As Double
            Get
                Return Me._SomaRepRecebidas
            End Get
            Set(ByVal Value As Double)
                Me._SomaRepRecebidas = Value
            End Set
        End Property

        Dim _SomaDespPagasLiqPanterior As Double
        Public Property SomaDespPagasLiqPanterior() As Double
            Get
                Return Me._SomaDespPagasLiqPanterior
            End Get
            Set(ByVal Value As Double)
                Me._SomaDespPagasLiqPanterior = Value
            End Set
        End Property

        Dim _SomaDespPagasLiqPcorrente As Double
        Public Property SomaDespPagasLiqPcorrente() As Double
            Get
                Return Me._SomaDespPagasLiqPcorrente
            End Get
            Set(ByVal Value As Double)
                Me._SomaDespPagasLiqPcorrente = Value
            End Set
        End Property


        ''' <summary>
        ''' Not derived from SomaDespPagasLiqPanterior or SomaDespPagasLiqPcorrente; all three are
        ''' stored separately.
        ''' </summary>
        Dim _SomaDespPagasLiqPTotal As Double
        Public Property SomaDespPagasLiqPTotal() As Double
            Get
                Return Me._SomaDespPagasLiqPTotal
            End Get
            Set(ByVal Value As Double)
                Me._SomaDespPagasLiqPTotal = Value
            End Set
        End Property

        Dim _SomaCompTransitar As Double
        Public Property SomaCompTransitar() As Double
            Get
                Return Me._SomaCompTransitar
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompTransitar = Value
            End Set
        End Property

        Dim _SomaObrigPorPagar As Double
        Public Property SomaObrigPorPagar() As Double
            Get
                Return Me._SomaObrigPorPagar
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPorPagar = Value
            End Set
        End Property

        Dim _SomaCompAssumidosFutN1 As Double
        Public Property SomaCompAssumidosFutN1() As Double
            Get
                Return Me._SomaCompAssumidosFutN1
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompAssumidosFutN1 = Value
            End Set
        End Property

        Dim _SomaCompAssumidosFutN2 As Double
        Public Property SomaCompAssumidosFutN2() As Double
            Get
                Return Me._SomaCompAssumidosFutN2
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompAssumidosFutN2 = Value
            End Set
        End Property

        Dim _SomaCompAssumidosFutN3 As Double
        Public Property SomaCompAssumidosFutN3() As Double
            Get
                Return Me._SomaCompAssumidosFutN3
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompAssumidosFutN3 = Value
            End Set
        End Property

        Dim _SomaCompAssumidosFutN4 As Double
        Public Property SomaCompAssumidosFutN4() As Double
            Get
                Return Me._SomaCompAssumidosFutN4
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompAssumidosFutN4 = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same CompAssumodos spelling as the row property it pairs with by name, so code
        ''' that refers to it by name must match it exactly.
        ''' </summary>
        Dim _SomaCompAssumodosFutPSeguintes As Double
        Public Property SomaCompAssumodosFutPSeguintes() As Double
            Get
                Return Me._SomaCompAssumodosFutPSeguintes
            End Get
            Set(ByVal Value As Double)
                Me._SomaCompAssumodosFutPSeguintes = Value
            End Set
        End Property

        Dim _SomaObrigPFuturosN1 As Double
        Public Property SomaObrigPFuturosN1() As Double
            Get
                Return Me._SomaObrigPFuturosN1
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPFuturosN1 = Value
            End Set
        End Property

        Dim _SomaObrigPfuturosN2 As Double
        Public Property SomaObrigPfuturosN2() As Double
            Get
                Return Me._SomaObrigPfuturosN2
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPfuturosN2 = Value
            End Set
        End Property

        Dim _SomaObrigPfuturosN3 As Double
        Public Property SomaObrigPfuturosN3() As Double
            Get
                Return Me._SomaObrigPfuturosN3
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPfuturosN3 = Value
            End Set
        End Property

        Dim _SomaObrigPfuturosN4 As Double
        Public Property SomaObrigPfuturosN4() As Double
            Get
                Return Me._SomaObrigPfuturosN4
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPfuturosN4 = Value
            End Set
        End Property

        ''' <summary>
        ''' The last Soma field. Like the rest, it is plain storage with a default of 0.
        ''' </summary>
        Dim _SomaObrigPfuturosSeguintes As Double
        Public Property SomaObrigPfuturosSeguintes() As Double
            Get
                Return Me._SomaObrigPfuturosSeguintes
            End Get
            Set(ByVal Value As Double)
                Me._SomaObrigPfuturosSeguintes = Value
            End Set
        End Property

        ''' <summary>
        ''' Set from this initializer each time a Formula is created, so every row holds its own
        ''' copy of the default title. Changing it on one row does not change it on the others.
        ''' </summary>
        Dim _TituloRelatorio As String = "Demonstração execução orçamental - Despesa"
        Public Property TituloRelatorio() As String
            Get
                Return Me._TituloRelatorio
            End Get
            Set(ByVal Value As String)
                Me._TituloRelatorio = Value
            End Set
        End Property

        ''' <summary>
        ''' The default equals the report class name. Like the title, it is kept per row and can be
        ''' reassigned row by row.
        ''' </summary>
        Dim _NomeRelatorio As String = "C060b"
        Public Property NomeRelatorio() As String
            Get
                Return Me._NomeRelatorio
            End Get
            Set(ByVal Value As String)
                Me._NomeRelatorio = Value
            End Set
        End Property

        ''' <summary>
        ''' A string default applied at construction. It stays in place until the caller assigns
        ''' another value.
        ''' </summary>
        Dim _FonteFinanciamento As String = "1"
        Public Property FonteFinanciamento() As String
            Get
                Return Me._FonteFinanciamento
            End Get
            Set(ByVal Value As String)
                Me._FonteFinanciamento = Value
            End Set
        End Property


        ''' <summary>
        ''' A second string default, also set per instance at construction and replaced only by an
        ''' explicit assignment.
        ''' </summary>
        Dim _ActividadeEconomica As String = "2"
        Public Property ActividadeEconomica() As String
            Get
                Return Me._ActividadeEconomica
            End Get
            Set(ByVal Value As String)
                Me._ActividadeEconomica = Value
            End Set
        End Property

        ''' <summary>
        ''' Evaluated once per Formula, when the object is constructed, from the machine's local
        ''' clock. It holds the year the row was created, not the year the report is rendered, so
        ''' rows built on either side of a year change would carry different years.
        ''' </summary>
        Dim _Ano As String = DateTime.Now.Year.ToString
        Public Property Ano() As String
            Get
                Return Me._Ano
            End Get
            Set(ByVal Value As String)
                Me._Ano = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to True, unlike Negrito, which defaults to False. Callers therefore need to set
        ''' it explicitly only to turn it off.
        ''' </summary>
        Dim _MostraDataImpressao As Boolean = True
        Public Property MostraDataImpressao() As Boolean
            Get
                Return Me._MostraDataImpressao
            End Get
            Set(ByVal Value As Boolean)
                Me._MostraDataImpressao = Value
            End Set
        End Property

        ' assinaturas

#End Region

    End Class


End Class
