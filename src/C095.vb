' Telerik report that is fed by one Formula object. The Formula holds header values plus a list of
' contract rows, and SetToReport makes that object the report's data source. The constructor first
' builds the designer components and then passes the report to Utils.SetDadosComuns.
Partial Public Class C095
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so it receives the report with its designer-built items
        ' already created.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As C095.Formula)
        ' Each call replaces the previous data source with the given Formula instance.
        Me.DataSource = item
    End Sub

    Public Class Formula
        Public Sub New()
            ' Defaults are set here, so a new Formula already has the report name and currency
            ' unit filled before any caller sets them.
            Me.NomeRelatorio = "C095"
            Me.UnidadeMonetaria = "Euro"
            ' Dados starts as an empty list rather than Nothing, so callers can Add rows straight
            ' away.
            Dados = New List(Of Linhas)()
        End Sub
        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String
        Public Property Dados As List(Of Linhas)

        Public Property Responsavel As String
        Public Property Localidade As String

        Public Property OresponsavelEmDia As String ' a preencher manualmente quando exportado
        Public Property OresponsavelEmMes As String ' a preencher manualmente quando exportado
        Public Property OresponsavelEmAno As String ' a preencher manualmente quando exportado
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String ' a preencher manualmente quando exportado
        Public Property ConselheiroAdministracaoEmMes As String ' a preencher manualmente quando exportado
        Public Property ConselheiroAdministracaoEmAno As String ' a preencher manualmente quando exportado


        ''' <summary>
        ''' One contract per row; dates are plain strings, so nothing here parses, validates or
        ''' formats them.
        ''' </summary>
        Public Class Linhas
            Public Property NumContrato As String
            Public Property CPV As String
            Public Property NIFForn As String
            Public Property NumComp As String
            Public Property DataCelebracao As String

            ''' <summary>
            ''' ValorContrato and PrecoContratual are independent values; no relation between them
            ''' is enforced.
            ''' </summary>
            Public Property ValorContrato As Double
            Public Property PrecoContratual As Double

            Public Property DataConclusaoInicial As String
            Public Property DataConclusaoRevista As String
            Public Property VistoTC_NumRegisto As String
            Public Property VistoTC_Data As String

            Public Property FF As String
            Public Property RubricaDescricao As String
            Public Property DataPrimeiroPagamento As String

            ''' <summary>
            ''' These per-period payment amounts are not checked against each other or against the
            ''' contract values.
            ''' </summary>
            Public Property PagAnoN As Double
            Public Property PagPrevistosFinalAnoN As Double
            Public Property PagAcumuladosAnoN1 As Double
            Public Property PagPrevistosFuturosN1 As Double 'n+1
            Public Property PagPrevistosFuturosN2 As Double 'n+2
            Public Property PagPrevistosFuturosN3 As Double 'n+3
            Public Property PagPrevistosFuturosN4 As Double 'n+4
            Public Property PagPrevistosFuturosSeguintes As Double 'seguintes
        End Class
    End Class
End Class
