' Stand-in for the Telerik Reporting engine, an outside report engine and renderer that no
' registry here serves: it processes a report definition (rows, groups, sections, expressions,
' ItemDataBound and NeedDataSource) and renders every format as plain UTF-8 text: the format and
' device info on the first line, then one line per printed section holding its items' values,
' tab-separated, a bold value written as *value*.
Imports System.Text

Namespace Processing

    ''' <summary>
    ''' A processed item: its evaluated value, a style of its own and the processed items inside it.
    ''' </summary>
    Public Class ProcessingElement
        Public Property Name As String
        Public Property Value As Object
        Public ReadOnly Property Style As New Drawing.Style()
        Public ReadOnly Property ChildElements As New ElementCollection()
        Friend Property Definition As ReportItemBase
    End Class

    Public Class ElementCollection
        Inherits List(Of ProcessingElement)

        Public Overloads Function Find(ByVal name As String, ByVal recursive As Boolean) As ProcessingElement()
            Dim found As New List(Of ProcessingElement)
            For Each element In Me
                If element.Name = name Then found.Add(element)
                If recursive Then found.AddRange(element.ChildElements.Find(name, True))
            Next
            Return found.ToArray()
        End Function
    End Class

    Public Class TextBox
        Inherits ProcessingElement
    End Class

    Public Class HtmlTextBox
        Inherits ProcessingElement
    End Class

    Public Class PictureBox
        Inherits ProcessingElement
    End Class

    Public Class Panel
        Inherits ProcessingElement
    End Class

    Public Class Shape
        Inherits ProcessingElement
    End Class

    Public Class ReportSection
        Inherits ProcessingElement
    End Class

    Public Class DetailSection
        Inherits ReportSection
    End Class

    Public Class Report
        Public Property DataSource As Object
    End Class

    Public Class RenderingResult
        Friend Sub New(ByVal documentBytes As Byte())
            Me.DocumentBytes = documentBytes
        End Sub
        Public ReadOnly Property DocumentBytes As Byte()
    End Class

    Public Class ReportProcessor

        ''' <summary>
        ''' Every format, PDF included, comes out as the same UTF-8 text here, unlike Telerik, which
        ''' renders each format in its own file layout; the deviceInfo entries only go onto the
        ''' first line.
        ''' </summary>
        Public Function RenderReport(ByVal format As String, ByVal reportDocument As IReportDocument, ByVal deviceInfo As Hashtable) As RenderingResult
            Dim definition = DirectCast(reportDocument, Telerik.Reporting.Report)
            Dim processingReport As New Report With {.DataSource = definition.DataSource}
            If processingReport.DataSource Is Nothing Then definition.OnNeedDataSource(processingReport)
            Dim rows As New List(Of Object)
            If TypeOf processingReport.DataSource Is IEnumerable AndAlso Not TypeOf processingReport.DataSource Is String Then
                rows.AddRange(DirectCast(processingReport.DataSource, IEnumerable).Cast(Of Object)())
            End If

            Dim output As New StringBuilder(format)
            If deviceInfo IsNot Nothing Then
                For Each key In deviceInfo.Keys.Cast(Of Object)().OrderBy(Function(k) k.ToString())
                    output.Append(vbTab).Append(key).Append("=").Append(deviceInfo(key))
                Next
            End If
            output.Append(vbLf)
            Dim sections = definition.Items.OfType(Of Telerik.Reporting.ReportSection)()
            ' The page header and page footer print once for the whole report in this stub, which
            ' makes no pages, unlike Telerik, which prints them on every page.
            PrintSection(output, definition, sections.OfType(Of PageHeaderSection)().FirstOrDefault(), rows)
            PrintSection(output, definition, sections.OfType(Of ReportHeaderSection)().FirstOrDefault(), rows)
            PrintGroups(output, definition, 0, sections.OfType(Of Telerik.Reporting.DetailSection)().FirstOrDefault(), rows)
            PrintSection(output, definition, sections.OfType(Of PageFooterSection)().FirstOrDefault(), rows)
            Return New RenderingResult(Encoding.UTF8.GetBytes(output.ToString()))
        End Function

        ''' <summary>
        ''' Prints the groups from this level down, each once per part of the rows, then the
        ''' detail section once per row.
        ''' </summary>
        Private Sub PrintGroups(ByVal output As StringBuilder, ByVal definition As Telerik.Reporting.Report, ByVal level As Integer, ByVal detail As Telerik.Reporting.DetailSection, ByVal rows As List(Of Object))
            If level = definition.Groups.Count Then
                For Each row In rows
                    PrintSection(output, definition, detail, New List(Of Object) From {row})
                Next
                Return
            End If
            Dim group = definition.Groups(level)
            Dim parts As New List(Of List(Of Object)) From {rows}
            If group.Grouping.Count > 0 Then
                parts = rows.GroupBy(Function(row) String.Join(vbTab, group.Grouping.Select(Function(g) Convert.ToString(Expression.Evaluate(g.Expression, definition, New List(Of Object) From {row}))))) _
                    .Select(Function(part) part.ToList()).ToList()
            End If
            For Each part In parts
                PrintSection(output, definition, group.GroupHeader, part)
                PrintGroups(output, definition, level + 1, detail, part)
                PrintSection(output, definition, group.GroupFooter, part)
            Next
        End Sub

        Private Sub PrintSection(ByVal output As StringBuilder, ByVal definition As Telerik.Reporting.Report, ByVal section As Telerik.Reporting.ReportSection, ByVal rows As List(Of Object))
            If section Is Nothing OrElse Not section.Style.Visible Then Return
            Dim values As New List(Of String)
            Collect(Process(section, definition, rows), values)
            output.Append(String.Join(vbTab, values)).Append(vbLf)
        End Sub

        ''' <summary>
        ''' Makes the processing item, then those inside it, and raises its ItemDataBound after
        ''' theirs.
        ''' </summary>
        Private Function Process(ByVal item As ReportItemBase, ByVal definition As Telerik.Reporting.Report, ByVal rows As List(Of Object)) As ProcessingElement
            Dim element As ProcessingElement
            If TypeOf item Is Telerik.Reporting.TextBox Then
                element = New TextBox()
            ElseIf TypeOf item Is Telerik.Reporting.HtmlTextBox Then
                element = New HtmlTextBox()
            ElseIf TypeOf item Is Telerik.Reporting.PictureBox Then
                element = New PictureBox()
            ElseIf TypeOf item Is Telerik.Reporting.Panel Then
                element = New Panel()
            ElseIf TypeOf item Is Telerik.Reporting.DetailSection Then
                element = New DetailSection()
            ElseIf TypeOf item Is Telerik.Reporting.ReportSection Then
                element = New ReportSection()
            Else
                element = New Shape()
            End If
            element.Name = item.Name
            element.Definition = item
            element.Style.Font.Bold = item.Style.Font.Bold
            Dim valued = TryCast(item, ReportItem)
            If valued IsNot Nothing Then element.Value = Expression.EvaluateValue(valued.Value, definition, rows)
            For Each child In item.Items
                element.ChildElements.Add(Process(child, definition, rows))
            Next
            item.OnItemDataBound(element)
            Return element
        End Function

        Private Sub Collect(ByVal element As ProcessingElement, ByVal values As List(Of String))
            For Each child In element.ChildElements
                Dim valued = TryCast(child.Definition, ReportItem)
                If valued IsNot Nothing Then values.Add(Text(child, valued.Format))
                Collect(child, values)
            Next
        End Sub

        Private Function Text(ByVal element As ProcessingElement, ByVal format As String) As String
            Dim value = element.Value
            Dim result As String
            If value Is Nothing Then
                result = ""
            ElseIf TypeOf value Is Byte() Then
                result = String.Format("[{0} bytes]", DirectCast(value, Byte()).Length)
            ElseIf Not String.IsNullOrEmpty(format) Then
                result = String.Format(format, value)
            Else
                result = value.ToString()
            End If
            If element.Style.Font.Bold Then result = "*" & result & "*"
            Return result
        End Function

    End Class

End Namespace
