' Stand-in for the Telerik Reporting engine, an outside report engine and renderer that no
' registry here serves: the report definition, its sections, items, groups and parameters, with
' only the members that the reports use. Processing.ReportProcessor reads them.
Imports System.ComponentModel

Public Interface IReportDocument
End Interface

Public MustInherit Class ReportItemBase
    Public Property Name As String
    Public Property StyleName As String
    Public ReadOnly Property Style As New Drawing.Style()
    Public Property Location As Drawing.PointU
    Public Property Size As Drawing.SizeU
    ''' <summary>
    ''' The items inside this one, printed in this order.
    ''' </summary>
    Public ReadOnly Property Items As New List(Of ReportItemBase)

    ''' <summary>
    ''' Raised once the item is processed, with its Processing item as sender.
    ''' </summary>
    Public Event ItemDataBound As EventHandler

    Friend Sub OnItemDataBound(ByVal processingItem As Processing.ProcessingElement)
        RaiseEvent ItemDataBound(processingItem, EventArgs.Empty)
    End Sub
End Class

''' <summary>
''' An item that prints a value: text that starts with "=" is an expression, any other text may
''' embed {expression} parts, and other objects print as they are, through Format when it is set.
''' </summary>
Public MustInherit Class ReportItem
    Inherits ReportItemBase
    Public Property Value As Object
    Public Property Format As String
End Class

Public Class TextBox
    Inherits ReportItem
    Public Property TextWrap As Boolean
End Class

Public Class HtmlTextBox
    Inherits ReportItem
End Class

Public Class PictureBox
    Inherits ReportItem
    Public Property MimeType As String
    Public Property Sizing As Drawing.ImageSizeMode
End Class

Public Class Panel
    Inherits ReportItemBase
End Class

Public Class Shape
    Inherits ReportItemBase
    Public Property ShapeType As Drawing.Shapes.ShapeBase
    Public Property Stretch As Boolean
End Class

Public MustInherit Class ReportSection
    Inherits ReportItemBase
    Public Property Height As Drawing.Unit
    Public Property PrintOnEveryPage As Boolean
    Public Property KeepTogether As Boolean
End Class

Public Class ReportHeaderSection
    Inherits ReportSection
End Class

Public Class PageHeaderSection
    Inherits ReportSection
End Class

Public Class PageFooterSection
    Inherits ReportSection
End Class

Public Class GroupHeaderSection
    Inherits ReportSection
End Class

Public Class GroupFooterSection
    Inherits ReportSection
End Class

Public Class DetailSection
    Inherits ReportSection
End Class

Namespace Data

    Public Class Grouping
        Public Sub New(ByVal expression As String)
            Me.Expression = expression
        End Sub
        Public ReadOnly Property Expression As String
    End Class

End Namespace

''' <summary>
''' Splits the rows by its Grouping expressions (none: one group) and prints its header and footer
''' around each part.
''' </summary>
Public Class Group
    Public Property Bookmark As Object
    Public Property GroupHeader As GroupHeaderSection
    Public Property GroupFooter As GroupFooterSection
    Public ReadOnly Property Grouping As New List(Of Data.Grouping)
End Class

Public Class ReportParameter
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameterCollection
    Inherits ObjectModel.Collection(Of ReportParameter)

    ''' <summary>
    ''' The parameter of that name, whatever its case; Nothing when there is none.
    ''' </summary>
    Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportParameter
        Get
            Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
        End Get
    End Property
End Class

Public Class PageSettings
    Public Property Landscape As Boolean
    Public ReadOnly Property Margins As New Drawing.MarginsU()
    Public Property PaperKind As System.Drawing.Printing.PaperKind
    Public Property PaperSize As Drawing.SizeU
End Class

Public Class Report
    Inherits ReportItemBase
    Implements IReportDocument, ISupportInitialize

    ''' <summary>
    ''' A list gives the rows; a Type gives none; Nothing raises NeedDataSource when processed.
    ''' </summary>
    Public Property DataSource As Object
    Public ReadOnly Property Groups As New List(Of Group)
    Public ReadOnly Property ReportParameters As New ReportParameterCollection()
    Public ReadOnly Property PageSettings As New PageSettings()
    Public ReadOnly Property StyleSheet As New List(Of Drawing.StyleRule)
    Public Property Width As Drawing.Unit

    ''' <summary>
    ''' Raised when the report is processed without a DataSource, with the Processing.Report as
    ''' sender; the handler sets that report's DataSource.
    ''' </summary>
    Public Event NeedDataSource As EventHandler

    Friend Sub OnNeedDataSource(ByVal processingReport As Processing.Report)
        RaiseEvent NeedDataSource(processingReport, EventArgs.Empty)
    End Sub

    Private Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Private Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
