' A Telerik report whose data is a single Formula object. The constructor builds the designed
' layout and then passes the report to Utils.SetDadosComuns, and SetToReport binds a filled
' Formula as the data source. Formula holds the title, the report name, signatory names split into
' day, month and year parts, and a list of Linhas rows.
Partial Public Class C075
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designed report items already exist when it is
        ' called.
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(ByVal item As Formula)
        ' Each call replaces the previous data source.
        Me.DataSource = item
    End Sub

    Public Class Formula
        ''' <summary>
        ''' These are defaults, and callers may overwrite them before binding.
        ''' </summary>
        Public Property TituloRelatorio As String = "Contratação administrativa – adjudicações por tipo de procedimento"
        Public Property NomeRelatorio As String = "C075"
        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' Starts as an empty list, so rows can be added without creating it first.
        ''' </summary>
        Public Property Linha As List(Of Linhas) = New List(Of Linhas)

        Public Class Linhas
            Public Property TipoContrato As String
            ''' <summary>
            ''' Counts use the odd suffixes 1 to 13 as Integer, and prices use the even suffixes 2
            ''' to 14 as Double, giving seven of each.
            ''' </summary>
            Public Property NumContratos1 As Integer
            Public Property NumContratos3 As Integer
            Public Property NumContratos5 As Integer
            Public Property NumContratos7 As Integer
            Public Property NumContratos9 As Integer
            Public Property NumContratos11 As Integer
            Public Property NumContratos13 As Integer

            Public Property PrecoContratual2 As Double
            Public Property PrecoContratual4 As Double
            Public Property PrecoContratual6 As Double
            Public Property PrecoContratual8 As Double
            Public Property PrecoContratual10 As Double
            Public Property PrecoContratual12 As Double
            Public Property PrecoContratual14 As Double
        End Class
    End Class

    Public Enum TipoReceitasFundosProprios
        Correntes
        Capital
    End Enum

End Class
