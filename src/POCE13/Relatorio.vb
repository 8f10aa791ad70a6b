' Defines a Telerik report and the flat object it binds to for a cost table that spreads support
' costs over six activity rows and six cost columns. A caller creates a Formula, fills its
' per-activity values and date-range strings, then passes it to SetToReport. The report reads
' every field through property names. Column totals are computed on demand from the stored
' activity values, so they always reflect the latest assignments.
Namespace POCE13
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Friend WithEvents exposes these text boxes to other code in the assembly and lets Handles
    ''' clauses attach to their events; the designer partial is expected to create them.
    ''' </summary>
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox350 As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Public Sub New()
        Me.InitializeComponent()

        ' Called only after InitializeComponent, so the shared setup receives a report whose
        ' designer-built items already exist.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Binding the whole Formula as DataSource lets report expressions resolve each field by
    ''' property name, including the read-only totals, which are evaluated when the report reads
    ''' them.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        Me.DataSource = item


    End Sub


End Class

Public Class Formula

    ''' <summary>
    ''' Fills the title, name, currency and year so a freshly created instance already renders a
    ''' header. The date-range strings stay Nothing until the caller sets them.
    ''' </summary>
    Public Sub New()
        TituloRelatorio = "QUADRO A12 - Repartição pelas actividades finais dos custos directos de actividades internas de apoio"
        NomeRelatorio = "POCE13"
        UnidadeMonetaria = "Euro"
        ' Stored as text, not a number, so it can be printed directly; callers may overwrite it
        ' for another year.
        Ano = DateTime.Now.Year.ToString()
    End Sub

    Public Property TituloRelatorio As String
    Public Property NomeRelatorio As String
    Public Property IntervaloDatas_De_Dia As String
    Public Property IntervaloDatas_De_Mes As String
    Public Property IntervaloDatas_De_Ano As String
    Public Property IntervaloDatas_A_Dia As String
    Public Property IntervaloDatas_A_Mes As String
    Public Property IntervaloDatas_A_Ano As String
    Public Property UnidadeMonetaria As String
    ''' <summary>
    ''' Sums one cost column over all six activities. Unset Double properties are 0, so missing rows
    ''' add nothing: Ensino 100 and Investigacao 50 with the rest unset gives 150.
    ''' </summary>
    Public ReadOnly Property Total_PessoalDocente As Double
        Get
            Return Ensino_PessoalDocente + Investigacao_PessoalDocente + ComunidadeInterna_PessoalDocente + ComunidadeExterna_PessoalDocente + OutrasActividades_PessoalDocente + Outras_PessoalDocente

        End Get
    End Property
    Public ReadOnly Property Total_PessoalNDocente As Double
        Get
            Return ComunidadeExterna_PessoalNDocente + ComunidadeInterna_PessoalNDocente + Ensino_PessoalNDocente + Investigacao_PessoalNDocente + Outras_PessoalNDocente + OutrasActividades_PessoalNDocente
        End Get
    End Property
    Public ReadOnly Property Total_Funcionamento As Double
        Get
            Return ComunidadeExterna_Funcionamento + ComunidadeInterna_Funcionamento + Ensino_Funcionamento + Investigacao_Funcionamento + Outras_Funcionamento + OutrasActividades_Funcionamento
        End Get
    End Property
    Public ReadOnly Property Total_AmortizacoesProvisoes As Double
        Get
            Return ComunidadeExterna_AmortizacoesProvisoes + ComunidadeInterna_AmortizacoesProvisoes + Ensino_AmortizacoesProvisoes + Investigacao_AmortizacoesProvisoes + Outras_AmortizacoesProvisoes + OutrasActividades_AmortizacoesProvisoes
        End Get
    End Property
    Public ReadOnly Property Total_Outros As Double
        Get
            Return ComunidadeExterna_Outros + ComunidadeInterna_Outros + Ensino_Outros + Investigacao_Outros + Outras_Outros + OutrasActividades_Outros
        End Get
    End Property
    ''' <summary>
    ''' Adds the stored Total2 of each activity. Those six values are set by the caller rather than
    ''' computed from their own columns, so this total matches the other column totals only if the
    ''' caller fills them consistently.
    ''' </summary>
    Public ReadOnly Property Total_Total2 As Double
        Get
            Return ComunidadeExterna_Total2 + ComunidadeInterna_Total2 + Ensino_Total2 + Investigacao_Total2 + Outras_Total2 + OutrasActividades_Total2
        End Get
    End Property

    ''' <summary>
    ''' Each activity has six properties named Activity_Column, one per cost column. The report and
    ''' the totals above refer to them by these exact names, so renaming one breaks both.
    ''' </summary>
    Public Property Ensino_PessoalDocente As Double
    Public Property Ensino_PessoalNDocente As Double
    Public Property Ensino_Funcionamento As Double
    Public Property Ensino_AmortizacoesProvisoes As Double
    Public Property Ensino_Outros As Double
    Public Property Ensino_Total2 As Double

    Public Property Investigacao_PessoalDocente As Double
    Public Property Investigacao_PessoalNDocente As Double
    Public Property Investigacao_Funcionamento As Double
    Public Property Investigacao_AmortizacoesProvisoes As Double
    Public Property Investigacao_Outros As Double
    Public Property Investigacao_Total2 As Double

    Public Property ComunidadeInterna_PessoalDocente As Double
    Public Property ComunidadeInterna_PessoalNDocente As Double
    Public Property ComunidadeInterna_Funcionamento As Double
    Public Property ComunidadeInterna_AmortizacoesProvisoes As Double
    Public Property ComunidadeInterna_Outros As Double
    Public Property ComunidadeInterna_Total2 As Double

    Public Property ComunidadeExterna_PessoalDocente As Double
    Public Property ComunidadeExterna_PessoalNDocente As Double
    Public Property ComunidadeExterna_Funcionamento As Double
    Public Property ComunidadeExterna_AmortizacoesProvisoes As Double
    Public Property ComunidadeExterna_Outros As Double
    Public Property ComunidadeExterna_Total2 As Double

    Public Property OutrasActividades_PessoalDocente As Double
    Public Property OutrasActividades_PessoalNDocente As Double
    Public Property OutrasActividades_Funcionamento As Double
    Public Property OutrasActividades_AmortizacoesProvisoes As Double
    Public Property OutrasActividades_Outros As Double
    Public Property OutrasActividades_Total2 As Double

    Public Property Outras_PessoalDocente As Double
    Public Property Outras_PessoalNDocente As Double
    Public Property Outras_Funcionamento As Double
    Public Property Outras_AmortizacoesProvisoes As Double
    Public Property Outras_Outros As Double
    Public Property Outras_Total2 As Double

    Public Property Ano As String
End Class

End Namespace
