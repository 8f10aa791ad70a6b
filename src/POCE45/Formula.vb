' Defines a report's default title and name together with its rows, each row holding a
' description, bold flag, class and account code.
Namespace POCE45

    Public Class Formula
#Region "Propriedades"
        Public Property TituloRelatorio As String = "Código de Contas"
        Public Property NomeRelatorio As String = "POCE45"


        ''' <summary>
        ''' Each new instance starts with its own empty list, so rows can be added directly.
        ''' </summary>
        Public Property ListaDados As New List(Of Formula.Dados)

#End Region

        Public Class Dados

            Public Property Descricao As String
            Public Property Negrito As Boolean
            Public Property Classe As String
            Public Property CodigoConta As String

        End Class
    End Class
End Namespace
