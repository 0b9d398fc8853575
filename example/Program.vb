Imports System.IO

''' <summary>
''' A caller's part: builds the report named on the command line (one that loads its own rows),
''' exports it through ReportManager in the format named, and writes it to a file.
''' </summary>
Module Program

    Private Const Usage As String = "Usage: Example.exe DispatchAnywhere|MissingTMServices|TowMagic|TowMagicPro PDF|XLS|MHTML output-file"

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine(Usage)
            Return 2
        End If

        Dim report As Telerik.Reporting.Report
        Select Case args(0)
            Case "DispatchAnywhere"
                report = New DispatchAnywhere()
            Case "MissingTMServices"
                report = New MissingTMServices()
            Case "TowMagic"
                report = New TowMagic()
            Case "TowMagicPro"
                report = New TowMagicPro()
            Case Else
                Console.Error.WriteLine(Usage)
                Return 2
        End Select

        Dim output As MemoryStream
        Select Case args(1).ToUpperInvariant()
            Case "PDF"
                output = ReportManager.GetPDFStream(report)
            Case "XLS"
                output = ReportManager.GetExcelStream(report)
            Case "MHTML"
                output = ReportManager.GetHTMLStream(report)
            Case Else
                Console.Error.WriteLine(Usage)
                Return 2
        End Select

        File.WriteAllBytes(args(2), output.ToArray())
        Console.WriteLine("Wrote " & args(2))
        Return 0
    End Function

End Module
