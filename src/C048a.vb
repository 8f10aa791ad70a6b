' Builds the object from its designer setup, then passes itself to Utils.SetDadosComuns.
' SetToReport binds a Formula as the DataSource. Formula carries header values, some with
' defaults, plus a Dados list of Linhas rows, each holding amounts and two display flags.
Partial Public Class C048a


    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
        ' Called after InitializeComponent, so it receives the instance with the designer setup
        ' already applied.
        Call Utils.SetDadosComuns(Me)
        'Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub
    Public Class Formula

        Public Property TituloRelatorio As String = "Mapa Anexo Balancete"
        Public Property NomeRelatorio As String = "C048a"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property FF As String
        Public Property Folio As String
        Public Property Atividade As String
        ''' <summary>
        ''' Starts as an empty list, so Dados is not Nothing unless a caller replaces it.
        ''' </summary>
        Public Property Dados As New List(Of Linhas)

        Public Class Linhas
            Public Property ClEconomica As String
            Public Property OrcCorrigido As Double
            Public Property ReqAcumulado As Double
            Public Property DispAcumulado As Double
            Public Property Saldo As Double
            Public Property Negrito As Boolean
            Public Property SubTotal As Boolean

        End Class
    End Class

End Class
