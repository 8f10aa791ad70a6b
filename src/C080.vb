' A Telerik report is filled from a single Formula object holding heading text, signer details,
' year dates and a list of table rows with per-row formatting flags. The constructor builds the
' designer items and then passes the report to Utils.SetDadosComuns. SetToReport must be called
' afterwards: it binds the Formula as the DataSource and writes the two year dates straight into
' their text boxes.
Imports Relatorios.Contabilidade.POCE10
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class C080
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Plain data holder whose instance becomes the report's DataSource; the title, name and
    ''' currency start with defaults.
    ''' </summary>
    Public Class Formula


        Public Property TituloRelatorio As String = "Balanço"
        Public Property NomeRelatorio As String = "C080"

        Public Property Instituicao As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"

        Public Property Capitulo As String
        Public Property Artigo As String
        ''' <summary>
        ''' Starts as an empty list, so callers can add rows without a null check.
        ''' </summary>
        Public Property Linha As List(Of Linhas) = New List(Of Linhas)

        ''' <summary>
        ''' Default to an empty string rather than Nothing.
        ''' </summary>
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

        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property ConselheiroAdministracao As String

        Public Property MostraDataImpressao As Boolean = True
        Public Property Dia As String = ""
        Public Property Mes As String = ""

        Public Property DataAnoAnterior As String
        Public Property DataAno As String

        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        ''' <summary>
        ''' One table row with two values kept as strings; Negrito, Sublinhado and AlinhaDireita
        ''' default to False.
        ''' </summary>
        Public Class Linhas

            Public Property Rubricas As String
            Public Property Notas As String
            Public Property ValorN As String
            Public Property ValorN1 As String

            Public Property Negrito As Boolean
            Public Property Sublinhado As Boolean
            Public Property AlinhaDireita As Boolean
        End Class

    End Class

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Passing Nothing throws when DataAno is read, after DataSource has already been cleared.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        DataSource = item
        txtDataAnoN.Value = item.DataAno
        txtDataAnoAnterior.Value = item.DataAnoAnterior
    End Sub

End Class
