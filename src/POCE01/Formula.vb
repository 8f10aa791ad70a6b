' Holds the data and totals for a balance-sheet report: header text, signatory fields, lists of
' account lines grouped by account-code range, and read-only properties that add those lines up
' column by column. The caller fills the lists, and sets CorrigeDifMinimaAL_Passivo if wanted,
' before reading any total. Every total is recomputed from the lists on each read, so nothing is
' cached and later list changes show up at once. Asset lines (DadosExercicios) are summed per
' range and then into column totals; equity and liability lines (DadosExercicios2) are summed into
' own-funds and liability totals, which can be snapped to the matching asset total when they
' differ by at most 0.02.
Imports System.Collections.Generic
Namespace POCE01
Public Class Formula

    ''' <summary>
    ''' Report header defaults; a caller may overwrite any of them before the report is built.
    ''' </summary>
    Public Property TituloRelatorio As String = "5 - Balanço"
    Public Property NomeRelatorio As String = "POCE01"
    ''' <summary>
    ''' Evaluated once, when the instance is created, so an object kept across a year change keeps
    ''' the old year unless it is reassigned.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property UnidadeMonetaria As String = "Euro"
    ''' <summary>
    ''' Signatory name and day, month and year parts are plain strings with no validation or date
    ''' parsing here; whatever is stored is passed through as is.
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
    ''' One asset line: an account code, a description and four amount columns for the current year
    ''' (_N_AB, _N_AP, _N_AL) and the previous year (_N1_AL); each column feeds its own family of
    ''' Soma properties below.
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
    ''' Nine asset groups, each created empty so sums over an unfilled group return 0; the setters
    ''' allow a whole list to be replaced, and a list set to Nothing makes every sum that walks it
    ''' throw NullReferenceException.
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


    ''' <summary>
    ''' SomaA to SomaI each add Exercicios_N_AB over one group, in the order 451a446, 431a449,
    ''' 421a448, 411a447, 36a37, 2811a26, 151a18, 13a11, 271a272; an empty group gives 0.
    ''' </summary>
    Public ReadOnly Property SomaA As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_451a446
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaB As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_431a449
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaC As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_421a448
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaD As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_411a447
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaE As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_36a37
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaF As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_2811a26
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaG As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_151a18
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaH As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_13a11
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaI As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_271a272
                Total += dados.Exercicios_N_AB
            Next

            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Column 1 total: adds the nine N_AB group sums, so each read walks all nine lists again; for
    ''' example groups summing to 100.5, 20 and 0 for the rest give 120.5.
    ''' </summary>
    Public ReadOnly Property SomaTotalColuna1 As Double
        Get
            Return SomaA + SomaB + SomaC + SomaD + SomaE + SomaF + SomaG + SomaH + SomaI
        End Get
    End Property


    ''' <summary>
    ''' SomaJ to SomaP add Exercicios_N_AP over only the first seven groups; 13a11 and 271a272 have
    ''' no N_AP sum and there is no overall column-2 total property.
    ''' </summary>
    Public ReadOnly Property SomaJ As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_451a446
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaK As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_431a449
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaL As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_421a448
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaM As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_411a447
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaN As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_36a37
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaO As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_2811a26
                Total += dados.Exercicios_N_AP
            Next


            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaP As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_151a18
                Total += dados.Exercicios_N_AP
            Next

            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Subtotal of the N_AP sums of groups 451a446, 431a449 and 421a448.
    ''' </summary>
    Public ReadOnly Property SomaJKL As Double
        Get
            Return SomaJ + SomaK + SomaL
        End Get
    End Property

    ''' <summary>
    ''' Adds SomaM, SomaN and SomaO, the N_AP sums of groups 411a447, 36a37 and 2811a26; SomaJ is
    ''' not part of it despite the name, and SomaP is in neither subtotal.
    ''' </summary>
    Public ReadOnly Property SomaJMNO As Double
        Get
            Return SomaM + SomaN + SomaO
        End Get
    End Property

    ''' <summary>
    ''' SomaQ to SomaZ (no W) add Exercicios_N_AL as Decimal over the same nine groups, so the
    ''' addition itself has no binary rounding drift; each Double is converted first, and CDec
    ''' throws OverflowException for NaN, infinity or a value outside the Decimal range.
    ''' </summary>
    Public ReadOnly Property SomaQ As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_451a446
                ' The conversion happens per line, before adding, so the rounding of each Double
                ' happens once per value rather than accumulating in a Double running total.
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaR As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_431a449
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaS As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_421a448
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaT As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_411a447
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaU As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_36a37
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaV As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_2811a26
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaX As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_151a18
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property


    Public ReadOnly Property SomaY As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_13a11
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaZ As Decimal
        Get
            Dim Total As Decimal = 0.0
            For Each dados In ListaDados_271a272
                Total += CDec(dados.Exercicios_N_AL)
            Next

            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Column 3 total in Decimal; it is the asset figure that TotalFundosPropriosPassivo_N compares
    ''' against when the correction flag is on.
    ''' </summary>
    Public ReadOnly Property SomaTotalColuna3 As Decimal
        Get
            Return SomaQ + SomaR + SomaS + SomaT + SomaU + SomaV + SomaX + SomaY + SomaZ
        End Get
    End Property

    ''' <summary>
    ''' SomaA1 to SomaI1 add the previous-year column Exercicios_N1_AL over the nine groups, in
    ''' Double like columns 1 and 2.
    ''' </summary>
    Public ReadOnly Property SomaA1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_451a446
                Total += dados.Exercicios_N1_AL
            Next


            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaB1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_431a449
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaC1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_421a448
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaD1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_411a447
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaE1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_36a37
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaF1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_2811a26
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaG1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_151a18
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaH1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_13a11
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    Public ReadOnly Property SomaI1 As Double
        Get
            Dim Total As Double = 0.0
            For Each dados In ListaDados_271a272
                Total += dados.Exercicios_N1_AL
            Next

            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Column 4 total (previous year, in Double); TotalFundosPropriosPassivo_N1 compares against it
    ''' when the correction flag is on.
    ''' </summary>
    Public ReadOnly Property SomaTotalColuna4 As Double
        Get
            Return SomaA1 + SomaB1 + SomaC1 + SomaD1 + SomaE1 + SomaF1 + SomaG1 + SomaH1 + SomaI1
        End Get
    End Property

    'Balanço - FundosProprios
    Public Class DadosExercicios2
        ''' <summary>
        ''' One equity or liability line with only a current-year (Exercicios_N) and a previous-year
        ''' (Exercicios_N1) amount, used by the six lists declared at the end of the class.
        ''' </summary>
        Public Property CodigoContas As String
        Public Property Activo As String
        Public Property Exercicios_N As Double
        Public Property Exercicios_N1 As Double
    End Class

    ''' <summary>
    ''' Defaults to False; when True, the two combined equity-plus-liabilities totals are replaced
    ''' by the matching asset column total if the two differ by no more than 0.02 after rounding.
    ''' </summary>
    Public Property CorrigeDifMinimaAL_Passivo As Boolean


    ''' <summary>
    ''' Own funds for the current year: adds Exercicios_N of groups 51a56, 571a577 and 59a88 as
    ''' Decimal, with the same CDec conversion and overflow behaviour as the column-3 sums.
    ''' </summary>
    Public ReadOnly Property TotalFundosProprios_N As Decimal
        Get
            Dim Total As Decimal = 0
            For Each dados In ListaDados_51a56
                Total += CDec(dados.Exercicios_N)
            Next

            For Each dados In ListaDados_571a577
                Total += CDec(dados.Exercicios_N)
            Next

            For Each dados In ListaDados_59a88
                Total += CDec(dados.Exercicios_N)
            Next


            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Liabilities for the current year: adds Exercicios_N of groups 29, 2111a26 and 273a274 as
    ''' Decimal.
    ''' </summary>
    Public ReadOnly Property TotalPassivo_N As Decimal
        Get
            Dim Total As Decimal = 0
            For Each dados In ListaDados_29
                Total += CDec(dados.Exercicios_N)
            Next

            For Each dados In ListaDados_2111a26
                Total += CDec(dados.Exercicios_N)
            Next

            For Each dados In ListaDados_273a274
                Total += CDec(dados.Exercicios_N)
            Next


            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Previous-year own funds over the same three groups as TotalFundosProprios_N, but summed in
    ''' Double without conversion.
    ''' </summary>
    Public ReadOnly Property TotalFundosProprios_N1 As Double
        Get
            Dim Total As Double = 0

            For Each dados In ListaDados_51a56
                Total += dados.Exercicios_N1
            Next


            For Each dados In ListaDados_571a577
                Total += dados.Exercicios_N1
            Next

            For Each dados In ListaDados_59a88
                Total += dados.Exercicios_N1
            Next


            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Previous-year liabilities over groups 29, 2111a26 and 273a274, summed in Double.
    ''' </summary>
    Public ReadOnly Property TotalPassivo_N1 As Double
        Get
            Dim Total As Double = 0
            For Each dados In ListaDados_29
                Total += dados.Exercicios_N1
            Next

            For Each dados In ListaDados_2111a26
                Total += dados.Exercicios_N1
            Next

            For Each dados In ListaDados_273a274
                Total += dados.Exercicios_N1
            Next


            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Previous-year equity plus liabilities; with the flag off it is the plain Double sum, with no
    ''' rounding.
    ''' </summary>
    Public ReadOnly Property TotalFundosPropriosPassivo_N1 As Double
        Get
            If CorrigeDifMinimaAL_Passivo = True Then
                ' Both sides are rounded to 2 decimals with Math.Round's default to-even rule
                ' before they are compared, so sub-cent noise does not count towards the
                ' tolerance.
                Dim Total_AL As Double = Math.Round(SomaTotalColuna4, 2)
                Dim Total_Passivo As Double = Math.Round(TotalFundosProprios_N1 + TotalPassivo_N1, 2)

                ' The absolute difference is rounded again because Double subtraction leaves
                ' residue: 1000.02 minus 1000.00 gives about 0.0199999999999818, which rounds to
                ' 0.02 and passes; for example a column-4 total of 1000.004 and a Passivo sum of
                ' 1000.016 become 1000.00 and 1000.02, differ by 0.02, and the method returns
                ' 1000.00.
                If Math.Round(Math.Abs(Total_AL - Total_Passivo), 2) <= 0.02 Then
                    'Apos debug, verifica-se uma diferença nos fundos e passivos, onde nos fundos está 0.01€ a menos em relação ao valor real e nos passivos está 0.01€ a mais em relação ao valor real. 
                    Total_Passivo = Total_AL
                End If

                ' With the flag on, the result is always the rounded value, either the snapped
                ' asset total or the rounded Passivo sum when the gap exceeds 0.02, e.g. 1000.00
                ' against 1000.05 returns 1000.05.
                Return Total_Passivo
            End If

            ' Unrounded sum, so values such as 1000.016 reach the caller unchanged when the
            ' correction is off.
            Return TotalFundosProprios_N1 + TotalPassivo_N1

        End Get
    End Property

    ''' <summary>
    ''' Current-year counterpart of TotalFundosPropriosPassivo_N1, computed in Decimal against
    ''' column 3.
    ''' </summary>
    Public ReadOnly Property TotalFundosPropriosPassivo_N As Decimal
        Get
            If CorrigeDifMinimaAL_Passivo = True Then
                ' Decimal Math.Round also rounds to even at the midpoint, so 2.345 becomes 2.34
                ' and 2.355 becomes 2.36.
                Dim Total_AL As Decimal = Math.Round(SomaTotalColuna3, 2)
                Dim Total_Passivo As Decimal = Math.Round(TotalFundosProprios_N + TotalPassivo_N, 2)

                ' Decimal subtraction of two 2-decimal values is exact, so no extra rounding of
                ' the difference is needed here; 500.01 against 500.03 differs by exactly 0.02 and
                ' is snapped to 500.01.
                If Math.Abs(Total_AL - Total_Passivo) <= 0.02 Then
                    'Apos debug, verifica-se uma diferença nos fundos e passivos, onde nos fundos está 0.01€ a menos em relação ao valor real e nos passivos está 0.01€ a mais em relação ao valor real. 
                    Total_Passivo = Total_AL
                End If

                Return Total_Passivo
            End If

            ' Flag off: exact Decimal sum of own funds and liabilities, not rounded.
            Return TotalFundosProprios_N + TotalPassivo_N

        End Get
    End Property

    ''' <summary>
    ''' Six equity and liability groups, created empty so their totals start at 0; as with the asset
    ''' lists, replacing one with Nothing makes the totals that walk it throw.
    ''' </summary>
    Public Property ListaDados_51a56 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)
    Public Property ListaDados_571a577 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)
    Public Property ListaDados_59a88 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)
    Public Property ListaDados_29 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)
    Public Property ListaDados_2111a26 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)
    Public Property ListaDados_273a274 As List(Of DadosExercicios2) = New List(Of DadosExercicios2)


End Class
End Namespace
