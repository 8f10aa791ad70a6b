' A Telerik report whose constructor runs the designer setup and then passes itself to
' Utils.SetDadosComuns. Callers fill a Formula object with header text, signature and date fields,
' carried-over and total debit and credit amounts, and a list of Linhas rows. They then hand it to
' SetToReport, which makes that object the report's data.
Option Strict Off
Partial Public Class C011
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so it receives the report as already built by the
        ' designer.
        Call Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As C011.Formula)
        ' The whole Formula object becomes the single data source.
        Me.DataSource = item
    End Sub

    Public Class Formula

        ''' <summary>
        ''' Dados starts as an empty list rather than Nothing. The other strings start as Nothing
        ''' and every Double starts at zero.
        ''' </summary>
        Public Sub New()
            TituloRelatorio = ""
            NomeRelatorio = "C011"
            MostraDataImpressao = True
            Dados = New List(Of Linhas)
        End Sub

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean
        Public Property Dados As List(Of Linhas)
        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        Public Property TransitaDebito As Double
        Public Property TransitaCredito As Double
        Public Property TotalDebito As Double
        Public Property TotalCredito As Double
        Public Property Total_ReceitasDebito As Double
        Public Property Total_ReceitasCredito As Double
        Public Property Total_CaixaDebito As Double
        Public Property Total_CaixaCredito As Double

        ''' <summary>
        ''' Each entry in Dados is one row.
        ''' </summary>
        Public Class Linhas
            Public Property Data As String
            Public Property Coluna As String
            Public Property NumDoc As String
            Public Property ReceitasDebito As Double
            Public Property ReceitasCredito As Double
            Public Property CaixaDebito As Double
            Public Property CaixaCredito As Double
            Public Property Descricao As String
            Public Property SaldoAnterior As Boolean
        End Class

    End Class

End Class
