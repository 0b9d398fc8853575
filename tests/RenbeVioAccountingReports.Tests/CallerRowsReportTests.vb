Imports RenbeVio.Accounting.Objects
Imports Xunit

''' <summary>
''' The reports that print the rows their caller hands them, with company names from AccountDB.
''' </summary>
Public Class CallerRowsReportTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each fact, so every test starts with Accounts
    ''' holding ids 601, 602 and 603 only. The reports under test take the company name for each row
    ''' from here, by the service's AccountId.
    ''' </summary>
    Public Sub New()
        Clear("AccountDBEntities", "Accounts")
        AddAccount(601, "Smith & Sons")
        AddAccount(602, "Jones Towing")
        AddAccount(603, "Cole Recovery")
    End Sub

    ''' <summary>
    ''' The service Id is the account id plus 9000, so account 601 gives service 9601. The TowMagic
    ''' link tests depend on this to predict the asid value in the link. The status defaults to
    ''' Active when it is left out.
    ''' </summary>
    Private Shared Function Service(ByVal accountId As Integer, ByVal displayText As String, Optional ByVal status As ServiceStatus = ServiceStatus.Active) As AccountService
        Return New AccountService With {.Id = accountId + 9000, .AccountId = accountId, .DisplayText = displayText, .ServiceStatus = status}
    End Function

    <Fact>
    Public Sub AccountManagerReportLinksEachAccountOfTheManager()
        ' Account 601 gets two services and 602 gets one. The second service carries status 99,
        ' which the test expects to print as the bare number "99" in the status column, while
        ' named statuses print by name.
        Dim report As New AccountManagerReport(New List(Of AccountService) From {
            Service(601, "Dispatch"), Service(601, "Mapping", CType(99, ServiceStatus)), Service(602, "Dispatch", ServiceStatus.Suspended)})
        ' ReportParameterCollection finds parameters by name in any case. The manager name goes
        ' into the title line, and the server URL becomes the host of each account link.
        report.ReportParameters(AccountManagerReport.ReportParamAccountManagerName).Value = "Pat Lee"
        report.ReportParameters(AccountManagerReport.ReportParamServerUrl).Value = "accounts.local"

        Dim lines = Render(report)

        Assert.Contains("Accounts Managed By Pat Lee", lines)
        Dim link = "<a href=""http://accounts.local/accountdetails.aspx?accountid={0}"" target=""_blank"">{1}</a>"
        ' In the link, the company name is HTML-encoded ("&" becomes "&amp;"). The index of each
        ' link line marks where that account's block begins.
        Dim first = Array.IndexOf(lines, String.Format(link, 601, "Smith &amp; Sons"))
        Dim second = Array.IndexOf(lines, String.Format(link, 602, "Jones Towing"))
        Assert.True(first > 0 AndAlso second > first)
        ' Takes only the lines strictly between the two links and keeps the service lines among
        ' them. So both services of 601 must sit under 601's link, in list order, each as display
        ' text, a tab, then the status.
        Assert.Equal({"Dispatch" & vbTab & "Active", "Mapping" & vbTab & "99"}, lines.Skip(first + 1).Take(second - first - 1).Where(Function(l) l.StartsWith("Dispatch") OrElse l.StartsWith("Mapping")))
        ' For account 602, exactly one line is expected between its link and its service line.
        Assert.Equal("Dispatch" & vbTab & "Suspended", lines(second + 2))
    End Sub

    <Fact>
    Public Sub AccountsByProductListsTheProductsCustomers()
        Dim first = Service(601, "Dispatch")
        ' Only the first row gets a NextBillDate. The second row's date column must be empty (two
        ' tabs in a row), not a default date.
        first.NextBillDate = New Date(2027, 1, 5)
        Dim lines = Render(New AccountsByProduct(New List(Of AccountService) From {first, Service(602, "Dispatch"), Service(603, "Mapping")}))

        ' Rows are grouped by DisplayText, and each group title is the text wrapped in asterisks.
        Dim title = Array.IndexOf(lines, "*Dispatch Customers*")
        Assert.True(title > 0)
        ' The three lines after the title are the column header and then the two Dispatch rows, in
        ' input order. The date 2027-01-05 is expected as "01/05/2027".
        Assert.Equal({"Account #" & vbTab & "Next Billing Date" & vbTab & "Service Status" & vbTab & "Company Name",
            "601" & vbTab & "01/05/2027" & vbTab & "Active" & vbTab & "Smith & Sons",
            "602" & vbTab & vbTab & "Active" & vbTab & "Jones Towing"}, lines.Skip(title + 1).Take(3))
        ' The first non-empty line after the rows is the group footer, and it counts 2 Dispatch
        ' rows. The Mapping group's footer counts 1.
        Assert.Equal("2" & vbTab & "Dispatch Customers", lines.Skip(title + 4).First(Function(l) l <> ""))
        Assert.Contains("*Mapping Customers*", lines)
        Assert.Contains("1" & vbTab & "Mapping Customers", lines)
    End Sub

    <Fact>
    Public Sub AccountsByServiceStatusGroupsByStatus()
        Dim first = Service(601, "Dispatch")
        ' Only the first service has a payment method. Its expiry of 2027-03-31 is expected as
        ' month and year, "03/2027", and the other rows leave that column empty.
        first.PaymentMethod = New PaymentMethod With {.ExperationDate = New Date(2027, 3, 31)}
        Dim lines = Render(New AccountsByServiceStatus(New List(Of AccountService) From {
            first, Service(602, "Mapping"), Service(603, "Dispatch", ServiceStatus.Suspended)}))

        ' Rows are grouped by ServiceStatus: 601 and 602 under Active and 603 under Suspended.
        ' Each group has a starred title and a count footer (2 and 1).
        Assert.Contains("*Account Services with Active Status*", lines)
        Assert.Contains("601" & vbTab & "03/2027" & vbTab & "Smith & Sons" & vbTab & "Dispatch", lines)
        Assert.Contains("602" & vbTab & vbTab & "Jones Towing" & vbTab & "Mapping", lines)
        Assert.Contains("Active Services" & vbTab & "2", lines)
        Assert.Contains("*Account Services with Suspended Status*", lines)
        Assert.Contains("Suspended Services" & vbTab & "1", lines)
    End Sub

    <Fact>
    Public Sub DiscountExpirationReportNamesTheCompany()
        Dim expired = Service(601, "Dispatch")
        expired.DiscountExpireDate = New Date(2026, 11, 30)

        Dim lines = Render(New DiscountExpirationReport(New List(Of AccountService) From {expired}))

        ' The company name comes from account 601, and DiscountExpireDate is printed after the
        ' display text as 11/30/2026.
        Assert.Contains("601" & vbTab & "Smith & Sons" & vbTab & "Dispatch" & vbTab & "11/30/2026", lines)
    End Sub

    <Fact>
    Public Sub DiscountsPrintAmountDescriptionAndNotes()
        Dim discount = Service(602, "Dispatch")
        discount.DiscountAmount = 12.5D
        discount.DiscountDescription = "Spring offer"
        discount.Notes = "Renews yearly"
        discount.InitialBillDate = New Date(2026, 1, 15)

        Dim lines = Render(New Discounts(New List(Of AccountService) From {discount}))

        ' The amount is expected in the current culture's two-decimal currency format, so the
        ' expected text uses the same format string instead of a fixed symbol. The description and
        ' notes keep their labels, and the initial bill date comes last.
        Assert.Contains(String.Join(vbTab, "Jones Towing", "Dispatch", String.Format("{0:C2}", 12.5D), "Discount Description:Spring offer", "Notes: Renews yearly", "01/15/2026"), lines)
    End Sub

    <Fact>
    Public Sub NonMappedTMServiceLinksToTheSetupPage()
        ' These services get Ids 9601 and 9602. The footer line is expected to count 2, with its
        ' label starting with a space.
        Dim report As New NonMappedTMService(New List(Of AccountService) From {Service(601, "TowMagic"), Service(602, "TowMagic")})
        report.ReportParameters(NonMappedTMService.ReportParamServerUrl).Value = "tm.local"

        Dim lines = Render(report)

        ' The link passes the account id as aid and the service Id as asid, with the "&" between
        ' them encoded as "&amp;".
        Assert.Contains("Smith & Sons" & vbTab & "TowMagic" & vbTab & "<a href=""http://tm.local/towmagicsetup.aspx?aid=601&amp;asid=9601"" target=""_blank"">edit</a>", lines)
        Assert.Contains("2" & vbTab & " Services Without Contractor Info", lines)
    End Sub

    <Fact>
    Public Sub UpdatableTMServicesLinksToTheSetupPage()
        ' This is the same link shape as the non-mapped report, so account 603 gives aid=603 and
        ' asid=9603.
        Dim report As New UpdatableTMServices(New List(Of AccountService) From {Service(603, "TowMagic")})
        report.ReportParameters(UpdatableTMServices.ReportParamServerUrl).Value = "tm.local"

        Dim lines = Render(report)

        Assert.Contains("Cole Recovery" & vbTab & "TowMagic" & vbTab & "<a href=""http://tm.local/towmagicsetup.aspx?aid=603&amp;asid=9603"" target=""_blank"">edit</a>", lines)
    End Sub

    <Fact>
    Public Sub PayingCustomersFormatPhonesByLength()
        Dim customers As New List(Of Account)
        ' Each pair is a primary phone and a fax number. A 7-digit number is expected as 555-1234
        ' and a 10-digit one as (555) 123-4567. A 12-digit one is expected as the 10-digit form
        ' plus " ext." and its last two digits, and an 8-digit one prints as it was given.
        For Each phones In {({"5551234", "555123456789"}), ({"5551234567", "55512345"})}
            customers.Add(New Account With {.CompanyName = "Company " & customers.Count,
                .CompanyContact = New Contact With {.PrimaryPhone = phones(0), .FaxNumber = phones(1), .FirstName = "Ann", .LastName = "Lee"}})
        Next
        ' An account with no contact must still get a line, with empty phone and fax columns.
        customers.Add(New Account With {.CompanyName = "No Contact"})

        Dim lines = Render(New PayingCustomers(customers))

        ' StartsWith leaves the contact-name columns at the end of the line unchecked.
        Assert.Contains(lines, Function(l) l.StartsWith("Company 0" & vbTab & "555-1234" & vbTab & "(555) 123-4567 ext.89" & vbTab))
        Assert.Contains(lines, Function(l) l.StartsWith("Company 1" & vbTab & "(555) 123-4567" & vbTab & "55512345" & vbTab))
        Assert.Contains(lines, Function(l) l.StartsWith("No Contact" & vbTab & vbTab & vbTab))
    End Sub

End Class
