Partial Public Class C032

    Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' Replaces the designer's empty ObjectDataSource1; the table binds to LstDados of this
        ' single Formula.
        Me.DataSource = item
    End Sub

    Public Class Formula
        Public Property TituloRelatorio As String = "CERTIDÃO DE RECEITA"
        Public Property NomeRelatorio As String = "C032"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property Valor As String
        Public Property Escola As String
        Public Property Ano As String
        Public Property LstDados As New List(Of Linhas)
        ' The footer's total: the report reads this Formula, not the rows, so Coluna is summed here.
        Public ReadOnly Property TotalColuna As Double
            Get
                Return LstDados.Sum(Function(x) x.Coluna)
            End Get
        End Property
        Public Class Linhas
            Public Property Descricao As String
            ''' <summary>
            ''' The footer total sums this field; Valor is printed as given, never checked against
            ''' it.
            ''' </summary>
            Public Property Coluna As Double
        End Class

    End Class
End Class
