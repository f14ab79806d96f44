' Stand-in for Telerik Reporting, which no registry here serves: it holds what a report sets and
' renders nothing. These are the Telerik.Reporting.Drawing types that the report designers set.
Namespace Telerik.Reporting.Drawing

    ''' <summary>
    ''' Holds the lengths and style settings that report code assigns: a Unit keeps its own unit
    ''' type and converts through inches in ToUnit, and PointU, SizeU and MarginsU group Units into
    ''' positions, sizes and margins.
    ''' </summary>
    Public Enum UnitType
        Cm
        Mm
        Point
        Pixel
    End Enum

    ''' <summary>
    ''' A length in one unit. A sum is given in the left operand's unit, the right one converted by
    ''' 1 in = 2.54 cm = 25.4 mm = 72 pt = 96 px.
    ''' </summary>
    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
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

        Private Shared Function PerInch(type As UnitType) As Double
            Select Case type
                Case UnitType.Cm : Return 2.54
                Case UnitType.Mm : Return 25.4
                Case UnitType.Point : Return 72
                Case Else : Return 96
            End Select
        End Function

        Public Function ToUnit(type As UnitType) As Unit
            Return New Unit(Value / PerInch(Me.Type) * PerInch(type), type)
        End Function

        Public Shared Operator +(a As Unit, b As Unit) As Unit
            Return New Unit(a.Value + b.ToUnit(a.Type).Value, a.Type)
        End Operator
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

    Public Structure MarginsU
        Public ReadOnly Left As Unit
        Public ReadOnly Right As Unit
        Public ReadOnly Top As Unit
        Public ReadOnly Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Enum BorderType
        None
        Solid
        Dashed
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' Only Middle is defined here, whereas Telerik's VerticalAlign also has Top and Bottom.
    ''' </summary>
    Public Enum VerticalAlign
        Middle
    End Enum

    ''' <summary>One value for each side of a box: borders and padding.</summary>
    Public Class Sides(Of T)
        Public Property Top As T
        Public Property Bottom As T
        Public Property Left As T
        Public Property Right As T
    End Class

    Public Class Font
        Public Property Bold As Boolean
        Public Property Size As Unit
        Public Property Name As String
    End Class

    Public Class Style
        Public ReadOnly Property BorderStyle As New Sides(Of BorderType)
        Public ReadOnly Property BorderWidth As New Sides(Of Unit)
        Public ReadOnly Property BorderColor As New Sides(Of System.Drawing.Color)
        Public ReadOnly Property Padding As New Sides(Of Unit)
        Public ReadOnly Property Font As New Font
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public Property Color As System.Drawing.Color
        Public Property BackgroundColor As System.Drawing.Color
        Public Property LineWidth As Unit
        Public Property Visible As Boolean = True
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public ReadOnly Property Type As System.Type

        Public Sub New(type As System.Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

End Namespace
