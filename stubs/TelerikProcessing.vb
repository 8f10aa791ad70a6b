' Stand-in for the Telerik Reporting engine (namespace Telerik.Reporting.Processing), which
' cannot be had here. RenderReport walks the report and writes plain UTF-8 text, one line an
' item ("Name: value"): no layout, pages, fonts or PDF.
Imports System.Drawing
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Telerik.Reporting.Processing

    Public Class RenderingResult
        Public ReadOnly Property DocumentBytes As Byte()
        Friend Sub New(bytes As Byte())
            DocumentBytes = bytes
        End Sub
    End Class

    Public Class ReportProcessor
        ''' <summary>
        ''' The format and deviceInfo arguments are ignored, and the source must be an
        ''' InstanceReportSource or the DirectCast throws InvalidCastException. Telerik's
        ''' ReportProcessor accepts any ReportSource, such as a TypeReportSource or UriReportSource,
        ''' and renders in the format named.
        ''' </summary>
        Public Function RenderReport(format As String, reportSource As ReportSource, deviceInfo As Hashtable) As RenderingResult
            Dim rpt = DirectCast(reportSource, InstanceReportSource).ReportDocument
            Dim writer As New TextWriter
            writer.RenderReport(rpt)
            Return New RenderingResult(Encoding.UTF8.GetBytes(writer.Text.ToString()))
        End Function
    End Class

    ''' <summary>A field path that the data object lacks.</summary>
    Friend Class FieldError
        Public ReadOnly Path As String
        Public Sub New(path As String)
            Me.Path = path
        End Sub
        Public Overrides Function ToString() As String
            Return "#ERROR " & Path
        End Function
    End Class

    ''' <summary>The rows of one group: its fields are those of the first row.</summary>
    Friend Class GroupData
        Inherits List(Of Object)
        Public Sub New(rows As IEnumerable(Of Object))
            MyBase.New(rows)
        End Sub
    End Class

    Friend Class TextWriter
        Private Shared ReadOnly FieldPath As New Regex("\bFields(\.[\p{L}_][\p{L}\p{Nd}_]*)+", RegexOptions.IgnoreCase)
        Private Shared ReadOnly Embedded As New Regex("\{([^{}]*)\}")
        Public ReadOnly Text As New StringBuilder

        Public Sub RenderReport(rpt As Report)
            rpt.OnItemDataBinding()
            Dim data = Resolve(rpt.DataSource)
            Dim rows = AsList(data)
            Dim first = If(rows Is Nothing, data, rows.FirstOrDefault())
            Sections(Of PageHeaderSection)(rpt, first)
            Sections(Of ReportHeaderSection)(rpt, first)
            Groups(rpt, 0, If(rows, New List(Of Object) From {data}), rows IsNot Nothing)
            Sections(Of ReportFooterSection)(rpt, first)
            Sections(Of PageFooterSection)(rpt, first)
            rpt.OnItemDataBound()
        End Sub

        ''' <summary>
        ''' Each group's header and footer once for each value of its grouping, in the order the
        ''' rows bring them, around the groups below it and the detail (once a row).
        ''' </summary>
        Private Sub Groups(rpt As Report, index As Integer, rows As List(Of Object), isList As Boolean)
            If index = rpt.Groups.Count Then
                For Each d In rpt.Items.OfType(Of DetailSection)()
                    For Each row In rows
                        Process(d, row)
                    Next
                Next
                Return
            End If
            Dim g = rpt.Groups(index)
            ' Only the first grouping expression is used, and the group's Filters are never
            ' applied. Telerik groups rows by every grouping of the group and drops the rows its
            ' filters reject.
            Dim parts = If(isList AndAlso g.Groupings.Count > 0,
                           rows.GroupBy(Function(r) Convert.ToString(Evaluate(g.Groupings(0).Expression, r))).Select(Function(p) p.ToList()).ToList(),
                           New List(Of List(Of Object)) From {rows})
            For Each part In parts
                Dim groupData As Object = If(isList, New GroupData(part), part.FirstOrDefault())
                If g.GroupHeader IsNot Nothing Then Process(g.GroupHeader, groupData)
                Groups(rpt, index + 1, part, isList)
                If g.GroupFooter IsNot Nothing Then Process(g.GroupFooter, groupData)
            Next
        End Sub

        Private Sub Sections(Of T As ReportSectionBase)(rpt As Report, data As Object)
            For Each s In rpt.Items.OfType(Of T)()
                Process(s, data)
            Next
        End Sub

        Private Sub Process(item As ReportItemBase, data As Object)
            item.OnItemDataBinding()
            If Not item.Visible Then Return
            Dim visible = Bound(item, "Visible", data)
            If visible IsNot Nothing AndAlso String.Equals(Convert.ToString(visible), "False", StringComparison.OrdinalIgnoreCase) Then Return

            If TypeOf item Is TextItemBase Then
                Dim box = DirectCast(item, TextItemBase)
                Line(item, Show(If(Bound(item, "Value", data), Evaluate(box.Value, data)), box.Format))
            ElseIf TypeOf item Is PictureBox Then
                Dim value = If(Bound(item, "Value", data), DirectCast(item, PictureBox).Value)
                If TypeOf value Is String Then value = Evaluate(CStr(value), data)
                If TypeOf value Is Byte() AndAlso DirectCast(value, Byte()).Length > 0 Then value = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Dim img = TryCast(value, Image)
                Line(item, If(img Is Nothing, "(no image)", "image " & img.Width & "x" & img.Height))
            ElseIf TypeOf item Is Barcode Then
                Line(item, Show(Evaluate(DirectCast(item, Barcode).Value, data), Nothing))
            ElseIf TypeOf item Is Table Then
                RenderTable(DirectCast(item, Table), data)
            Else
                For Each child In item.Items.ToList()
                    Process(child, data)
                Next
            End If
            item.OnItemDataBound()
        End Sub

        Private Sub Line(item As ReportItemBase, value As String)
            Text.Append(item.Name).Append(": ").AppendLine(value.Replace(vbCr, "").Replace(vbLf, " "))
        End Sub

        ''' <summary>The value of the item's binding to this property, or Nothing where it has none.</summary>
        Private Function Bound(item As ReportItemBase, propertyPath As String, data As Object) As Object
            Dim b = item.Bindings.FirstOrDefault(Function(x) String.Equals(x.PropertyPath, propertyPath, StringComparison.OrdinalIgnoreCase))
            Return If(b Is Nothing, Nothing, Evaluate(b.Expression, data))
        End Function

        Private Sub RenderTable(table As Table, data As Object)
            Dim source = Bound(table, "DataSource", data)
            If source Is Nothing AndAlso Not table.Bindings.Any(Function(b) b.PropertyPath = "DataSource") Then
                source = If(table.DataSource Is Nothing, data, Resolve(table.DataSource))
            End If
            If TypeOf source Is FieldError Then
                Line(table, source.ToString())
                Return
            End If
            Dim rows = If(AsList(source), If(source Is Nothing, New List(Of Object), New List(Of Object) From {source}))
            Dim first = rows.FirstOrDefault()

            Dim columns As New List(Of Boolean)
            ColumnHeaders(table.ColumnGroups, first, True, columns)
            Dim leafRow = 0
            If table.RowGroups.Count = 0 Then
                For r = 0 To table.Body.Rows.Count - 1
                    Cells(table, r, columns, first)
                Next
            Else
                For Each g In table.RowGroups
                    RowGroup(table, g, rows, False, columns, leafRow)
                Next
            End If
        End Sub

        Private Sub ColumnHeaders(groups As List(Of TableGroup), data As Object, visible As Boolean, columns As List(Of Boolean))
            For Each g In groups
                Dim shown = visible AndAlso Passes(g.Filters, data)
                If shown AndAlso g.ReportItem IsNot Nothing Then Process(g.ReportItem, data)
                If g.ChildGroups.Count = 0 Then
                    columns.Add(shown)
                Else
                    ColumnHeaders(g.ChildGroups, data, shown, columns)
                End If
            Next
        End Sub

        ''' <summary>
        ''' A group with a grouping repeats once a row of the table's list; a static group is
        ''' shown once. Each leaf group stands for the next body row.
        ''' </summary>
        Private Sub RowGroup(table As Table, g As TableGroup, rows As List(Of Object), inDetail As Boolean,
                             columns As List(Of Boolean), ByRef leafRow As Integer)
            Dim firstLeaf = leafRow
            Dim repeats = Not inDetail AndAlso g.Groupings.Count > 0
            Dim instances = If(repeats, rows, New List(Of Object) From {rows.FirstOrDefault()})
            For Each row In instances
                leafRow = firstLeaf
                Dim shown = Passes(g.Filters, row)
                If shown AndAlso g.ReportItem IsNot Nothing Then Process(g.ReportItem, row)
                If g.ChildGroups.Count = 0 Then
                    If shown Then Cells(table, leafRow, columns, row)
                    leafRow += 1
                Else
                    Dim oneRow = If(repeats, New List(Of Object) From {row}, rows)
                    For Each child In g.ChildGroups
                        If shown Then
                            RowGroup(table, child, oneRow, inDetail OrElse repeats, columns, leafRow)
                        Else
                            leafRow += LeafCount(child)
                        End If
                    Next
                End If
            Next
            If instances.Count = 0 Then leafRow = firstLeaf + LeafCount(g)
        End Sub

        Private Shared Function LeafCount(g As TableGroup) As Integer
            Return If(g.ChildGroups.Count = 0, 1, g.ChildGroups.Sum(Function(c) LeafCount(c)))
        End Function

        Private Sub Cells(table As Table, row As Integer, columns As List(Of Boolean), data As Object)
            For c = 0 To Math.Max(columns.Count, table.Body.Columns.Count) - 1
                If c < columns.Count AndAlso Not columns(c) Then Continue For
                Dim cell = table.Body(row, c).ReportItem
                If cell IsNot Nothing Then Process(cell, data)
            Next
        End Sub

        Private Function Passes(filters As List(Of Filter), data As Object) As Boolean
            For Each f In filters
                Dim left = Convert.ToString(Evaluate(f.Expression, data))
                Dim right = Convert.ToString(If(f.Value IsNot Nothing AndAlso f.Value.TrimStart().StartsWith("="), Evaluate(f.Value, data), f.Value))
                Dim l, r As Double
                Dim order = If(Double.TryParse(left, l) AndAlso Double.TryParse(right, r), l.CompareTo(r),
                               String.Compare(left, right, StringComparison.OrdinalIgnoreCase))
                Dim ok As Boolean
                Select Case f.Operator
                    Case FilterOperator.Equal : ok = order = 0
                    Case FilterOperator.NotEqual : ok = order <> 0
                    Case FilterOperator.GreaterThan : ok = order > 0
                    Case FilterOperator.GreaterOrEqual : ok = order >= 0
                    Case FilterOperator.LessThan : ok = order < 0
                    Case FilterOperator.LessOrEqual : ok = order <= 0
                End Select
                If Not ok Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' A plain field path gives the field's value, ReportItem.DataObject the data object, True
        ''' and False themselves; any other expression or text comes back with each field path
        ''' replaced by its value.
        ''' </summary>
        Friend Shared Function Evaluate(expression As String, data As Object) As Object
            If expression Is Nothing Then Return Nothing
            Dim s = expression.Trim()
            If Not s.StartsWith("=") Then
                Return Embedded.Replace(expression, Function(m) Show(Evaluate("=" & m.Groups(1).Value, data), Nothing))
            End If
            s = s.Substring(1).Trim()
            If s.Equals("True", StringComparison.OrdinalIgnoreCase) Then Return True
            If s.Equals("False", StringComparison.OrdinalIgnoreCase) Then Return False
            If s.Equals("ReportItem.DataObject", StringComparison.OrdinalIgnoreCase) Then Return data
            Dim m1 = FieldPath.Match(s)
            If m1.Success AndAlso m1.Length = s.Length Then Return Read(data, s)
            ' Anything else is not evaluated: each field path is replaced by its text and the rest
            ' is returned as it stands. With a row whose Total is 10, =Sum(Fields.Total) gives the
            ' string Sum(10). Telerik's expression engine computes functions, aggregates and
            ' operators instead.
            Return FieldPath.Replace(s, Function(m) Show(Read(data, m.Value), Nothing))
        End Function

        ''' <summary>Reads Fields.A.B from the data object, names matched without regard to case.</summary>
        Private Shared Function Read(data As Object, path As String) As Object
            Dim value = If(TypeOf data Is GroupData, DirectCast(data, GroupData).FirstOrDefault(), data)
            For Each name In path.Split("."c).Skip(1)
                If value Is Nothing Then Return Nothing
                Dim prop = value.GetType().GetProperties().FirstOrDefault(Function(p) p.GetIndexParameters().Length = 0 AndAlso
                                                                             String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
                If prop IsNot Nothing Then
                    value = prop.GetValue(value)
                Else
                    Dim field = value.GetType().GetFields().FirstOrDefault(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
                    If field Is Nothing Then Return New FieldError(path)
                    value = field.GetValue(value)
                End If
            Next
            Return value
        End Function

        Private Shared Function Show(value As Object, format As String) As String
            If value Is Nothing Then Return ""
            If Not String.IsNullOrEmpty(format) AndAlso TypeOf value IsNot FieldError AndAlso TypeOf value IsNot String Then
                Return String.Format(format, value)
            End If
            Return Convert.ToString(value)
        End Function

        Private Shared Function Resolve(source As Object) As Object
            ' DataMember is ignored, and a Type is simply instantiated, so the data is the new
            ' object itself. Telerik's ObjectDataSource calls the method or property that
            ' DataMember names on that object and uses its result.
            If TypeOf source Is ObjectDataSource Then source = DirectCast(source, ObjectDataSource).DataSource
            If TypeOf source Is Type Then source = Activator.CreateInstance(DirectCast(source, Type))
            Return source
        End Function

        Private Shared Function AsList(source As Object) As List(Of Object)
            If TypeOf source Is String OrElse TypeOf source IsNot IEnumerable Then Return Nothing
            Return DirectCast(source, IEnumerable).Cast(Of Object)().ToList()
        End Function
    End Class

End Namespace
