' Stand-in for Telerik Reporting, which can't be had here: the report items that src/ builds its layout from.

Public Class ReportItemBase
    Public Property Name As String
    Public Property Location As Drawing.PointU
    Public Property Size As Drawing.SizeU
    Public ReadOnly Property Style As New Drawing.Style()
    ''' <summary>The items held by this one, in the order they were added.</summary>
    Public ReadOnly Property Items As New List(Of ReportItemBase)()
End Class

Public Class Report
    Inherits ReportItemBase
    Implements System.ComponentModel.ISupportInitialize

    Public ReadOnly Property PageSettings As New PageSettings()
    Public ReadOnly Property StyleSheet As New List(Of Drawing.StyleRule)()
    Public Property Width As Drawing.Unit
    Public Property DataSource As Object

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class PageSettings
    Public ReadOnly Property Margins As New Drawing.MarginsU()
    Public Property PaperKind As System.Drawing.Printing.PaperKind
End Class

Public Class ReportSection
    Inherits ReportItemBase
    Public Property Height As Drawing.Unit
End Class

Public Class PageHeaderSection
    Inherits ReportSection
End Class

Public Class DetailSection
    Inherits ReportSection
End Class

Public Class PageFooterSection
    Inherits ReportSection
End Class

Public Class TextItemBase
    Inherits ReportItemBase
End Class

Public Class TextBox
    Inherits TextItemBase
    ''' <summary>A text, or an expression such as "=Fields.item_desc".</summary>
    Public Property Value As String
    Public Property Format As String
    Public Property CanGrow As Boolean
    Public Property CanShrink As Boolean
    Public Property Multiline As Boolean
End Class

Public Class HtmlTextBox
    Inherits TextItemBase
End Class

Public Class Panel
    Inherits ReportItemBase
End Class

Public Class Shape
    Inherits ReportItemBase
    Public Property ShapeType As Drawing.Shapes.LineShape
End Class

''' <summary>
''' Telerik's InstanceReportSource holds the document as an IReportDocument, whereas this stub types
''' it as Report.
''' </summary>
Public Class InstanceReportSource
    Public Property ReportDocument As Report
End Class
