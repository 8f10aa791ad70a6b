' Builds the figures for an opening balance report from rows of account data that callers load
' into public lists, together with plain text fields that describe the report and its signers.
' Each read-only Soma property walks one list and adds one Double field of every row, so each list
' feeds several properties. The lists of DadosExercicios feed four column groups, each reading a
' different amount field. The lists of DadosExercicios2 feed the own-funds and liabilities totals
' for the N and N1 periods. Nothing is cached: each total is recomputed from the lists whenever it
' is read, so filling the lists must finish before any total is read.
Namespace POCE46

    ''' <summary>
    ''' Holds the input lists and report text and computes every total on demand; an instance has no
    ''' methods, so a caller's whole job is to set the properties and lists and then read the sums.
    ''' </summary>
    Public Class Formula

        ''' <summary>
        ''' One row of an account range with four amounts, each read by one column group only:
        ''' Exercicios_N_AB by SomaA to SomaI, Exercicios_N_AP by SomaJ to SomaP, Exercicios_N_AL by
        ''' SomaQ to SomaZ and Exercicios_N1_AL by SomaA1 to SomaI1; CodigoContas and Activo are not
        ''' read by any sum here.
        ''' </summary>
        Public Class DadosExercicios

            Public Property CodigoContas As String
            Public Property Activo As String
            Public Property Exercicios_N_AB As Double
            Public Property Exercicios_N_AP As Double
            Public Property Exercicios_N_AL As Double
            Public Property Exercicios_N1_AL As Double

        End Class

        ''' <summary>
        ''' Row type for the own-funds and liabilities lists, where Exercicios_N feeds the _N totals
        ''' and Exercicios_N1 feeds the _N1 totals.
        ''' </summary>
        Public Class DadosExercicios2

            Public Property CodigoContas As String
            Public Property Activo As String
            Public Property Exercicios_N As Double
            Public Property Exercicios_N1 As Double

        End Class

        ''' <summary>
        ''' TituloRelatorio, NomeRelatorio and UnidadeMonetaria hold default text that a caller can
        ''' overwrite; no calculation in this class reads them.
        ''' </summary>
        Public Property TituloRelatorio As String = "5 - Balanço Inicial"
        Public Property NomeRelatorio As String = "POCE46"
        ''' <summary>
        ''' Evaluated once when the instance is built, from the system clock, so the default is the
        ''' current four-digit year as text and stays fixed for the life of the object unless set.
        ''' </summary>
        Public Property Ano As String = DateTime.Now.Year.ToString()
        Public Property UnidadeMonetaria As String = "Euro"
        ''' <summary>
        ''' The responsible person, the board member and the day, month and year fields are free
        ''' text with no default, left as Nothing until set, and no sum depends on them.
        ''' </summary>
        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' The nine DadosExercicios lists are created empty, so every sum over them is 0 until rows
        ''' are added; because each setter is public, replacing a list with Nothing makes every
        ''' getter that enumerates it throw a NullReferenceException, and so does a Nothing row
        ''' inside a list.
        ''' </summary>
        Public Property ListaDados_451a446 As New List(Of DadosExercicios)
        Public Property ListaDados_431a449 As New List(Of DadosExercicios)
        Public Property ListaDados_421a448 As New List(Of DadosExercicios)
        Public Property ListaDados_411a447 As New List(Of DadosExercicios)
        Public Property ListaDados_36a37 As New List(Of DadosExercicios)
        Public Property ListaDados_2811a26 As New List(Of DadosExercicios)
        Public Property ListaDados_151a18 As New List(Of DadosExercicios)
        Public Property ListaDados_13a11 As New List(Of DadosExercicios)
        Public Property ListaDados_271a272 As New List(Of DadosExercicios)

        '==================================================================================

        Public Property ListaDados_51a56 As New List(Of DadosExercicios2)
        ''' <summary>
        ''' These lists and ListaDados_51a56 above hold DadosExercicios2 rows: 51a56, 571a577 and
        ''' 59a88 feed the own-funds totals, while 29, 2111a26 and 273a274 feed the liabilities
        ''' totals.
        ''' </summary>
        Public Property ListaDados_571a577 As New List(Of DadosExercicios2)
        Public Property ListaDados_59a88 As New List(Of DadosExercicios2)
        Public Property ListaDados_29 As New List(Of DadosExercicios2)
        Public Property ListaDados_2111a26 As New List(Of DadosExercicios2)
        Public Property ListaDados_273a274 As New List(Of DadosExercicios2)

        '   coluna 1
        ReadOnly Property SomaA As Double
            Get
                ' Every Soma getter uses this pattern: start at 0.0, add one field of each row in
                ' list order and return the raw sum, so an empty list gives 0 and negative amounts
                ' reduce the total.
                Dim soma As Double = 0.0
                For Each linha In ListaDados_451a446
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaB As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_431a449
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaC As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_421a448
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaD As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_411a447
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaE As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_36a37
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaF As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_2811a26
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaG As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_151a18
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaH As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_13a11
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaI As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_271a272
                    soma += linha.Exercicios_N_AB
                Next
                Return soma
            End Get
        End Property

        ReadOnly Property SomaTotalColuna1 As Double
            Get
                ' Column 1 adds the nine unrounded group sums and only then rounds to 2 decimals,
                ' which hides binary noise: SomaA = 0.1 and SomaB = 0.2 give 0.30000000000000004,
                ' returned as 0.3; Math.Round uses round-half-to-even by default, so an exact
                ' 0.125 becomes 0.12.
                Return Math.Round(SomaA + SomaB + SomaC + SomaD + SomaE + SomaF + SomaG + SomaH + SomaI, 2)
            End Get
        End Property

        '   coluna 2
        ReadOnly Property SomaJ As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_451a446
                    ' Column 2 has seven group sums, SomaJ to SomaP; ListaDados_13a11 and
                    ' ListaDados_271a272 are never summed on Exercicios_N_AP, so rows put there
                    ' change no column 2 figure.
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaK As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_431a449
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaL As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_421a448
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaM As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_411a447
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaN As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_36a37
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaO As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_2811a26
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaP As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_151a18
                    soma += linha.Exercicios_N_AP
                Next
                Return soma
            End Get
        End Property

        ''' <summary>
        ''' Subtotal of the first three column 2 groups, rounded to 2 decimals after adding, for
        ''' example 10.004 + 5 + 0 gives 15.0.
        ''' </summary>
        ReadOnly Property SomaJKL As Double 'J+K+L
            Get
                Return Math.Round(SomaJ + SomaK + SomaL, 2)
            End Get
        End Property
        ''' <summary>
        ''' Adds only SomaM, SomaN and SomaO, so SomaJ is not part of this result despite the J in
        ''' its name; the sum is rounded to 2 decimals like SomaJKL.
        ''' </summary>
        ReadOnly Property SomaJMNO As Double 'M+N+O
            Get
                Return Math.Round(SomaM + SomaN + SomaO, 2)
            End Get
        End Property
        '--    '   coluna 3
        ReadOnly Property SomaQ As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_451a446
                    ' Column 3 sums Exercicios_N_AL over the same nine lists, in the same order,
                    ' as column 1.
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaR As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_431a449
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaS As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_421a448
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaT As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_411a447
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaU As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_36a37
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaV As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_2811a26
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaX As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_151a18
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaY As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_13a11
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaZ As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_271a272
                    soma += linha.Exercicios_N_AL
                Next
                Return soma
            End Get
        End Property

        ReadOnly Property SomaTotalColuna3 As Double
            Get
                ' Unlike SomaTotalColuna1, this total is returned unrounded, so SomaQ = 0.1 and
                ' SomaR = 0.2 with all other groups at 0 give 0.30000000000000004; a caller that
                ' shows or compares it needs its own rounding.
                Return SomaQ + SomaR + SomaS + SomaT + SomaU + SomaV + SomaX + SomaY + SomaZ
            End Get
        End Property
        '--   '   coluna 4 (a1)
        ReadOnly Property SomaA1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_451a446
                    ' Column 4 reads Exercicios_N1_AL over the same nine lists as columns 1 and 3,
                    ' so one row contributes to all three of those columns.
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaB1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_431a449
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaC1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_421a448
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaD1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_411a447
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaE1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_36a37
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaF1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_2811a26
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaG1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_151a18
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaH1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_13a11
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property
        ReadOnly Property SomaI1 As Double
            Get
                Dim soma As Double = 0.0
                For Each linha In ListaDados_271a272
                    soma += linha.Exercicios_N1_AL
                Next
                Return soma
            End Get
        End Property

        ReadOnly Property SomaTotalColuna4 As Double
            Get
                ' Also returned without rounding, so column 4 can differ from a rounded column 1
                ' in its last binary digits even when the inputs match.
                Return SomaA1 + SomaB1 + SomaC1 + SomaD1 + SomaE1 + SomaF1 + SomaG1 + SomaH1 + SomaI1
            End Get
        End Property
        '   total fundos proprios
        ReadOnly Property TotalFundosProprios_N As Double
            Get
                ' Own funds for period N chain three loops into one accumulator, in the order
                ' 51a56, 571a577, 59a88; with all three lists empty the total is 0.
                Dim soma As Double = 0.0
                For Each linha In ListaDados_51a56
                    soma += linha.Exercicios_N
                Next
                For Each linha In ListaDados_571a577
                    soma += linha.Exercicios_N
                Next
                For Each linha In ListaDados_59a88
                    soma += linha.Exercicios_N
                Next

                Return soma
            End Get
        End Property
        '   total passivo
        ReadOnly Property TotalPassivo_N As Double
            Get
                ' Liabilities for period N add Exercicios_N from 29, 2111a26 and 273a274 in that
                ' order; these lists share no rows with the own-funds lists, so no amount is
                ' counted in both totals.
                Dim soma As Double = 0.0
                For Each linha In ListaDados_29
                    soma += linha.Exercicios_N
                Next
                For Each linha In ListaDados_2111a26
                    soma += linha.Exercicios_N
                Next
                For Each linha In ListaDados_273a274
                    soma += linha.Exercicios_N
                Next

                Return soma
            End Get
        End Property
        '   total fundos proprios
        ReadOnly Property TotalFundosProprios_N1 As Double
            Get
                ' Same three lists and order as TotalFundosProprios_N, but reading Exercicios_N1,
                ' so one row carries its value for both periods.
                Dim soma As Double = 0.0
                For Each linha In ListaDados_51a56
                    soma += linha.Exercicios_N1
                Next
                For Each linha In ListaDados_571a577
                    soma += linha.Exercicios_N1
                Next
                For Each linha In ListaDados_59a88
                    soma += linha.Exercicios_N1
                Next

                Return soma
            End Get
        End Property
        '   total passivo
        ReadOnly Property TotalPassivo_N1 As Double
            Get
                ' Period N1 counterpart of TotalPassivo_N, reading Exercicios_N1 from the same
                ' three liabilities lists.
                Dim soma As Double = 0.0
                For Each linha In ListaDados_29
                    soma += linha.Exercicios_N1
                Next
                For Each linha In ListaDados_2111a26
                    soma += linha.Exercicios_N1
                Next
                For Each linha In ListaDados_273a274
                    soma += linha.Exercicios_N1
                Next

                Return soma
            End Get
        End Property

        ReadOnly Property TotalFundosPropriosPassivo_N1 As Double
            Get
                ' Re-runs all six N1 loops on each read and adds the two totals without rounding;
                ' for example own funds of 1000.5 and liabilities of 250.25 give 1250.75.
                Return TotalFundosProprios_N1 + TotalPassivo_N1
            End Get
        End Property

        ReadOnly Property TotalFundosPropriosPassivo_N As Double
            Get
                ' Period N combined total, built the same way as the N1 one: six loops on every
                ' read, no rounding, and 0 when all six DadosExercicios2 lists are empty.
                Return TotalFundosProprios_N + TotalPassivo_N
            End Get
        End Property

    End Class

End Namespace
