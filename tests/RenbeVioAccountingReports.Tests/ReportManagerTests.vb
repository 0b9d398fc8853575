Imports RenbeVio.Accounting.Objects
Imports Xunit

Public Class ReportManagerTests

    ''' <summary>
    ''' Only AccountId and DisplayText are set, which is enough for a Discounts row and its company
    ''' lookup.
    ''' </summary>
    Private Shared Function Discount(ByVal accountId As Integer) As AccountService
        Return New AccountService With {.AccountId = accountId, .DisplayText = "Dispatch"}
    End Function

    <Fact>
    Public Sub ExportsRenderWithSubsetFontsFromTheStart()
        Dim report As New Discounts(New List(Of AccountService) From {Discount(1)})
        ' All three streams are expected at position 0, so they can be read from the start without
        ' a Seek. The first line names the format and the font-embedding setting, and the report
        ' title stands on its own line.
        Dim exports = {ReportManager.GetPDFStream(report), ReportManager.GetExcelStream(report), ReportManager.GetHTMLStream(report)}
        Dim formats = {"PDF", "XLS", "MHTML"}
        For i = 0 To 2
            Assert.Equal(0, exports(i).Position)
            Dim text = New IO.StreamReader(exports(i)).ReadToEnd()
            Assert.StartsWith(formats(i) & vbTab & "FontEmbedding=Subset" & vbLf, text)
            Assert.Contains(vbLf & "Discount Report" & vbLf, text)
        Next
    End Sub

    <Fact>
    Public Sub CompanyNameIsGivenOnlyForExactlyOneAccount()
        ' Account 501 appears once, 502 is missing and 503 appears twice. The test expects a
        ' company name only for 501, so both the missing and the duplicated account print an empty
        ' name.
        Clear("AccountDBEntities", "Accounts")
        AddAccount(501, "Acme Towing")
        AddAccount(503, "First Towing")
        AddAccount(503, "Second Towing")

        Dim lines = Render(New Discounts(New List(Of AccountService) From {Discount(501), Discount(502), Discount(503)}))

        ' Service lines are found by the tab-delimited "Dispatch" column, and the company name is
        ' their first column.
        Dim companies = lines.Where(Function(line) line.Contains(vbTab & "Dispatch" & vbTab)).Select(Function(line) line.Split(ControlChars.Tab)(0))
        Assert.Equal({"Acme Towing", "", ""}, companies)
    End Sub

    <Fact>
    Public Sub CompanyNameLookupThatFailsShowsNoName()
        ' Renaming the table makes the company-name query fail. The report must still render, with
        ' an empty company column. Finally restores the table, since later tests share this
        ' database.
        Execute("AccountDBEntities", "RENAME TABLE Accounts TO AccountsAway")
        Try
            Dim lines = Render(New Discounts(New List(Of AccountService) From {Discount(501)}))

            Dim company = lines.Single(Function(line) line.Contains(vbTab & "Dispatch" & vbTab)).Split(ControlChars.Tab)(0)
            Assert.Equal("", company)
        Finally
            Execute("AccountDBEntities", "RENAME TABLE AccountsAway TO Accounts")
        End Try
    End Sub

    <Fact>
    Public Sub CompanyEntityOpensTheCompanysOwnDatabase()
        Clear("DAAdminEntities", "DACompany")
        Dim company = CompanyDatabase("rv_company_a")
        AddCompanyInfo(company, 7, "Acme Dispatch", 2, True)
        ' DACompany row 301 points at rv_company_a on the same server. Reading back its single
        ' CompanyInfo row shows that GetCompanyEntity opened that database.
        Execute("DAAdminEntities", "INSERT INTO DACompany VALUES (@p0, @p1, @p2, @p3, @p4)", 301, "Acme", Server, "rv_company_a", True)

        Using entities = ReportManager.GetCompanyEntity(301)
            Assert.Equal("Acme Dispatch", entities.CompanyInfo.Single().CompanyName)
        End Using
    End Sub

    <Fact>
    Public Sub CompanyEntityOfAnUnknownCompanyIsRefused()
        Clear("DAAdminEntities", "DACompany")

        ' With DACompany empty, id 302 must be refused. Assert.Throws(Of Exception) passes only
        ' when the thrown type is exactly Exception, not a subclass, carrying the message below.
        Dim refused = Assert.Throws(Of Exception)(Function() ReportManager.GetCompanyEntity(302))

        Assert.Equal("Company Database was not found.", refused.Message)
    End Sub

End Class
