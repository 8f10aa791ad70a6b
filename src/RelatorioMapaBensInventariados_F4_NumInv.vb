' Supplies the data and setup for a Telerik report of inventoried assets. The nested Dados class
' holds header strings, a list of Bem items, and read-only totals that sum one numeric member
' across every item. The constructor takes a filled Dados, stores it in DS, and makes it the
' report's DataSource so the layout can bind to both the header fields and the totals. It also
' splits a nine-character ClassificacaoOrganica into nine single-character text boxes.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class RelatorioMapaBensInventariados_F4_NumInv
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados

        Public Sub New()
            ' Bens starts as an empty list, so every total can be read before items are added and
            ' then yields zero formatted with "F", for example "0.00" in a culture with two
            ' decimal digits.
            Bens = New List(Of Bem)
        End Sub

        Public Property Ministerio As String
        Public Property Servico As String
        Public Property EntidadeAfetataria As String
        ''' <summary>
        ''' The report constructor reads this value character by character, but only when it is
        ''' exactly nine characters long.
        ''' </summary>
        Public Property ClassificacaoOrganica As String

        Public Property Ano As String

        ''' <summary>
        ''' Because Bens has a setter, the list can be replaced. Each total iterates whatever list
        ''' Bens holds when the total is read.
        ''' </summary>
        Public Property Bens As List(Of Bem)

        ''' <summary>
        ''' Every Total_ property recalculates on each read by adding the matching member of each
        ''' Bem into a Double. It returns the sum formatted with "F" under the current culture, for
        ''' example 1200.5 + 300 gives "1500.50" where the culture uses a dot and two decimals.
        ''' </summary>
        Public ReadOnly Property Total_patrimonioInicial_bruto As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.patrimonioInicial_bruto
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_patrimonioInicial_liquido As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.patrimonioInicial_liquido
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_AcrescimosPatrimoniais_aquisicoes As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.AcrescimosPatrimoniais_aquisicoes
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_AcrescimosPatrimoniais_reav As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.AcrescimosPatrimoniais_reavaliacoesOUoutrasALTERACOES
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_AcrescimosPatrimoniais_reparacoes As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.AcrescimosPatrimoniais_grandesReparacoesouBeneficiarios
                Next
                Return total.ToString("F")
            End Get
        End Property

        ''' <summary>
        ''' This total adds each item's own AcrescimosPatrimoniais_total rather than the three
        ''' acréscimo totals above, so the two agree only when each Bem's total does.
        ''' </summary>
        Public ReadOnly Property Total_AcrescimosPatrimoniais_total As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.AcrescimosPatrimoniais_total
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_DiminuicoesPatrimoniais_abates As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.DiminuicoesPatrimoniais_abates
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_DiminuicoesPatrimoniais_desvalorizacoes As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.DiminuicoesPatrimoniais_desvalorizacoes
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_DiminuicoesPatrimoniais_amortizacoes_doExercicio As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.DiminuicoesPatrimoniais_amortizacoes_doExercicio
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_DiminuicoesPatrimoniais_amortizacoes_acumuladas As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.DiminuicoesPatrimoniais_amortizacoes_acumuladas
                Next
                Return total.ToString("F")
            End Get
        End Property

        ''' <summary>
        ''' This is summed from each item's own DiminuicoesPatrimoniais_total, not from the four
        ''' diminuição totals above.
        ''' </summary>
        Public ReadOnly Property Total_DiminuicoesPatrimoniais_total As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.DiminuicoesPatrimoniais_total
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_PatrimonioFinal_bruto As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.PatrimonioFinal_bruto
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_PatrimonioFinal_liquido As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.PatrimonioFinal_liquido
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_VariacaoPatrimonial_bruto As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.VariacaoPatrimonial_bruto
                Next
                Return total.ToString("F")
            End Get
        End Property

        Public ReadOnly Property Total_VariacaoPatrimonial_liquido As String
            Get
                Dim total = 0.0R
                For Each b In Bens
                    total += b.VariacaoPatrimonial_liquido
                Next
                Return total.ToString("F")
            End Get
        End Property

    End Class


    ''' <summary>
    ''' InitializeComponent must run first, because it creates the txt_CO_OE_ text boxes that are
    ''' assigned below.
    ''' </summary>
    Public Sub New(ByVal Data As Dados)
        InitializeComponent()
        Me.DS = Data
        ' Binding the report to Data lets report expressions read the header strings and the
        ' Total_ properties.
        Me.DataSource = Data

        ' On a String, Count is the LINQ count of its characters, so it equals the length. At any
        ' other length the nine boxes keep their designer values.
        If Data.ClassificacaoOrganica.Count = 9 Then
            ' Indexing a String gives one Char, so "123456789" puts "1" in txt_CO_OE_1 through "9"
            ' in txt_CO_OE_9.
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

    ''' <summary>
    ''' The initializer runs before the constructor body, which then replaces this empty Dados with
    ''' the one passed in.
    ''' </summary>
    Public Property DS As Dados = New Dados()
End Class
