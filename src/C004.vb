' Holds a Telerik report and the data object it is filled from. The constructor builds the
' designer layout and then applies shared settings through Utils.SetDadosComuns. A caller fills a
' Formula, including its list of Linhas rows, and passes it to SetToReport, which makes that
' object the report's data source.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports InovarMais.Core.Utilitarios

Partial Public Class C004
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()

        'This call is required by the report designer.
        InitializeComponent()
        ' Called after InitializeComponent, so the designer-built report items already exist when
        ' the shared settings are applied.
        Utils.SetDadosComuns(Me)

        'Add any other initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' The single Formula object becomes the data source, so report expressions read its properties
    ''' by name; each call replaces the previous source.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        MyBase.DataSource = item

    End Sub

    ''' <summary>
    ''' Only the title, the name and two Boolean properties have initializers; other strings start
    ''' as Nothing and the Double totals start at 0 until the caller sets them.
    ''' </summary>
    Public Class Formula
        Property TituloRelatorio As String = "Documento do RDF"
        Property NomeRelatorio As String = "C004"

        Property Responsavel As String
        Property Localidade As String
        Property ConselheiroAdministracao As String

        Property MostraDataImpressao As Boolean = True

        Property OresponsavelEmDia As String
        Property OresponsavelEmMes As String
        Property OresponsavelEmAno As String

        Property ConselheiroAdministracaoEmDia As String
        Property ConselheiroAdministracaoEmMes As String
        Property ConselheiroAdministracaoEmAno As String

        ''' <summary> Total sem aplicar o iva </summary>
        Property TotalSemIva As Double
        ''' <summary> somente o iva </summary>
        Property TotalIva As Double
        ''' <summary> Soma do iva com o total sem iva </summary>
        Property TotalComIva As Double

        ''' <summary> 1413 / 2022 </summary>
        Property NumReq As String

        ''' <summary> 1413 / 2022 </summary>
        Property NumComp As String
        ''' <summary> NumMecanografico </summary>
        Property NumCab As String

        Property Fornecedor As String
        Property MostraNumCab As Boolean

        Property MostraContas As Boolean

        Property DataCab As String
        Property DataComp As String
        Property FontesFinanc As String
        Property Observacoes As String
        Property MostraAssinatura As Boolean = True

        Property Classificacao As String
        Property Atividade As String
        Property Folio As String
        Property CentroCustos As String
        Property NumDoc As String
        Property DataRDF As String
        Property Contas As String
        Property DataAutPag As String
        Property DataPag As String
        Property FormaPag As String
        Property NumCheque As String
        Property NumCaixa As String
        Property Setor As String
        Property MostraSetor As Boolean
        ''' <summary>
        ''' Starts as Nothing, so the caller must assign a list, possibly an empty one, before the
        ''' report renders rows.
        ''' </summary>
        Property LinhasReport As List(Of Linhas)

        ''' <summary>
        ''' Quantidade and IvaPerc are strings while both prices are Double, so the caller formats
        ''' quantity and percentage text.
        ''' </summary>
        Public Class Linhas
            Property Quantidade As String
            Property Descricao As String
            Property PrecoUn As Double
            Property IvaPerc As String
            Property PrecoSemIva As Double
        End Class

    End Class

End Class
