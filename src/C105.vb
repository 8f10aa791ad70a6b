' Binds a report to its data model: a Formula object carries header text, signature fields, flags
' and a list of Linhas rows. SetToReport makes that object the report's data source. The
' constructor builds the designer components and applies the common report settings before any
' data is bound.
Imports MilaLia.Core

Partial Public Class C105
    Public Class Formula
        Public Property Ano As String
        Public Property Mes As String
        Public Property TituloRelatorio As String = "Lista de alterações orçamentais"
        Public Property NomeRelatorio As String = "C105"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True

        ''' <summary>
        ''' Starts as an empty list, so a Formula with no rows still binds with a non-null Dados.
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
        Public Property EscondeColAtividade As Boolean = False
        Public Property FonteFinanciamento As String

        Public Class Linhas
            Public Property NumAO As String
            Public Property NumLanc As String
            Public Property Data As String
            Public Property FF As String
            Public Property Atividade As String
            Public Property CEconomica As String
            Public Property TipoAO As String
            Public Property ContaDeb As String
            Public Property contaCred As String
            Public Property Valor As Double
        End Class
    End Class
    ''' <summary>
    ''' InitializeComponent runs first so the designer components exist before the common settings
    ''' are applied to this report.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        'Defenicoes para todos os relatorios
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
        ' Only a True flag changes the layout; with the default False the "group5" column group of
        ' Table1 is left as designed.
        If item.EscondeColAtividade Then
            Utils.HideColumnGroup(Table1, "group5", 5)
        End If
    End Sub
End Class
