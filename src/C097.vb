' A Telerik report for a cash and deposits breakdown: the constructor builds the designer layout,
' then applies shared settings through Utils. SetToReport binds one Formula object as the data
' source, carrying the header text, signatory names with split day, month and year fields, and
' Descricao/Valor rows.
Partial Public Class C097
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the shared setup acts on components that already
        ' exist.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As C097.Formula)
        ' Each call replaces the previous data source.
        DataSource = item
    End Sub

    Public Class Formula
        Public Property TituloRelatorio As String = "Desagregação de caixa e depósitos"
        Public Property NomeRelatorio As String = "C097"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        ''' <summary>
        ''' Starts as an empty list, so a report with no rows still has a list to bind.
        ''' </summary>
        Public Property Dados As New List(Of Linhas)
        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Class Linhas
            Public Property Descricao As String
            Public Property Valor As Double
        End Class
    End Class
End Class
