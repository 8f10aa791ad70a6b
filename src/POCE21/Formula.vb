' Holds the header fields and data rows for one personnel-expense report, with rows kept in
' Listadados. The read-only totals sum one numeric column across every row each time they are
' read, so they always reflect the current list contents and nothing is cached.
Namespace POCE21

    Public Class Formula

        ''' <summary>
        ''' Ano is captured as the current year when the object is constructed, not when the report
        ''' is printed.
        ''' </summary>
        Public Property Ano As String = DateTime.Now.Year.ToString()
        Public Property Mes As String = ""
        Public Property TituloRelatorio As String = "Desenvolvimento das despesas com pessoal"
        Public Property NomeRelatorio As String = "POCE21"
        Public Property UnidadeMonetaria As String = "Euro"
        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property ConselheiroAdministracao As String
        ''' <summary>
        ''' The list starts empty, so every total reads 0.0 until rows are added, and it must not be
        ''' Nothing when a total is read.
        ''' </summary>
        Public Property Listadados As New List(Of Dados)
        Public Property MostraDataImpressao As Boolean = True

        ''' <summary>
        ''' For example, rows holding 100.5 and 200 here give 300.5.
        ''' </summary>
        Public ReadOnly Property TotalPessoalDocenteMes As Double
            Get
                Dim Total As Double = 0.0
                For Each item As Dados In Listadados
                    Total += item.PessoalDocenteMes
                Next
                Return Total
            End Get
        End Property

        Public ReadOnly Property TotalPessoalNdocenteMes As Double
            Get
                Dim Total As Double = 0.0
                For Each item As Dados In Listadados
                    Total += item.PessoalNdocenteMes
                Next
                Return Total
            End Get
        End Property
        Public ReadOnly Property TotalPessoalDocenteAcumulado As Double
            Get
                Dim Total As Double = 0.0
                For Each item As Dados In Listadados
                    Total += item.PessoalDocenteAcumulado
                Next
                Return Total
            End Get
        End Property

        Public ReadOnly Property TotalPessoalNdocenteAcumulado As Double
            Get
                Dim Total As Double = 0.0
                For Each item As Dados In Listadados
                    Total += item.PessoalNdocenteAcumulado
                Next
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' This adds each row's stored TotalLinha rather than combining the four column totals, so
        ''' it agrees with them only if rows fill TotalLinha consistently.
        ''' </summary>
        Public ReadOnly Property TotalTotalLinha As Double
            Get
                Dim Total As Double = 0.0
                For Each item As Dados In Listadados
                    Total += item.TotalLinha
                Next
                Return Total
            End Get
        End Property

        Public Class Dados
            Public Property CodigoContas As String
            Public Property Designacao As String
            Public Property PessoalDocenteMes As Double
            Public Property PessoalNdocenteMes As Double
            Public Property PessoalDocenteAcumulado As Double
            Public Property PessoalNdocenteAcumulado As Double
            Public Property TotalLinha As Double
            ''' <summary>
            ''' The totals still include rows flagged with this value.
            ''' </summary>
            Public Property NaoMostrarValores As Boolean
        End Class

    End Class

End Namespace
