' Stand-in for the Telerik Reporting engine, an outside report engine and renderer that no
' registry here serves: the layout and style types that the reports set. Only Style.Visible and
' Style.Font.Bold are read when a report is processed; the rest are plain properties.
Imports System.Drawing

Namespace Drawing

    ''' <summary>
    ''' This stub has only Inch and Point; Telerik's UnitType also has Pixel, Cm, Mm and others.
    ''' </summary>
    Public Enum UnitType
        Inch
        Point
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

    Public Enum BorderType
        None
        Solid
    End Enum

    ''' <summary>
    ''' Only Stretch here; Telerik's ImageSizeMode also has AutoSize, Center, Normal and
    ''' ScaleProportional.
    ''' </summary>
    Public Enum ImageSizeMode
        Stretch
    End Enum

    Public Class Unit
        Public Sub New(ByVal value As Double, ByVal type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType
    End Class

    Public Class SizeU
        Public Sub New(ByVal width As Unit, ByVal height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
        Public ReadOnly Property Width As Unit
        Public ReadOnly Property Height As Unit
    End Class

    Public Class PointU
        Public Sub New(ByVal x As Unit, ByVal y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
        Public ReadOnly Property X As Unit
        Public ReadOnly Property Y As Unit
    End Class

    Public Class MarginsU
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Strikeout As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class BorderStyle
        Public Property [Default] As BorderType
        Public Property Top As BorderType
        Public Property Bottom As BorderType
        Public Property Left As BorderType
        Public Property Right As BorderType
    End Class

    Public Class BorderColor
        Public Property [Default] As Color
    End Class

    ''' <summary>
    ''' Only Right here, unlike Telerik's Padding, which also has Left, Top and Bottom.
    ''' </summary>
    Public Class Padding
        Public Property Right As Unit
    End Class

    Public Class Style
        Public Property BackgroundColor As Color
        Public Property Color As Color
        Public ReadOnly Property Font As New Font()
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public ReadOnly Property BorderStyle As New BorderStyle()
        Public ReadOnly Property BorderColor As New BorderColor()
        Public ReadOnly Property Padding As New Padding()
        Public Property LineWidth As Unit
        ''' <summary>
        ''' A section whose style is not visible is not printed.
        ''' </summary>
        Public Property Visible As Boolean = True
    End Class

    Public Interface ISelector
    End Interface

    Public Class StyleSelector
        Implements ISelector
        Public Sub New(ByVal styleName As String)
            Me.StyleName = styleName
        End Sub
        Public ReadOnly Property StyleName As String
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style()
    End Class

End Namespace

Namespace Drawing.Shapes

    ''' <summary>
    ''' Only EW in this stub; Telerik's LineDirection also has NS and the two diagonals.
    ''' </summary>
    Public Enum LineDirection
        EW
    End Enum

    Public MustInherit Class ShapeBase
    End Class

    Public Class LineShape
        Inherits ShapeBase
        Public Sub New(ByVal direction As LineDirection)
            Me.Direction = direction
        End Sub
        Public ReadOnly Property Direction As LineDirection
    End Class

    Public Class PolygonShape
        Inherits ShapeBase
        Public Sub New(ByVal sides As Integer, ByVal startAngle As Double, ByVal roundness As Integer)
            Me.Sides = sides
            Me.StartAngle = startAngle
            Me.Roundness = roundness
        End Sub
        Public ReadOnly Property Sides As Integer
        Public ReadOnly Property StartAngle As Double
        Public ReadOnly Property Roundness As Integer
    End Class

End Namespace
