' Holds the values for one report, with its name defaulting to POCE42: header text, entity
' location, two signature blocks, free-text remarks and a list of item rows, with no logic of its
' own.
Option Strict On
Option Explicit On

Namespace POCE42
Public Class Formula

    Public Property Data As String

    Public Property TituloRelatorio As String

    Public Property NomeRelatorio As String = "POCE42"

    'Identificação da Entidade
    Public Property IdentificacaoEntidade_EntidadeProprietaria As String
    Public Property IdentificacaoEntidade_Edificio As String
    Public Property IdentificacaoEntidade_Piso As String
    Public Property IdentificacaoEntidade_Sala As String
    Public Property IdentificacaoEntidade_EntidadeAfetataria As String

    'Assinaturas
    Public Property AssinaturaResponsavel_Responsavel As String
    Public Property AssinaturaResponsavel_DataCarimbo As String
    Public Property AssinaturaResponsavelServicoPatrimonio_Nome As String
    Public Property AssinaturaResponsavelServicoPatrimonio_DataCarimbo As String

    Public Property ObservacoesEspeciais As String

    ''' <summary>
    ''' One row of the item list, carrying an inventory number, description, brand, model and
    ''' remarks, all as plain strings.
    ''' </summary>
    Public Class Dados
        Public Property NumInventario As String
        Public Property Designacao As String
        Public Property Marca As String
        Public Property Modelo As String
        Public Property Observacoes As String
    End Class
    ''' <summary>
    ''' Created empty with each instance, so rows can be added without a null check.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

End Class
End Namespace
