' Plain report data holder with no logic: header fields, several with preset defaults, plus a list
' of Linhas rows, each carrying text, a ClEconomica code, three string values and a bold flag.
Namespace POCE10
Public Class Formula
    Public Property TituloRelatorio As String = "7.3 - Fluxos de caixa"
    Public Property NomeRelatorio As String = "POCE10a"
    Public Property Instituicao As String
    Public Property Ano As String
    Public Property UnidadeMonetaria As String = "Euro"
    Public Property Capitulo As String
    Public Property Artigo As String

    ''' <summary>
    ''' Created empty with each instance, so rows can be added without a null check; rows keep the
    ''' order they are added in.
    ''' </summary>
    Public Property Linha As New List(Of Linhas)
    Public Property c1 As String = ""
    Public Property c2 As String = ""
    Public Property c3 As String = ""
    Public Property c4 As String = ""
    Public Property c5 As String = ""
    Public Property c6 As String = ""
    Public Property c7 As String = ""
    Public Property c8 As String = ""
    Public Property c9 As String = ""
    Public Property c10 As String = ""
    Public Property c11 As String = ""

    Public Property Cfunc1 As String = "0"
    Public Property Cfunc2 As String = "2"
    Public Property Cfunc3 As String = "0"
    Public Property Cfunc4 As String = "1"
    Public Property Mes As String = ""
    Public Property Responsavel As String
    Public Property Localidade As String
    Public Property ConselheiroAdministracao As String
    ''' <summary>
    ''' The date is shown unless a caller sets this to False.
    ''' </summary>
    Public Property MostraDataImpressao As Boolean = True

    Public Class Linhas
        Public Property Descricao As String
        Public Property ClEconomica As String
        ''' <summary>
        ''' Values are strings, so any number formatting or arithmetic happens in the code that
        ''' fills or reads them.
        ''' </summary>
        Public Property Valor1 As String
        Public Property Valor2 As String
        Public Property Valor3 As String
        ''' <summary>
        ''' Defaults to False, so a row's description is plain unless set.
        ''' </summary>
        Public Property DescricaoNegrito As Boolean
    End Class

End Class
End Namespace
