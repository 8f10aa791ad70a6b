' Builds a report whose data is one Formula object, which holds the title, report name,
' responsible-person and board-member text fields and a list of table rows. The constructor
' initializes the components and passes the instance to Utils.SetDadosComuns, and SetToReport then
' binds a filled Formula as the data source.
Partial Class C075a

    Public Class Formula
        Public Property TituloRelatorio As String = "Contratação administrativa – adjudicações por tipo de procedimento"
        Public Property NomeRelatorio As String = "C075a"
        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' Starts as an empty list, so rows can be added without a null check.
        ''' </summary>
        Public Property Linha As List(Of Linhas) = New List(Of Linhas)

        ''' <summary>
        ''' Each row pairs a contract type with two contract-count and contract-price column pairs.
        ''' </summary>
        Public Class Linhas
            Public Property TipoContrato As String
            Public Property NumContratos1 As Integer
            Public Property PrecoContratual2 As Double
            Public Property NumContratos3 As Integer
            Public Property PrecoContratual4 As Double
        End Class

    End Class

    Public Enum TipoReceitasFundosProprios

        Correntes
        Capital

    End Enum


    Public Sub New()
        InitializeComponent()

        ' This runs after InitializeComponent, so the designer components already exist when Me is
        ' passed on.
        Call Utils.SetDadosComuns(Me)

    End Sub


    Public Sub SetToReport(item As Formula)

        ' The whole Formula becomes the data source.
        Me.DataSource = item
    End Sub

End Class
