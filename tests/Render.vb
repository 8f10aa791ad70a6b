Imports System.Text
Imports Relatorios.Contabilidade
Imports Telerik.Reporting

''' <summary>Renders a report as the host program does, through the engine's text renderer.</summary>
Module Render
    Function Text(rpt As Report) As String
        Dim result = New Processing.ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = rpt}, Nothing)
        Return Encoding.UTF8.GetString(result.DocumentBytes)
    End Function

    ''' <summary>The lines that the item of this name printed, in order.</summary>
    Function Lines(text As String, name As String) As String()
        Return text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(l) l.StartsWith(name & ": ")).Select(Function(l) l.Substring(name.Length + 2).TrimEnd(ChrW(13))).ToArray()
    End Function

    ''' <summary>A number as printed, with "." for the decimal separator whatever the culture gives.</summary>
    Function Dot(text As String) As String
        Return text.Replace(",", ".")
    End Function

    ''' <summary>A value as a report's "{0:N2}" format prints it in this culture.</summary>
    Function N2(value As Double) As String
        Return String.Format("{0:N2}", value)
    End Function

    Sub SetEscola()
        DadosComuns.Escola = New MyCache.Escola With {.Nome = "Escola de Teste", .Telefone = "210 000 000",
            .Morada = "Rua A", .Fax = "210 000 001", .Email = "e@escola.pt"}
    End Sub
End Module
