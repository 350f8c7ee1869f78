' Plain stand-in for the commercial Telerik Reporting library (namespace Telerik.Reporting.Drawing):
' measures, positions and styles. Style, border, colour, alignment, padding, formatting-rule and
' style-sheet members only hold their values; the renderer reads sizes, font size and bold.

Namespace Global.Telerik.Reporting.Drawing

    ''' <summary>A length, kept in PDF points (1/72 inch).</summary>
    Public Structure Unit
        ''' <summary>
        ''' Every length is turned into points when it is made, so Unit.Cm(1) holds 72 / 2.54, about
        ''' 28.35 points. Telerik's Unit instead keeps the value together with its unit type.
        ''' </summary>
        Friend ReadOnly Points As Double

        Private Sub New(points As Double)
            Me.Points = points
        End Sub

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value * 72 / 2.54)
        End Function

        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value * 72 / 25.4)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value)
        End Function
    End Structure

    Public Structure PointU
        Public ReadOnly X As Unit
        Public ReadOnly Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width As Unit
        Public ReadOnly Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Class MarginsU
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Class

    ''' <summary>One value for each side of a box, as borders and padding have.</summary>
    Public Class Sides(Of T)
        Public Property [Default] As T
        Public Property Top As T
        Public Property Bottom As T
        Public Property Left As T
        Public Property Right As T
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit = Unit.Point(10)
        Public Property Bold As Boolean
    End Class

    Public Class Style
        Public Property Visible As Boolean = True
        Public ReadOnly Property Font As New Font
        Public Property Color As System.Drawing.Color
        Public Property BackgroundColor As System.Drawing.Color
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public ReadOnly Property BorderStyle As New Sides(Of BorderType)
        Public ReadOnly Property BorderColor As New Sides(Of System.Drawing.Color)
        Public ReadOnly Property BorderWidth As New Sides(Of Unit)
        Public ReadOnly Property Padding As New Sides(Of Unit)
    End Class

    Public Enum BorderType
        None
        Solid
        [Double]
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum ImageSizeMode
        Stretch
        ScaleProportional
    End Enum

    Public Class FormattingRule
        Public ReadOnly Property Filters As New List(Of Filter)
        Public ReadOnly Property Style As New Style
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector

        Public ReadOnly Property Type As Type

        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

End Namespace

Namespace Global.Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        EW
    End Enum

    Public Class LineShape
        Public ReadOnly Property Direction As LineDirection

        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class

End Namespace
