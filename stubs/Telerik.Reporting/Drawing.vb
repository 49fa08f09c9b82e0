' Stand-in for Telerik Reporting, which can't be had here: the sizes and styles that src/ sets on its items.

Namespace Drawing

    ''' <summary>
    ''' Telerik's Unit records its kind as a UnitType enum value rather than a string and supports
    ''' arithmetic and conversion, which this stub does not.
    ''' </summary>
    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As String

        Private Sub New(value As Double, type As String)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, "inch")
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, "point")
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
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Enum BorderType
        Solid
    End Enum

    ''' <summary>
    ''' Telerik's HorizontalAlign also has Left and Justify, which this stub lacks.
    ''' </summary>
    Public Enum HorizontalAlign
        Center
        Right
    End Enum

    Public Enum LineStyle
        Solid
    End Enum

    Public Class Style
        Public Property BackgroundColor As System.Drawing.Color
        Public Property Color As System.Drawing.Color
        Public ReadOnly Property Font As New Font()
        Public Property TextAlign As HorizontalAlign
        Public ReadOnly Property BorderStyle As New BorderStyle()
        Public ReadOnly Property BorderWidth As New BorderWidth()
        Public Property LineStyle As LineStyle
        Public Property LineWidth As Unit
        Public ReadOnly Property Padding As New Padding()
    End Class

    Public Class Font
        Public Property Bold As Boolean
        Public Property Size As Unit
        Public Property Underline As Boolean
    End Class

    Public Class BorderStyle
        Public Property [Default] As BorderType
        Public Property Left As BorderType
    End Class

    Public Class BorderWidth
        Public Property [Default] As Unit
    End Class

    Public Class Padding
        Public Property Left As Unit
        Public Property Right As Unit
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
        Public ReadOnly Property Selectors As New List(Of ISelector)()
        Public ReadOnly Property Style As New Style()
    End Class

    Namespace Shapes

        Public Enum LineDirection
            NS
        End Enum

        Public Class LineShape
            Public ReadOnly Property Direction As LineDirection

            Public Sub New(direction As LineDirection)
                Me.Direction = direction
            End Sub
        End Class

    End Namespace

End Namespace
