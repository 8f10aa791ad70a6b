' A Telerik report whose data source is one Formula object, which holds a title, report name,
' print-date flag, two row lists and two sets of monthly totals. The constructor builds the
' designed layout, then passes the report to Utils.SetDadosComuns. Callers fill a Formula and hand
' it over through SetToReport. Every amount is carried as a String, so the values shown are
' exactly the ones the caller supplies, and nothing is summed or parsed here.
Partial Public Class C052
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        ' This runs after InitializeComponent, so the shared call receives the report with its
        ' designer-built items already created.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' The whole Formula becomes the single data item that the report's bindings read. A second
        ' call replaces the previous object.
        Me.DataSource = item
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' These defaults apply whenever the caller leaves the title, name or print-date flag
        ''' unset.
        ''' </summary>
        Public Property TituloRelatorio As String = "Mapa mensal por rubrica"
        Public Property NomeRelatorio As String = "C052"
        Public Property MostraDataImpressao As Boolean = True
        ' The rows by heading, and by funding source; each list's totals come from its setter below.
        Public Property LstDados As New List(Of Linhas)
        Public Property LstResumo As New List(Of Linhas)
        ''' <summary>
        ''' Each month's total is an independent string with no numeric check, and it stays Nothing
        ''' until a setter assigns it.
        ''' </summary>
        Public Property TotalJan As String
        Public Property TotalFev As String
        Public Property TotalMar As String
        Public Property TotalAbr As String
        Public Property TotalMai As String
        Public Property TotalJun As String
        Public Property TotalJul As String
        Public Property TotalAgo As String
        Public Property TotalSet As String
        Public Property TotalOut As String
        Public Property TotalNov As String
        Public Property TotalDez As String
        Public Property Total_Total As String
        ''' <summary>
        ''' These FF totals mirror the month totals above but are filled only by
        ''' SetTotaisRubricasPorFF.
        ''' </summary>
        Public Property TotalJanFF As String
        Public Property TotalFevFF As String
        Public Property TotalMarFF As String
        Public Property TotalAbrFF As String
        Public Property TotalMaiFF As String
        Public Property TotalJunFF As String
        Public Property TotalJulFF As String
        Public Property TotalAgoFF As String
        Public Property TotalSetFF As String
        Public Property TotalOutFF As String
        Public Property TotalNovFF As String
        Public Property TotalDezFF As String
        Public Property Total_TotalFF As String

        ''' <summary>
        ''' The thirteen arguments are copied by position, January through December and then the
        ''' grand total. Every parameter is a String, so swapping two arguments compiles and
        ''' silently shows a month's value in the wrong column. Total_Total is stored as given and
        ''' is never checked against the months.
        ''' </summary>
        Public Sub SetTotaisRubricas(ByVal janeiro As String, ByVal fevereiro As String, ByVal marco As String, ByVal abril As String, ByVal maio As String, ByVal junho As String,
                                     ByVal julho As String, ByVal agosto As String, ByVal setembro As String, ByVal outubro As String, ByVal novembro As String, ByVal dezembro As String,
                                     ByVal total As String)
            Me.TotalJan = janeiro
            Me.TotalFev = fevereiro
            Me.TotalMar = marco
            Me.TotalAbr = abril
            Me.TotalMai = maio
            Me.TotalJun = junho
            Me.TotalJul = julho
            Me.TotalAgo = agosto
            Me.TotalSet = setembro
            Me.TotalOut = outubro
            Me.TotalNov = novembro
            Me.TotalDez = dezembro
            Me.Total_Total = total
        End Sub
        ''' <summary>
        ''' This changes only the FF totals and leaves the month totals above untouched, so the two
        ''' setters can be called in either order.
        ''' </summary>
        Public Sub SetTotaisRubricasPorFF(ByVal janeiro As String, ByVal fevereiro As String, ByVal marco As String, ByVal abril As String, ByVal maio As String, ByVal junho As String,
                                     ByVal julho As String, ByVal agosto As String, ByVal setembro As String, ByVal outubro As String, ByVal novembro As String, ByVal dezembro As String,
                                     ByVal total As String)
            Me.TotalJanFF = janeiro
            Me.TotalFevFF = fevereiro
            Me.TotalMarFF = marco
            Me.TotalAbrFF = abril
            Me.TotalMaiFF = maio
            Me.TotalJunFF = junho
            Me.TotalJulFF = julho
            Me.TotalAgoFF = agosto
            Me.TotalSetFF = setembro
            Me.TotalOutFF = outubro
            Me.TotalNovFF = novembro
            Me.TotalDezFF = dezembro
            Me.Total_TotalFF = total
        End Sub

        ''' <summary>
        ''' A Linhas object is one report row. Its Total is passed in and is not derived from the
        ''' twelve months.
        ''' </summary>
        Public Class Linhas

            Public Property Rubrica As String
            Public Property FF As String
            Public Property Janeiro As String
            Public Property Fevereiro As String
            Public Property Marco As String
            Public Property Abril As String
            Public Property Maio As String
            Public Property Junho As String
            Public Property Julho As String
            Public Property Agosto As String
            Public Property Setembro As String
            Public Property Outubro As String
            Public Property Novembro As String
            Public Property Dezembro As String
            Public Property Total As String

            ''' <summary>
            ''' Rubrica and FF come first, followed by the months in calendar order and the total
            ''' last. For example, New("A", "B", "1", …, "12", "78") sets Janeiro to "1" and Total
            ''' to "78".
            ''' </summary>
            Public Sub New(ByVal rubrica As String, ByVal ff As String, ByVal janeiro As String,
                            ByVal fevereiro As String, ByVal marco As String, ByVal abril As String,
                            ByVal maio As String, ByVal junho As String, ByVal julho As String,
                            ByVal agosto As String, ByVal setembro As String, ByVal outubro As String,
                            ByVal novembro As String, ByVal dezembro As String, ByVal total As String)
                Me.Rubrica = rubrica
                Me.FF = ff
                Me.Janeiro = janeiro
                Me.Fevereiro = fevereiro
                Me.Marco = marco
                Me.Abril = abril
                Me.Maio = maio
                Me.Junho = junho
                Me.Julho = julho
                Me.Agosto = agosto
                Me.Setembro = setembro
                Me.Outubro = outubro
                Me.Novembro = novembro
                Me.Dezembro = dezembro
                Me.Total = total
            End Sub
        End Class

    End Class

End Class
