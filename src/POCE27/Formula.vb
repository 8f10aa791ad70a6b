' Holds the values for one report: fixed heading text set when the object is built, names and date
' parts for two signers, and a list of Dados rows. The class only stores values through public
' properties and computes nothing.
Imports System.Math
Imports System.Windows.Forms

Namespace POCE27

    Public Class Formula
        Public Sub New()
            ' Starting with an empty list lets rows be added at once, but a later assignment can
            ' still replace the list or set it to Nothing.
            ListaDados = New List(Of Dados)
            ' The year is read from the system clock only here, so an object built just before a
            ' year change keeps the earlier year.
            Ano = Date.Now.Year.ToString
            TituloRelatorio = "8.3.2 - Contratação administrativa"
            NomeRelatorio = "POCE27"
            UnidadeMonetaria = "Euro"
        End Sub
        Public Property Ano As String
        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property UnidadeMonetaria As String

        Public Property Responsavel As String
        ''' <summary>
        ''' Day, month and year are three separate strings with no check that they form a valid
        ''' date; the second signer uses the same split.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property ListaDados As List(Of Dados)

        ''' <summary>
        ''' Each row pairs one TipoContrato with a count and a value for each of seven procedures.
        ''' Counts are Double like the values, so fractional counts are not rejected.
        ''' </summary>
        Public Class Dados
            Public Property TipoContrato As String
            Public Property ConcursoPublico_NumeroDosContratos As Double
            Public Property ConcursoPublico_Valor As Double
            Public Property ConcursoLimitadoComPreviaQualif_NumeroDosContratos As Double
            Public Property ConcursoLimitadoComPreviaQualif_Valor As Double
            Public Property ConcursoLimitadoComApresentacaoCandidatura_NumeroDosContratos As Double
            Public Property ConcursoLimitadoComApresentacaoCandidatura_Valor As Double
            Public Property ConcursoLimitadoSemApresentacaoCandidatura_NumeroDosContratos As Double
            Public Property ConcursoLimitadoSemApresentacaoCandidatura_Valor As Double
            Public Property PorNegociacaoComPublicacaoPreviaAnuncio_NumeroDosContratos As Double
            Public Property PorNegociacaoComPublicacaoPreviaAnuncio_Valor As Double
            Public Property PorNegociacaoSemPublicacaoPreviaAnuncio_NumeroDosContratos As Double
            Public Property PorNegociacaoSemPublicacaoPreviaAnuncio_Valor As Double
            Public Property AjusteDireto_NumeroDosContratos As Double
            Public Property AjusteDireto_Valor As Double
        End Class


    End Class

End Namespace
