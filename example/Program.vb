' The start: does the host program's part and no more. It reads a JSON file with Escola (the
' school's header, logos as base64) and Dados (the data), builds the class that it is named,
' hands it the data and prints what comes out.
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Relatorios.Contabilidade
Imports Telerik.Reporting

Module Program

    Function Main(args As String()) As Integer
        Console.OutputEncoding = New UTF8Encoding(False)
        If args.Length <> 2 Then
            Console.Error.WriteLine("Uso: Exemplo.exe <Classe> <dados.json>")
            Return 2
        End If
        Dim type = FindType(args(0))
        If type Is Nothing Then
            Console.Error.WriteLine("A classe '" & args(0) & "' não existe na biblioteca.")
            Return 1
        End If
        Dim json = JObject.Parse(File.ReadAllText(args(1)))
        If json("Escola") IsNot Nothing Then JsonConvert.PopulateObject(json("Escola").ToString(), DadosComuns.Escola)
        Dim dados = If(json("Dados"), New JObject)

        If GetType(Report).IsAssignableFrom(type) Then
            Console.Write(Render(Build(type, dados)))
        Else
            Dim item = Fill(dados, type)
            Console.Write(Describe("", item))
        End If
        Return 0
    End Function

    ''' <summary>Relatorios.Contabilidade.X.Y, where Y may be a class nested in X.</summary>
    Function FindType(name As String) As Type
        Dim asm = GetType(DadosComuns).Assembly
        Dim parts = name.Split("."c)
        For cut = parts.Length To 1 Step -1
            Dim typeName = "Relatorios.Contabilidade." & String.Join(".", parts.Take(cut)) &
                           String.Concat(parts.Skip(cut).Select(Function(p) "+" & p))
            Dim found = asm.GetType(typeName)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>The report with its data: through SetToReport, or its constructor where it takes its data there.</summary>
    Function Build(type As Type, dados As JToken) As Report
        Dim setter = type.GetMethod("SetToReport")
        If setter IsNot Nothing Then
            Dim rpt = DirectCast(Activator.CreateInstance(type), Report)
            setter.Invoke(rpt, {Fill(dados, setter.GetParameters()(0).ParameterType)})
            Return rpt
        End If
        Dim ctors = type.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length)
        ' A JSON array goes to the constructor that takes a list.
        Dim ctor = If(dados.Type = JTokenType.Array, ctors.First(Function(c) c.GetParameters().Length = 1 AndAlso GetType(IList).IsAssignableFrom(c.GetParameters()(0).ParameterType)), ctors.First())
        Dim params = ctor.GetParameters()
        Dim values = params.Select(Function(p) Fill(If(params.Length = 1, dados, dados(p.Name)), p.ParameterType)).ToArray()
        Return DirectCast(ctor.Invoke(values), Report)
    End Function

    ''' <summary>The data read from JSON; a list row that takes its values through a public
    ''' SetValor(String, Double) is then given each name/value pair of its "Valores" object.</summary>
    Function Fill(json As JToken, type As Type) As Object
        Dim item = json.ToObject(type)
        If TypeOf json IsNot JObject Then Return item
        For Each p In type.GetProperties().Where(Function(x) GetType(IList).IsAssignableFrom(x.PropertyType))
            Dim rows = DirectCast(p.GetValue(item), IList)
            Dim jsonRows = TryCast(DirectCast(json, JObject).GetValue(p.Name, StringComparison.OrdinalIgnoreCase), JArray)
            If rows Is Nothing OrElse jsonRows Is Nothing Then Continue For
            For i = 0 To Math.Min(rows.Count, jsonRows.Count) - 1
                Dim setValor = rows(i)?.GetType().GetMethod("SetValor", {GetType(String), GetType(Double)})
                Dim valores = TryCast(TryCast(jsonRows(i), JObject)?("Valores"), JObject)
                If setValor Is Nothing OrElse valores Is Nothing Then Continue For
                For Each pair In valores.Properties()
                    setValor.Invoke(rows(i), {pair.Name, pair.Value.ToObject(Of Double)()})
                Next
            Next
        Next
        Return item
    End Function

    Function Render(rpt As Report) As String
        Dim result = New Processing.ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = rpt}, Nothing)
        Return Encoding.UTF8.GetString(result.DocumentBytes)
    End Function

    ''' <summary>Each public property, as a report reads its fields; the rows of a list one by one.</summary>
    Function Describe(prefix As String, item As Object) As String
        Dim text As New StringBuilder
        For Each p In item.GetType().GetProperties().Where(Function(x) x.GetIndexParameters().Length = 0)
            Dim value = p.GetValue(item)
            If TypeOf value Is IEnumerable AndAlso TypeOf value IsNot String Then
                Dim i = 0
                For Each row In DirectCast(value, IEnumerable)
                    If TypeOf row Is String OrElse TypeOf row Is Decimal OrElse (row IsNot Nothing AndAlso row.GetType().IsPrimitive) Then
                        text.AppendLine(prefix & p.Name & "[" & i & "]: " & Convert.ToString(row))
                    Else
                        text.Append(Describe(prefix & p.Name & "[" & i & "].", row))
                    End If
                    i += 1
                Next
            Else
                text.AppendLine(prefix & p.Name & ": " & Convert.ToString(value))
            End If
        Next
        Return text.ToString()
    End Function

End Module
