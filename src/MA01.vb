' Defines the Telerik report MA01 and the nested Formula object that supplies its data. The
' constructor builds the designer layout and then passes the report to Utils.SetDadosComuns. A
' caller fills a Formula and hands it to SetToReport, which binds it as the report's data source
' and writes the two year dates straight into their text boxes.
Imports MilaLia.Core

Public Class MA01
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' When an instance is the report's DataSource, its public properties are what the report's
    ''' field expressions read.
    ''' </summary>
    Public Class Formula
        Public Property TituloRelatorio As String = ""
        Public Property NomeRelatorio As String = "MA01"
        Public Property Instituicao As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"
        Public Property Capitulo As String
        Public Property Artigo As String
        ''' <summary>
        ''' Starts as an empty list, so a Formula with no rows carries an empty collection rather
        ''' than Nothing.
        ''' </summary>
        Public Property Linha As List(Of Linhas) = New List(Of Linhas)
        Public Class Linhas
            Public Property Descricao As String
            Public Property Conta As String
            ''' <summary>
            ''' Values are held as text, so the report shows whatever string is stored here.
            ''' </summary>
            Public Property ValorN As String
            Public Property ValorN1 As String
            Public Property Negrito As Boolean
            Public Property Sublinhado As Boolean
            Public Property AlinhaDireita As Boolean
        End Class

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
        Public Property OresponsavelEmDia As String ' Fields.OresponsavelEmDia
        Public Property OresponsavelEmMes As String 'Fields.OresponsavelEmMes
        Public Property OresponsavelEmAno As String 'Fields.OresponsavelEmAno
        Public Property ConselheiroAdministracaoEmDia As String ' Fields.ConselheiroAdministracaoEmDia
        Public Property ConselheiroAdministracaoEmMes As String 'Fields.ConselheiroAdministracaoEmMes
        Public Property ConselheiroAdministracaoEmAno As String 'Fields.ConselheiroAdministracaoEmAno


    End Class

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer-created items already exist when the
        ' report is passed on.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Passing Nothing throws at the DataAno read below.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
        ' Copied once at call time, so changing item.DataAno later does not update this text box.
        Me.txtDataAnoN.Value = item.DataAno
        Me.txtDataAnoAnterior.Value = item.DataAnoAnterior
    End Sub

End Class
