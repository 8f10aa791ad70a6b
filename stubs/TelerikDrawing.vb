' Stand-in for the Telerik Reporting engine (namespace Telerik.Reporting.Drawing), which
' cannot be had here: plain data types that keep what the designer files set.
Imports System.Drawing

Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Pica
        Inch
        Mm
        Cm
    End Enum

    Public Structure Unit
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Sub New(value As Double)
            Me.New(value, UnitType.Pixel)
        End Sub

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function
        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function
        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function
        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function
        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Private Shared Function PointsPer(type As UnitType) As Double
            Select Case type
                Case UnitType.Pixel : Return 0.75
                Case UnitType.Pica : Return 12.0
                Case UnitType.Inch : Return 72.0
                Case UnitType.Mm : Return 72.0 / 25.4
                Case UnitType.Cm : Return 72.0 / 2.54
                Case Else : Return 1.0
            End Select
        End Function

        ''' <summary>The same length in another unit type.</summary>
        Public Function [To](type As UnitType) As Unit
            Return New Unit(Value * PointsPer(Me.Type) / PointsPer(type), type)
        End Function

        Public Shared Operator +(a As Unit, b As Unit) As Unit
            If a.Value = 0 Then Return b
            Return New Unit(a.Value + b.To(a.Type).Value, a.Type)
        End Operator

        Public Shared Operator -(a As Unit, b As Unit) As Unit
            If a.Value = 0 Then Return New Unit(-b.Value, b.Type)
            Return New Unit(a.Value - b.To(a.Type).Value, a.Type)
        End Operator

        Public Shared Operator *(a As Unit, factor As Double) As Unit
            Return New Unit(a.Value * factor, a.Type)
        End Operator

        Public Shared Operator /(a As Unit, divisor As Double) As Unit
            Return New Unit(a.Value / divisor, a.Type)
        End Operator

        Public Overrides Function ToString() As String
            Return Value.ToString(Globalization.CultureInfo.InvariantCulture) & Type.ToString().ToLowerInvariant()
        End Function
    End Structure

    Public Structure SizeU
        Public Property Width As Unit
        Public Property Height As Unit
        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure PointU
        Public Property X As Unit
        Public Property Y As Unit
        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Class MarginsU
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Sub New()
        End Sub
        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Class

    Public Enum BorderType
        None
        Solid
        Dashed
        Dotted
        [Double]
        Hidden
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum ImageSizeMode
        AutoSize
        Center
        Normal
        ScaleProportional
        Stretch
        Fit
    End Enum

    Public Enum LineStyle
        Solid
        Dashed
        Dotted
    End Enum

    Public Class FontStyle
        Public Property Name As String = "Arial"
        Public Property Size As Unit = Unit.Point(10)
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class BorderStyle
        Public Property [Default] As BorderType
        Public Property Left As BorderType
        Public Property Right As BorderType
        Public Property Top As BorderType
        Public Property Bottom As BorderType
    End Class

    Public Class BorderWidth
        Public Property [Default] As Unit
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit
    End Class

    Public Class BorderColor
        Public Property [Default] As Color
        Public Property Left As Color
        Public Property Right As Color
        Public Property Top As Color
        Public Property Bottom As Color
    End Class

    Public Class Padding
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit
    End Class

    Public Class Style
        Public ReadOnly Property Font As New FontStyle
        Public ReadOnly Property BorderStyle As New BorderStyle
        Public ReadOnly Property BorderWidth As New BorderWidth
        Public ReadOnly Property BorderColor As New BorderColor
        Public ReadOnly Property Padding As New Padding
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public Property Color As Color
        Public Property BackgroundColor As Color
        Public Property LineWidth As Unit
        Public Property LineStyle As LineStyle
        Public Property LineColor As Color
        Public Property Visible As Boolean = True
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public Property Type As Type
        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

    Public Class FormattingRule
        Public ReadOnly Property Filters As New List(Of Filter)
        Public ReadOnly Property Style As New Style
    End Class

End Namespace

Namespace Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        EW
        NS
        TopLeftToBottomRight
        TopRightToBottomLeft
    End Enum

    Public Interface IShapeType
    End Interface

    Public Class LineShape
        Implements IShapeType
        Public Property Direction As LineDirection
        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class

End Namespace
