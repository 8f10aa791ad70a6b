' Binds a Formula object holding a meeting convocation's header fields, signer dates and agenda
' lines to this report, and fills TextBox5 with the invitation sentence. The constructor runs
' designer setup before Utils.SetDadosComuns.
Partial Public Class C106

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' Formula is the bound data object; Dados starts as an empty list, so agenda lines can be
    ''' added without a null check.
    ''' </summary>
    Public Class Formula
        Public Property TituloRelatorio As String = "Convocatória"
        Public Property NomeRelatorio As String = "C106"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property Dados As New List(Of Linhas)
        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property TipoConvocatoria As String
        Public Property DataReuniao As String
        Public Property Sala As String
        Public Property Texto As String
        Public Property Hora As String
        Public Class Linhas
            Public Property NumeroPonto As String
            Public Property DescricaoPonto As String
        End Class
    End Class

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item

        ' A blank Texto gets a default sentence built from DataReuniao, Hora and Sala; any other
        ' Texto is shown unchanged.
        If String.IsNullOrWhiteSpace(item.Texto) Then
            Dim data As String = item.DataReuniao
            If Not String.IsNullOrEmpty(item.Hora) Then
                data &= ", pelas " & item.Hora & " horas"
            End If
            ' Example: DataReuniao "5 de maio", Hora "10", blank Sala gives "...no dia 5 de maio,
            ' pelas 10 horas, com a seguinte ordem de trabalhos:".
            Me.TextBox5.Value = $"Está convocado para uma reunião a realizar no dia {data}, {If(String.IsNullOrWhiteSpace(item.Sala), "", "na sala " & item.Sala & ", ")}com a seguinte ordem de trabalhos:"
        Else
            Me.TextBox5.Value = item.Texto
        End If


        Me.DataSource = item
    End Sub

End Class
