' Stand-in for the Telerik Reporting engine, an outside report engine and renderer that no
' registry here serves: the expressions that the reports' values and groupings use. It knows
' Fields.Name, Fields.[Name], Fields.A.B, Parameters.Name (names in any case), "string" literals,
' + (joins text when a side is text), Count(expr) over the rows in scope, NOW(), PageNumber, and a
' Shared function of the report's assembly called by its full name.
Imports System.Reflection
Imports System.Text.RegularExpressions

Namespace Processing

    Friend Class Expression

        Private ReadOnly _text As String
        Private ReadOnly _report As Telerik.Reporting.Report
        Private ReadOnly _rows As List(Of Object)
        Private _position As Integer

        Private Sub New(ByVal text As String, ByVal report As Telerik.Reporting.Report, ByVal rows As List(Of Object))
            _text = text
            _report = report
            _rows = rows
        End Sub

        ''' <summary>
        ''' The value of an item: "=expression", text with {expression} parts, or the object itself.
        ''' </summary>
        Public Shared Function EvaluateValue(ByVal value As Object, ByVal report As Telerik.Reporting.Report, ByVal rows As List(Of Object)) As Object
            Dim text = TryCast(value, String)
            If text Is Nothing Then Return value
            If text.StartsWith("=") Then Return Evaluate(text, report, rows)
            Return Regex.Replace(text, "\{([^{}]*)\}", Function(m) Convert.ToString(Evaluate(m.Groups(1).Value, report, rows)))
        End Function

        ''' <summary>
        ''' The value of an expression, with or without its leading "=", over the rows in scope.
        ''' </summary>
        Public Shared Function Evaluate(ByVal text As String, ByVal report As Telerik.Reporting.Report, ByVal rows As List(Of Object)) As Object
            Dim expression As New Expression(text.TrimStart("="c), report, rows)
            Dim result = expression.ParseSum()
            expression.SkipSpaces()
            If expression._position < expression._text.Length Then Throw New FormatException("Unexpected text in expression: " & text)
            Return result
        End Function

        Private Sub SkipSpaces()
            While _position < _text.Length AndAlso Char.IsWhiteSpace(_text(_position))
                _position += 1
            End While
        End Sub

        Private Function Accept(ByVal c As Char) As Boolean
            SkipSpaces()
            If _position < _text.Length AndAlso _text(_position) = c Then
                _position += 1
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Plus is the only operator here; Telerik expressions also take minus, times, divide,
        ''' comparisons and And/Or, which end in a FormatException in this stub.
        ''' </summary>
        Private Function ParseSum() As Object
            Dim left = ParseTerm()
            While Accept("+"c)
                Dim right = ParseTerm()
                If TypeOf left Is String OrElse TypeOf right Is String Then
                    left = String.Concat(left, right)
                Else
                    left = left + right
                End If
            End While
            Return left
        End Function

        Private Function ParseTerm() As Object
            SkipSpaces()
            If _position >= _text.Length Then Throw New FormatException("Missing value in expression: " & _text)
            If _text(_position) = """"c Then Return ParseString()
            Dim path As New List(Of String) From {ParseName()}
            While Accept("."c)
                path.Add(ParseName())
            End While
            If Not Accept("("c) Then Return Resolve(path)

            Dim name = String.Join(".", path)
            Dim arguments As New List(Of Object)
            Dim argumentStart = _position
            If Not Accept(")"c) Then
                Do
                    arguments.Add(ParseSum())
                Loop While Accept(","c)
                If Not Accept(")"c) Then Throw New FormatException("Missing ) in expression: " & _text)
            End If
            If name.Equals("Count", StringComparison.OrdinalIgnoreCase) Then
                Dim argument = _text.Substring(argumentStart, _position - 1 - argumentStart)
                Return _rows.Where(Function(row) Evaluate(argument, _report, New List(Of Object) From {row}) IsNot Nothing).Count()
            End If
            If name.Equals("NOW", StringComparison.OrdinalIgnoreCase) Then Return Date.Now
            Return CallShared(path, arguments)
        End Function

        Private Function ParseString() As String
            Dim result As New System.Text.StringBuilder()
            _position += 1
            Do
                If _position >= _text.Length Then Throw New FormatException("Unclosed string in expression: " & _text)
                Dim c = _text(_position)
                _position += 1
                If c = """"c Then
                    If _position < _text.Length AndAlso _text(_position) = """"c Then
                        _position += 1
                    Else
                        Return result.ToString()
                    End If
                End If
                result.Append(c)
            Loop
        End Function

        Private Function ParseName() As String
            SkipSpaces()
            Dim start = _position
            If Accept("["c) Then
                Dim close = _text.IndexOf("]"c, _position)
                If close < 0 Then Throw New FormatException("Unclosed [ in expression: " & _text)
                _position = close + 1
                Return _text.Substring(start + 1, close - start - 1)
            End If
            While _position < _text.Length AndAlso (Char.IsLetterOrDigit(_text(_position)) OrElse _text(_position) = "_"c)
                _position += 1
            End While
            If _position = start Then Throw New FormatException("Name expected in expression: " & _text)
            Return _text.Substring(start, _position - start)
        End Function

        ''' <summary>
        ''' Fields.* reads the first row in scope (Nothing past a Nothing), Parameters.* a report
        ''' parameter's value.
        ''' </summary>
        Private Function Resolve(ByVal path As List(Of String)) As Object
            Select Case path(0).ToUpperInvariant()
                Case "FIELDS"
                    Dim value As Object = _rows.FirstOrDefault()
                    For Each name In path.Skip(1)
                        If value Is Nothing Then Return Nothing
                        Dim member = value.GetType().GetProperty(name, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                        If member Is Nothing Then Throw New MissingMemberException(value.GetType().Name, name)
                        value = member.GetValue(value, Nothing)
                    Next
                    Return value
                Case "PARAMETERS"
                    ' Names after the second are ignored, so both Telerik's own form
                    ' Parameters.Name.Value and the short Parameters.Name give the parameter's
                    ' value here.
                    Dim parameter = _report.ReportParameters(path(1))
                    If parameter Is Nothing Then Throw New ArgumentException("No report parameter " & path(1))
                    Return parameter.Value
                Case "PAGENUMBER"
                    ' Always 1 in this stub, which makes no pages, unlike Telerik, where
                    ' PageNumber is the current page's number.
                    Return 1
            End Select
            Throw New FormatException("Unknown name in expression: " & String.Join(".", path))
        End Function

        Private Function CallShared(ByVal path As List(Of String), ByVal arguments As List(Of Object)) As Object
            Dim typeName = String.Join(".", path.Take(path.Count - 1))
            Dim type = _report.GetType().Assembly.GetType(typeName, True, True)
            Dim method = type.GetMethod(path.Last(), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.IgnoreCase)
            If method Is Nothing Then Throw New MissingMethodException(typeName, path.Last())
            Dim parameters = method.GetParameters()
            Dim values = arguments.Select(Function(a, i) If(a Is Nothing, Nothing, Convert.ChangeType(a, parameters(i).ParameterType))).ToArray()
            Return method.Invoke(Nothing, values)
        End Function

    End Class

End Namespace
