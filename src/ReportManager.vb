' Renders Telerik report documents into in-memory PDF, XLS or MHTML streams, and looks up company
' data through Entity Framework contexts. The three public render methods differ only in the
' format string they pass to one shared renderer. Both name lookups query the accounts context and
' return an empty string when there is not exactly one match or when an exception occurs.
' GetCompanyEntity reads a server and database pair from the admin context and places them into a
' configured connection-string template to build a per-company context.
Imports System.IO
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports RenbeVio.Accounting.DataEntities
Imports RenbeVio.Accounting.Objects
Imports System.Data.Entity
Imports System.Configuration

Public Class ReportManager

    Private Shared Function getOutputFormatStream(ByRef report As IReportDocument, ByVal outputType As String) As MemoryStream
        Dim reportProcessor As New ReportProcessor()
        Dim result As RenderingResult
        Dim deviceInfo As Hashtable = New Hashtable()
        ' Subset embedding puts only the glyphs the report uses into the output rather than whole
        ' fonts.
        deviceInfo.Add("FontEmbedding", "Subset")

        result = reportProcessor.RenderReport(outputType, report, deviceInfo)

        ' The stream wraps the rendered bytes and starts at position zero, so callers can read it
        ' immediately.
        Return New MemoryStream(result.DocumentBytes)

    End Function

    Public Shared Function GetPDFStream(ByRef report As IReportDocument) As MemoryStream
        Return getOutputFormatStream(report, "PDF")
    End Function

    Public Shared Function GetExcelStream(ByRef report As IReportDocument) As MemoryStream
        Return getOutputFormatStream(report, "XLS")
    End Function

    Public Shared Function GetHTMLStream(ByRef report As IReportDocument) As MemoryStream
        Return getOutputFormatStream(report, "MHTML")
    End Function

    Friend Shared Function GetCompanyName(ByVal accountId As Integer) As String
        Try
            Dim companyName As String = String.Empty
            Dim nameResult As IQueryable(Of String)
            Using dbEnt As New AccountDBEntities
                nameResult = From accounts In dbEnt.Accounts Where accounts.AccountId = accountId Select accountCompanyName = accounts.CompanyName
                ' Count and First each run a query, and zero or several matching accounts leave
                ' the name empty instead of picking one.
                If nameResult.Count = 1 Then
                    companyName = nameResult.First
                End If
            End Using
            Return companyName
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Friend Shared Function GetHtmlCompanyName(ByVal accountId As Integer) As String
        Try
            Dim companyName As String = String.Empty
            Dim nameResult As IQueryable(Of String)
            Using dbEnt As New AccountDBEntities
                nameResult = From accounts In dbEnt.Accounts Where accounts.AccountId = accountId Select accountCompanyName = accounts.CompanyName
                If nameResult.Count = 1 Then
                    companyName = nameResult.First
                End If
            End Using
            ' Only ampersands are escaped, so "A & B" becomes "A &amp; B".
            If (companyName.Contains("&")) Then
                companyName = companyName.Replace("&", "&amp;")
            End If
            Return companyName
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Public Shared Function GetCompanyEntity(ByVal BSCompanyId As Integer) As DACompanyEntities
        Dim returnValue As DACompanyEntities = Nothing

        Using dbEntity As New DAAdminEntities
            Dim CompanyInfo = From company In dbEntity.DACompany Where company.BSCompany_ID = BSCompanyId Select company.CoMainSQL, company.CoDatabase
            ' When several rows share the ID, only the first is used; no row throws instead of
            ' returning Nothing.
            If CompanyInfo.Count > 0 Then
                Dim coMainSQL As String = CompanyInfo.First.CoMainSQL
                Dim coDatabase As String = CompanyInfo.First.CoDatabase
                ' The template's {0} placeholder receives the server value and {1} the database
                ' value.
                Dim companyConnection As String = String.Format(ConfigurationManager.ConnectionStrings("DADBEntities").ConnectionString, coMainSQL, coDatabase)

                ' This context is created outside the Using block, so the caller owns it and must
                ' dispose it.
                returnValue = New DACompanyEntities(companyConnection)
            Else
                Throw New Exception("Company Database was not found.")
            End If
        End Using

        Return returnValue
    End Function


End Class
