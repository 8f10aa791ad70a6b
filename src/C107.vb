' Telerik report filled from a nested Formula object: the constructor builds the designer
' components and then passes the report to Utils.SetDadosComuns, and callers hand a Formula to
' SetToReport, which makes it the data source and writes its Texto into TextBox5.
Partial Public Class C107
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the report it receives already has its designer
        ' components.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
        ' Texto is assigned directly as TextBox5's value rather than read through the data source.
        Me.TextBox5.Value = item.Texto
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Classe que serve de parâmetros ao relatório
    ''' </summary>
    Public Class Formula
        Public Property TituloRelatorio As String = ""
        Public Property NomeRelatorio As String = "C107"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        'Dados
        Public Property Secretario As String
        Public Property Presidente As String
        Public Property DataReuniao As String
        Public Property Texto As String
        ''' <summary>
        ''' No default list is created, so Pessoas stays Nothing until a caller assigns it.
        ''' </summary>
        Public Property Pessoas As List(Of PessoasAssinaturas)
        Public Property NumAta As String
        Public Property VicePresidente As String

        Public Class PessoasAssinaturas
            Public Property Nome As String
            Public Sub New()
            End Sub
            Public Sub New(nome As String)
                Me.Nome = nome
            End Sub
        End Class

    End Class
End Class
