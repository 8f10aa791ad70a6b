' Holds the data behind a Telerik report: a Formula object carries the header and signature fields
' plus a list of rows. SetToReport hands that object to the report as its data source. The
' report's constructor builds its components first and then passes itself to a shared Utils
' routine.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class C082

    Public Class Formula
        ''' <summary>
        ''' Dados starts as an empty list, so callers can add rows straight away without checking
        ''' for Nothing.
        ''' </summary>
        Public Sub New()
            Me.TituloRelatorio = "RECONCILIAÇÃO PARA O BALANÇO DE ABERTURA DE ACORDO COM O SNC-AP"
            Me.NomeRelatorio = "C082"
            Me.MostraDataImpressao = True
            Me.Dados = New List(Of Linhas)
        End Sub

        ''' <summary>
        ''' Each instance is one row of the reconciliation table, with one Double per adjustment
        ''' column, from the prior-framework value through SNCAP.
        ''' </summary>
        Public Class Linhas
            Public Property Rubrica As String
            Public Property ValoresConformeNormativoAnterior As Double
            Public Property Reconhecimento As Double
            Public Property Desreconhecimento As Double
            Public Property CriterioMensuracao As Double
            Public Property ImparidadesReversoes As Double
            Public Property Outros As Double
            Public Property Erros As Double
            Public Property Reclassificacoes As Double
            Public Property SNCAP As Double
            Public Property RubricaNegrito As Boolean
            Public Property NaoMostrarValor As Boolean
        End Class

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property ConselheiroAdministracao As String
        Public Property MostraDataImpressao As Boolean
        ''' <summary>
        ''' The date parts are kept as separate strings, one each for day, month and year.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        Public Property Dados As List(Of Linhas)
    End Class

    Public Sub New()
        InitializeComponent()

        ' This runs after InitializeComponent, so the designer-built items already exist when the
        ' report is passed in.
        Utils.SetDadosComuns(Me)
    End Sub


    ''' <summary>
    ''' The whole Formula object becomes the DataSource, so report bindings can reach both its
    ''' header fields and its Dados rows.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub

End Class
