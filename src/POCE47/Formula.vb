' Holds the settings and rows of a budget summary report, whose amounts are stored as text. The
' Total_ properties parse and add up the amounts of each column on every read, so they always
' reflect the current contents of Dados_. Only rows flagged SubTotal are counted.
Namespace POCE47
Public Class Formula
    Public Property TituloRelatorio As String = "Orçamento de estado - Resumo"
    Public Property NomeRelatorio As String = "POCE47"
    ''' <summary>
    ''' The year is captured as text when the object is created and does not change afterwards.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString
    Public Property MostraDataImpressao As Boolean = True


    Public ReadOnly Property Total_RecOrcamInicial As Double
        Get
            ' Only SubTotal rows whose value IsNumeric accepts are summed, so blank or non-numeric
            ' text is skipped and never reaches CDbl. For example, subtotal rows "100" and "abc"
            ' plus a detail row "50" give 100, and an empty list gives 0. The other totals below
            ' use the same rule.
            Return Dados_.Where(Function(x) IsNumeric(x.RecOrcamInicial) And x.SubTotal).Sum(Function(x) CDbl(x.RecOrcamInicial))
        End Get
    End Property
    Public ReadOnly Property Total_RecModificacoes As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.RecModificacoes) And x.SubTotal).Sum(Function(x) CDbl(x.RecModificacoes))
        End Get
    End Property
    Public ReadOnly Property Total_RecOrcamento As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.RecOrcamento) And x.SubTotal).Sum(Function(x) CDbl(x.RecOrcamento))
        End Get
    End Property

    Public ReadOnly Property Total_DespOrcamInicial As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.DespOrcamInicial) And x.SubTotal).Sum(Function(x) CDbl(x.DespOrcamInicial))
        End Get
    End Property
    Public ReadOnly Property Total_DespModificacoes As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.DespModificacoes) And x.SubTotal).Sum(Function(x) CDbl(x.DespModificacoes))
        End Get
    End Property
    Public ReadOnly Property Total_DespOrcamento As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.DespOrcamento) And x.SubTotal).Sum(Function(x) CDbl(x.DespOrcamento))
        End Get
    End Property
    Public ReadOnly Property Total_Diferencas As Double
        Get
            Return Dados_.Where(Function(x) IsNumeric(x.Diferencas) And x.SubTotal).Sum(Function(x) CDbl(x.Diferencas))
        End Get
    End Property

    Public Property UnidadeMonetaria As String = "Euro"

    ''' <summary>
    ''' Nothing is cached, so any change to this list shows up in the next read of a total.
    ''' </summary>
    Public Property Dados_ As New List(Of Dados)

    ''' <summary>
    ''' The amounts are strings so that cells can be blank or non-numeric.
    ''' </summary>
    Public Class Dados
        Public Property FF As String
        Public Property RecOrcamInicial As String
        Public Property RecModificacoes As String
        Public Property RecOrcamento As String
        Public Property Folio As String
        Public Property DespOrcamInicial As String
        Public Property DespModificacoes As String
        Public Property DespOrcamento As String
        Public Property Diferencas As String
        ''' <summary>
        ''' Only rows with this flag set contribute to the Total_ properties.
        ''' </summary>
        Public Property SubTotal As Boolean
    End Class
End Class
End Namespace
