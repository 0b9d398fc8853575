Imports RenbeVio.Accounting.Objects
Imports Xunit

''' <summary>
''' The reports that load their own rows from DAAdmin, the company databases, DAAssistant and
''' AccountDB.
''' </summary>
Public Class OwnRowsReportTests

    ''' <summary>
    ''' Each test starts with only billing services 1 and 2 and statuses 1 and 2 in AccountDB. The
    ''' company, user, motor-club link and call tables start empty.
    ''' </summary>
    Public Sub New()
        ResetBilling()
        Clear("DAAdminEntities", "DACompany")
        Clear("DAAssistantEntities", "DAAUserMC", "DAAUser", "DDCallLog")
    End Sub

    ''' <summary>
    ''' The DACompany columns are the id, the name, the App.config server, the company database name
    ''' and an active flag that may be null.
    ''' </summary>
    Private Shared Sub AddCompany(ByVal id As Integer, ByVal name As String, ByVal database As String, ByVal active As Boolean?)
        Execute("DAAdminEntities", "INSERT INTO DACompany VALUES (@p0, @p1, @p2, @p3, @p4)", id, name, Server, database, active)
    End Sub

    <Fact>
    Public Sub DispatchAnywhereChecksEachActiveCompanysBilling()
        ' Arguments: CompanyInfo id, name, DALevel, status. Database rv_da_100 has companies 1 and
        ' 2 active and company 3 inactive.
        Dim acme = CompanyDatabase("rv_da_100")
        AddCompanyInfo(acme, 1, "Acme Dispatch", 42, True)
        AddCompanyInfo(acme, 2, "Acme Old", 1, True)
        AddCompanyInfo(acme, 3, "Acme Closed", 60, False)
        AddCompany(100, "Acme", "rv_da_100", True)
        ' Arguments: service id, BscId (the DACompany id), company id within that database,
        ' billing service, status. This row links company 100's company 1 to service 1 with status
        ' 1.
        AddAccountService(1, 100, 1, 1, 1)
        Dim shared200 = CompanyDatabase("rv_da_200")
        AddCompanyInfo(shared200, 1, "North", 2, True)
        AddCompanyInfo(shared200, 2, "South", 65, True)
        AddCompanyInfo(shared200, 3, "West", 2, False)
        ' Company 200 shares one database among several CompanyInfo rows. The expected output
        ' gives one line each to the active North and South, keyed "200,1" and "200,2", while
        ' Acme's line is keyed "100" alone.
        AddCompany(200, "Shared", "rv_da_200", True)
        AddAccountService(2, 200, 1, 1, 1)
        ' South has two matching billing rows (3 and 4), and the test expects "*Multiple Services
        ' Found*" in place of a service name.
        AddAccountService(3, 200, 2, 1, 1)
        AddAccountService(4, 200, 2, 1, 1)
        ' Gamma's database has no CompanyInfo rows, so its line is expected to show "*No DALevel
        ' Set*". Its billing rows pair service 1 with status 2 and service 2 with status 1, and
        ' neither counts, giving "*No Service Found*".
        CompanyDatabase("rv_da_300")
        AddCompany(300, "Gamma", "rv_da_300", True)
        AddAccountService(5, 300, 0, 1, 2)
        AddAccountService(6, 300, 0, 2, 1)
        ' Companies 400 (inactive) and 500 (null flag) point at an existing database but must
        ' produce no line, and neither may the inactive CompanyInfo row West.
        AddCompany(400, "Closed", "rv_da_100", False)
        AddCompany(500, "Unknown", "rv_da_100", Nothing)

        Dim lines = Render(New DispatchAnywhere())

        ' The data lines follow the header line that starts with "Company" and a tab. Take(4) with
        ' Assert.Equal fixes both the four lines and their order.
        Dim rows = lines.SkipWhile(Function(l) Not l.StartsWith("Company" & vbTab)).Skip(1).Take(4)
        Assert.Equal({String.Join(vbTab, "Acme", "Dispatch Anywhere Pro + Mapping", "DA Pro Monthly", "100"),
                      String.Join(vbTab, "North", "Dispatch Anywhere Pro", "DA Pro Monthly", "200,1"),
                      String.Join(vbTab, "South", "Dispatch Anywhere level 33", "*Multiple Services Found*", "200,2"),
                      String.Join(vbTab, "Gamma", "*No DALevel Set*", "*No Service Found*", "300")}, rows)
        Assert.DoesNotContain(lines, Function(l) l.Contains("Closed") OrElse l.Contains("Unknown") OrElse l.Contains("West"))
    End Sub

    <Fact>
    Public Sub DispatchAnywhereMarksACompanyWithoutDatabaseAsDataError()
        ' Neither company's database exists. The test expects one line with an empty name, "*Data
        ' Error*" and empty columns, and also a full line for company 600 with the same marker.
        AddCompany(200, "Shared", "rv_da_missing", True)
        AddCompany(600, "Lost", "rv_da_missing", True)

        Dim lines = Render(New DispatchAnywhere())

        Assert.Contains(String.Join(vbTab, "", "*Data Error*", "", ""), lines)
        Assert.Contains(String.Join(vbTab, "Lost", "*Data Error*", "*No Service Found*", "600"), lines)
    End Sub

    <Fact>
    Public Sub MissingTMServicesListsUnbilledTowMagicLinks()
        ' A fixed timestamp; last-connected times are expected in the current culture's short "g"
        ' format.
        Dim seen = New Date(2026, 12, 1, 10, 30, 0)
        ' Arguments for AddUser are id, company and BeaconProds. Arguments for AddMotorClubLink
        ' are link id, user, motor club id, contractor id, billing row, connected flag and
        ' last-connected time.
        AddUser(20, "Acme", 4)
        AddMotorClubLink(1, 20, 1, "C-1", Nothing, True, seen)
        AddMotorClubLink(2, 20, 7, "C-2", Nothing, False, seen.AddDays(-30))
        AddUser(21, "Beta", 6)
        ' Motor club 99 has no name in the report, so its club column is expected empty, while
        ' clubs 1 and 7 print as AutoClub and DigitalDispatch.
        AddMotorClubLink(3, 21, 99, "C-3", Nothing, False, seen)
        ' Users with BeaconProds 4 and 6 are expected in the list. The test expects these to be
        ' left out: BeaconProds 8, user id 12, a link already tied to billing row 501, and a link
        ' that was never connected.
        AddUser(22, "NoTowMagic", 8)
        AddMotorClubLink(4, 22, 1, "C-4", Nothing, True, seen)
        AddUser(12, "Excluded", 4)
        AddMotorClubLink(5, 12, 1, "C-5", Nothing, True, seen)
        AddUser(23, "Invoiced", 4)
        AddMotorClubLink(6, 23, 1, "C-6", 501, True, seen)
        AddUser(24, "NeverConnected", 4)
        AddMotorClubLink(7, 24, 1, "C-7", Nothing, True, Nothing)

        Dim lines = Render(New MissingTMServices())

        Dim acme = Array.IndexOf(lines, "Acme" & vbTab & "20")
        Dim beta = Array.IndexOf(lines, "Beta" & vbTab & "21")
        Assert.True(acme > 0 AndAlso beta > acme)
        ' The user line is followed by one line and then that user's links, in insertion order.
        Assert.Equal(String.Join(vbTab, "AutoClub", "C-1", "True", String.Format("{0:g}", seen)), lines(acme + 2))
        Assert.Equal(String.Join(vbTab, "DigitalDispatch", "C-2", "False", String.Format("{0:g}", seen.AddDays(-30))), lines(acme + 3))
        Assert.Equal(String.Join(vbTab, "", "C-3", "False", String.Format("{0:g}", seen)), lines(beta + 2))
        Assert.DoesNotContain(lines, Function(l) l.Contains("NoTowMagic") OrElse l.Contains("Excluded") OrElse l.Contains("Invoiced") OrElse l.Contains("NeverConnected"))
    End Sub

    <Fact>
    Public Sub TowMagicShowsBillingAndProUse()
        ' Billing row 5001 is TM Monthly (service 2) and 5002 is DA Pro Monthly (service 1), both
        ' with status 1.
        AddAccountService(5001, 0, 0, 2, 1)
        AddAccountService(5002, 0, 0, 1, 1)
        AddUser(30, "Acme", 4)
        AddMotorClubLink(10, 30, 1, "K-30", 5001, True, Nothing)
        AddCall(1, "K-30", 1, 0)
        AddUser(31, "Beta", 12)
        AddMotorClubLink(11, 31, 7, "K-31", 5001, True, Nothing)
        AddMotorClubLink(12, 31, 2, "K-31", 5002, True, Nothing)
        AddUser(32, "Cole", 8)
        AddMotorClubLink(13, 32, 2, "K-32", Nothing, True, Nothing)
        AddCall(2, "K-32", 2, 1)
        AddUser(33, "Dane", 1)

        Dim lines = Render(New TowMagic())

        Assert.Contains(String.Join(vbTab, "30", "Acme", "TowMagic", "TM Monthly", "False"), lines)
        ' Beta's two billed links must collapse into one line marked "*Multiple Services Found*".
        ' Cole has no billed link and gets "*No Service Found*". The last column is expected as
        ' "False" for Acme and "*True*" for Beta and Cole.
        Assert.Contains(String.Join(vbTab, "31", "Beta", "TowMagic Pro", "*Multiple Services Found*", "*True*"), lines)
        Assert.Contains(String.Join(vbTab, "32", "Cole", "TowMagic Pro", "*No Service Found*", "*True*"), lines)
        Assert.DoesNotContain(lines, Function(l) l.Contains("Dane"))
    End Sub

    <Fact>
    Public Sub TowMagicProListsUsersOfProMotorClubs()
        ' Only users who have links to motor clubs 7 or 8 are expected. Beta, whose only link is
        ' to club 1, must not appear.
        AddAccountService(5001, 0, 0, 2, 1)
        AddAccountService(5002, 0, 0, 1, 1)
        AddUser(40, "Acme", 8)
        AddMotorClubLink(20, 40, 7, "P-40", 5001, True, Nothing)
        AddUser(41, "Beta", 4)
        AddMotorClubLink(21, 41, 1, "P-41", 5001, True, Nothing)
        AddUser(42, "Cole", 12)
        AddMotorClubLink(22, 42, 7, "P-42", Nothing, True, Nothing)
        AddMotorClubLink(23, 42, 8, "P-42", Nothing, True, Nothing)
        AddUser(43, "Dane", 4)
        AddMotorClubLink(24, 43, 8, "P-43", 5001, True, Nothing)
        AddMotorClubLink(25, 43, 1, "P-43", 5002, True, Nothing)

        Dim lines = Render(New TowMagicPro())

        Assert.Contains(String.Join(vbTab, "40", "Acme", "Tow Magic Pro", "TM Monthly"), lines)
        ' Cole has two unbilled links (clubs 7 and 8) but must appear on exactly one line.
        Assert.Single(lines, String.Join(vbTab, "42", "Cole", "Tow Magic Pro", "No Service Found"))
        ' Dane has a club-8 link billed to 5001 and a club-1 link billed to 5002. Dane's line is
        ' expected to show 5001's TM Monthly, not a multiple-services marker.
        Assert.Contains(String.Join(vbTab, "43", "Dane", "Tow Magic", "TM Monthly"), lines)
        Assert.DoesNotContain(lines, Function(l) l.Contains("Beta"))
    End Sub

End Class
