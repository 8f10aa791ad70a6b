' Stand-in for the Telerik Reporting engine (namespace Telerik.Reporting), which cannot be had
' here: plain report items that keep what the designer files set and hold their children, so
' that the project's code and the text renderer in TelerikProcessing.vb can walk them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Enum DockingStyle
        None
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    <Flags>
    Public Enum AnchoringStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PageBreak
        None
        Before
        After
        BeforeAndAfter
    End Enum

    ''' <summary>
    ''' This stub has six operators. Telerik's FilterOperator also has Like, NotLike, In, NotIn,
    ''' TopN, BottomN, TopPercent and BottomPercent, which designer code cannot use here.
    ''' </summary>
    Public Enum FilterOperator
        Equal
        NotEqual
        GreaterThan
        GreaterOrEqual
        LessThan
        LessOrEqual
    End Enum

    Public Class Filter
        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String
        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    Public Class Binding
        Public Property PropertyPath As String
        Public Property Expression As String
        Public Sub New()
        End Sub
        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
    End Class

    Public Class Grouping
        Public Property Expression As String
        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    ''' <summary>The children of a report, section, panel or table.</summary>
    Public Class ReportItemCollection
        Inherits Collection(Of ReportItemBase)

        Private ReadOnly owner As ReportItemBase

        Friend Sub New(owner As ReportItemBase)
            Me.owner = owner
        End Sub

        Public Sub AddRange(items As IEnumerable(Of ReportItemBase))
            For Each child In items
                Add(child)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ReportItemBase)
            MyBase.InsertItem(index, item)
            item.Parent = owner
        End Sub

        ''' <summary>The items of this name, among the children or, when recursive, below them.</summary>
        Public Function Find(name As String, recursive As Boolean) As ReportItemBase()
            Dim found As New List(Of ReportItemBase)
            For Each child In Me
                If String.Equals(child.Name, name, StringComparison.OrdinalIgnoreCase) Then found.Add(child)
                If recursive Then found.AddRange(child.Items.Find(name, True))
            Next
            Return found.ToArray()
        End Function
    End Class

    Public MustInherit Class ReportItemBase
        Implements ISupportInitialize

        Public Property Name As String
        Public Property StyleName As String
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Items As ReportItemCollection
        Public ReadOnly Property Bindings As New List(Of Binding)
        Public ReadOnly Property ConditionalFormatting As New List(Of FormattingRule)
        Public Property Parent As ReportItemBase

        Public Event ItemDataBinding As EventHandler
        Public Event ItemDataBound As EventHandler

        Protected Sub New()
            Items = New ReportItemCollection(Me)
        End Sub

        ''' <summary>As in Telerik, the same flag as Style.Visible.</summary>
        Public Property Visible As Boolean
            Get
                Return Style.Visible
            End Get
            Set(value As Boolean)
                Style.Visible = value
            End Set
        End Property

        Friend Sub OnItemDataBinding()
            ' The sender here is this definition item. Telerik passes the processing item from
            ' Telerik.Reporting.Processing instead, so a handler that casts sender to a processing
            ' type fails under this stub.
            RaiseEvent ItemDataBinding(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnItemDataBound()
            RaiseEvent ItemDataBound(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class ReportItem
        Inherits ReportItemBase

        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Docking As DockingStyle
        Public Property Anchoring As AnchoringStyles
        Public Property KeepTogether As Boolean = True

        Public Property Width As Unit
            Get
                Return Size.Width
            End Get
            Set(value As Unit)
                Size = New SizeU(value, Size.Height)
            End Set
        End Property

        Public Property Height As Unit
            Get
                Return Size.Height
            End Get
            Set(value As Unit)
                Size = New SizeU(Size.Width, value)
            End Set
        End Property

        Public Property Left As Unit
            Get
                Return Location.X
            End Get
            Set(value As Unit)
                Location = New PointU(value, Location.Y)
            End Set
        End Property

        Public Property Top As Unit
            Get
                Return Location.Y
            End Get
            Set(value As Unit)
                Location = New PointU(Location.X, value)
            End Set
        End Property
    End Class

    Public MustInherit Class TextItemBase
        Inherits ReportItem
        Public Property Value As String
        Public Property Format As String
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property TextWrap As Boolean = True
        Public Property Angle As Double
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class PictureBox
        Inherits ReportItem
        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
        Public Property MimeType As String
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Shapes.IShapeType
        Public Property Stretch As Boolean
        Public Property Angle As Double
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    Public Class Barcode
        Inherits ReportItem
        Public Property Value As String
        Public Property Encoder As Barcodes.Encoder
        Public Property BarAlign As HorizontalAlign
        Public Property [Module] As Unit
        Public Property Stretch As Boolean
        Public Property Angle As Double
    End Class

    Public Class ObjectDataSource
        Implements ISupportInitialize
        Public Property Name As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    Public Class TableCell
        Public Property ReportItem As ReportItem
        Public Property RowSpan As Integer = 1
        Public Property ColumnSpan As Integer = 1
    End Class

    Public Class TableBodyColumn
        Public Property Width As Unit
        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public Property Height As Unit
        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Class TableBody
        Private ReadOnly cells As New Dictionary(Of Tuple(Of Integer, Integer), TableCell)
        Public ReadOnly Property Columns As New List(Of TableBodyColumn)
        Public ReadOnly Property Rows As New List(Of TableBodyRow)

        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItem,
                                  Optional rowSpan As Integer = 1, Optional columnSpan As Integer = 1)
            cells(Tuple.Create(rowIndex, columnIndex)) = New TableCell With {.ReportItem = item, .RowSpan = rowSpan, .ColumnSpan = columnSpan}
        End Sub

        ''' <summary>The cell at this row and column; an empty one where nothing was set.</summary>
        Default Public ReadOnly Property Item(rowIndex As Integer, columnIndex As Integer) As TableCell
            Get
                Dim cell As TableCell = Nothing
                If Not cells.TryGetValue(Tuple.Create(rowIndex, columnIndex), cell) Then
                    cell = New TableCell
                    cells(Tuple.Create(rowIndex, columnIndex)) = cell
                End If
                Return cell
            End Get
        End Property
    End Class

    Public Class TableGroup
        Public Property Name As String
        Public Property ReportItem As ReportItem
        Public ReadOnly Property ChildGroups As New List(Of TableGroup)
        Public ReadOnly Property Groupings As New List(Of Grouping)
        Public ReadOnly Property Filters As New List(Of Filter)

        ''' <summary>The older name of Groupings.</summary>
        Public ReadOnly Property Grouping As List(Of Telerik.Reporting.Grouping)
            Get
                Return Groupings
            End Get
        End Property
    End Class

    Public Class Table
        Inherits ReportItem
        Public Property DataSource As Object
        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property ColumnGroups As New List(Of TableGroup)
        Public ReadOnly Property RowGroups As New List(Of TableGroup)
        Public Property ColumnHeadersPrintOnEveryPage As Boolean
        Public Property RowHeadersPrintOnEveryPage As Boolean
    End Class

    Public MustInherit Class ReportSectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
        Public Property KeepTogether As Boolean = True
        Public Property PageBreak As PageBreak
        Public Property PrintOnFirstPage As Boolean = True
        Public Property PrintOnLastPage As Boolean = True
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class PageHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class PageFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class DetailSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New List(Of Grouping)
        Public ReadOnly Property Filters As New List(Of Filter)
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property Margins As New MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property ColumnCount As Integer = 1
    End Class

    Public Class Report
        Inherits ReportItemBase
        Public Property DataSource As Object
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)
        Public Property Width As Unit
    End Class

    Public MustInherit Class ReportSource
    End Class

    Public Class InstanceReportSource
        Inherits ReportSource
        Public Property ReportDocument As Report
    End Class

End Namespace

Namespace Telerik.Reporting.Barcodes

    Public MustInherit Class Encoder
    End Class

    ''' <summary>
    ''' EAN13Encoder is the only encoder this stub has. Telerik's Barcodes namespace also offers
    ''' others, such as Code128Encoder and QRCodeEncoder.
    ''' </summary>
    Public Class EAN13Encoder
        Inherits Encoder
    End Class

End Namespace
