' Renders a Telerik report from a Dados object. The constructor stores the object, binds it as the
' report's DataSource and spreads its organic-classification code across nine text boxes. Dados
' holds the header text and a list of Bem rows. Each of its Total_ properties sums one numeric
' column over every row and returns the sum as text, recomputed on every read with nothing cached.
Partial Public Class RelatorioMapaBensInventariados_F4
    Inherits Telerik.Reporting.Report

    Public Property DS As Dados

    Public Property cont As Double

    ''' <summary>
    ''' InitializeComponent must run before the text boxes are touched, because it creates them; the
    ''' data is assigned only after it.
    ''' </summary>
    Public Sub New(ByVal Data As Dados)
        DS = New Dados

        cont = 0.0

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DS = Data
        ' Binding the whole Dados object lets report expressions reach both the header strings and
        ' the Total_ properties by name.
        Me.DataSource = Data

        ' ClassificacaoOrganica is a String, so Count counts its characters and indexing yields
        ' single Chars: "123456789" puts "1" in the first box through "9" in the ninth. Any other
        ' length, including empty, leaves all nine boxes at their designer values, and a Nothing
        ' string would throw here.
        If (Data.ClassificacaoOrganica.Count = 9) Then
            Me.txt_CO_OE_1.Value = Data.ClassificacaoOrganica(0)
            Me.txt_CO_OE_2.Value = Data.ClassificacaoOrganica(1)
            Me.txt_CO_OE_3.Value = Data.ClassificacaoOrganica(2)
            Me.txt_CO_OE_4.Value = Data.ClassificacaoOrganica(3)
            Me.txt_CO_OE_5.Value = Data.ClassificacaoOrganica(4)
            Me.txt_CO_OE_6.Value = Data.ClassificacaoOrganica(5)
            Me.txt_CO_OE_7.Value = Data.ClassificacaoOrganica(6)
            Me.txt_CO_OE_8.Value = Data.ClassificacaoOrganica(7)
            Me.txt_CO_OE_9.Value = Data.ClassificacaoOrganica(8)
        End If

    End Sub

    Partial Public Class Dados
        Public Property Ministerio As String
        Public Property Servico As String
        Public Property EntidadeAfetataria As String
        Public Property ClassificacaoOrganica As String
        Public Property Ano As String

        ''' <summary>
        ''' Starts as an empty list, so with no rows added every total returns a formatted zero
        ''' rather than failing.
        ''' </summary>
        Public Property Bens As New List(Of Bem)

        ''' <summary>
        ''' Each Total_ getter starts at 0.0, adds the matching Double from every Bem in list order
        ''' and formats with "F", which uses the current culture's default decimal places and
        ''' separator. Rows of 1234.5 and 10.25 give "1244.75" under a two-decimal culture with a
        ''' point separator, or "1244,75" where it is a comma.
        ''' </summary>
        Public ReadOnly Property Total_patrimonioInicial_bruto As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.patrimonioInicial_bruto
                Next
                Return pb.ToString("F")
            End Get
        End Property
        ''' <summary>
        ''' Same summation as the gross initial total, over the net initial value instead.
        ''' </summary>
        Public ReadOnly Property Total_patrimonioInicial_liquido As String
            Get
                Dim pl As Double = 0.0
                For Each b As Bem In Bens
                    pl += b.patrimonioInicial_liquido
                Next
                Return pl.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_AcrescimosPatrimoniais_aquisicoes As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.AcrescimosPatrimoniais_aquisicoes
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_AcrescimosPatrimoniais_reav As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.AcrescimosPatrimoniais_reavaliacoesOUoutrasALTERACOES
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_AcrescimosPatrimoniais_reparacoes As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.AcrescimosPatrimoniais_grandesReparacoesouBeneficiarios
                Next
                Return pb.ToString("F")
            End Get
        End Property
        ''' <summary>
        ''' Sums each row's own total column rather than adding the acquisition, revaluation and
        ''' repair totals above, so it matches their sum only if every row's total does.
        ''' </summary>
        Public ReadOnly Property Total_AcrescimosPatrimoniais_total As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.AcrescimosPatrimoniais_total
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_abates As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.DiminuicoesPatrimoniais_abates
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_desvalorizacoes As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.DiminuicoesPatrimoniais_desvalorizacoes
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_amortizacoes_doExercicio As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.DiminuicoesPatrimoniais_amortizacoes_doExercicio
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_amortizacoes_acumuladas As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.DiminuicoesPatrimoniais_amortizacoes_acumuladas
                Next
                Return pb.ToString("F")
            End Get
        End Property
        ''' <summary>
        ''' Likewise read from each row's own total, not derived from the four decrease totals.
        ''' </summary>
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_total As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.DiminuicoesPatrimoniais_total
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_PatrimonioFinal_bruto As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.PatrimonioFinal_bruto
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_PatrimonioFinal_liquido As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.PatrimonioFinal_liquido
                Next
                Return pb.ToString("F")
            End Get
        End Property
        ''' <summary>
        ''' Variation totals also come straight from per-row values; nothing here computes final
        ''' minus initial.
        ''' </summary>
        Public ReadOnly Property Total_VariacaoPatrimonial_bruto As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.VariacaoPatrimonial_bruto
                Next
                Return pb.ToString("F")
            End Get
        End Property
        Public ReadOnly Property Total_VariacaoPatrimonial_liquido As String
            Get
                Dim pb As Double = 0.0
                For Each b As Bem In Bens
                    pb += b.VariacaoPatrimonial_liquido
                Next
                Return pb.ToString("F")
            End Get
        End Property

        Partial Public Class Bem
            Public Property classificacaoGeral_codigo As String
            Public Property classificacaoGeral_designacaoBem As String

            ''' <summary>
            ''' These feed Total_patrimonioInicial_bruto and Total_patrimonioInicial_liquido; as
            ''' Doubles they count as 0 when never set.
            ''' </summary>
            Public Property patrimonioInicial_bruto As Double
            Public Property patrimonioInicial_liquido As Double
        End Class
    End Class
End Class
