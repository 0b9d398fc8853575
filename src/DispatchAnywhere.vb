' Builds the data for a Telerik report that lists each active company with its Dispatch Anywhere
' level label and its billing service. When the report needs data, the handler loads the
' non-cancelled "BSC1" account services once. It then opens each active company's own database and
' builds one DAReport row per company, or one row per active company record for company 200.
' getBillingService turns numeric levels into labels. The two ItemDataBound handlers bold the
' placeholder texts that the data handler writes.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports RenbeVio.Accounting.DataEntities

Partial Public Class DispatchAnywhere
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Subtracts 32 only once, then maps known codes to names. For example, 41 becomes 9, giving
    ''' "Dispatch Anywhere Starter + Mapping". Unknown codes fall through, so 7 gives "Dispatch
    ''' Anywhere level 7" and 65 gives "Dispatch Anywhere level 33".
    ''' </summary>
    Private Function getBillingService(ByVal daLevel As Integer) As String
        Dim billingService As String = "Dispatch Anywhere "

        If daLevel > 32 Then
            daLevel = daLevel - 32
        End If
        Select Case daLevel
            Case 1
                billingService = billingService + "Starter"
            Case 9
                billingService = billingService + "Starter + Mapping"
            Case 17
                billingService = billingService + "Starter + Performance"
            Case 26
                billingService = billingService + "Starter + Mapping + Performance"
            Case 2
                billingService = billingService + "Pro"
            Case 10
                billingService = billingService + "Pro + Mapping"
            Case 4
                billingService = billingService + "Multi Division"
            Case 12
                billingService = billingService + "Multi Division + Mapping"
            Case Else
                billingService = billingService & "level " & daLevel

        End Select
        Return billingService
    End Function

    ''' <summary>
    ''' Bolds the billing service cell when the data handler found zero or more than one matching
    ''' service for the company.
    ''' </summary>
    Private Sub bSCompany_IDDataTextBox1_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSCompany_IDDataTextBox1.ItemDataBound
        Dim textBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If Not textBox Is Nothing Then
            If textBox.Value = "No Service Found" OrElse textBox.Value = "Multiple Services Found" Then
                textBox.Style.Font.Bold = True
            End If
        End If
    End Sub

    Private Sub DispatchAnywhere_NeedDataSource(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NeedDataSource
        Dim processingReport = TryCast(sender, Telerik.Reporting.Processing.Report)
        If Not processingReport Is Nothing Then
            Dim activeCOs As IList(Of AccountServices)
            Using ctxDB As New AccountDBEntities
                ' Include("Service") loads each service's DisplayText along with it, because the
                ' list is read after this context is disposed. The list is filtered in memory once
                ' per company.
                activeCOs = (From accsvc In ctxDB.AccountServices.Include("Service")
                             Where accsvc.AccountServiceStatus.AccountStatusId <> 2 AndAlso accsvc.Service.SKU.Contains("BSC1") Select accsvc).ToList
            End Using
            Using ctxDaAdmin As New DAAdminEntities
                Dim allBsCompIds = (From c In ctxDaAdmin.DACompany Where (Not c.CoActive Is Nothing AndAlso c.CoActive.Value = True) Select c.BSCompany_ID)
                'populating dataset for the report with the call to each company's DB
                Dim allDaReports = New List(Of DAReport)
                ' ToList reads every ID before the loop, which sends further queries through
                ' ctxDaAdmin when it looks up company names.
                For Each supportCID In allBsCompIds.ToList
                    Dim daReport As New DAReport
                    ' Each company has its own database context, which is opened and disposed on
                    ' every pass.
                    Using myctxDaComp = ReportManager.GetCompanyEntity(supportCID)
                        Dim qryDaSvcInfo = (From compInfo In myctxDaComp.CompanyInfo
                                            Where (Not compInfo.DALevel Is Nothing AndAlso Not compInfo.CompanyStatus Is Nothing AndAlso compInfo.CompanyStatus.Value = True)
                                            Select compInfo)
                        Try
                            ' Company 200 yields one row per active CompanyInfo record. Its
                            ' BSCompany_ID is "200,<Company_ID>", and services are matched on both
                            ' IDs.
                            If supportCID = 200 Then
                                For Each mysvcinfo In qryDaSvcInfo.ToList
                                    daReport.CompanyName = mysvcinfo.CompanyName
                                    daReport.DALevel = getBillingService(mysvcinfo.DALevel.Value)
                                    daReport.BSCompany_ID = supportCID & "," & mysvcinfo.Company_ID
                                    Dim myServices = (From actServ In activeCOs Where actServ.BSCId = supportCID AndAlso actServ.CompanyId = mysvcinfo.Company_ID).ToList
                                    If myServices.Count = 1 Then
                                        daReport.BillingService = myServices.First.Service.DisplayText
                                    ElseIf myServices.Count = 0 Then
                                        daReport.BillingService = "No Service Found"
                                    Else
                                        daReport.BillingService = "Multiple Services Found"
                                    End If
                                    allDaReports.Add(daReport)
                                    ' A fresh DAReport is needed after each Add, or every row
                                    ' would point to the same object.
                                    daReport = New DAReport
                                Next
                            Else
                                ' The row is added before it is filled, so a failure partway
                                ' through still leaves it in the list. The Catch block's Contains
                                ' check then keeps it from being added twice.
                                allDaReports.Add(daReport)
                                daReport.CompanyName = (From c In ctxDaAdmin.DACompany Where c.BSCompany_ID = supportCID Select c.CoName).FirstOrDefault
                                daReport.BSCompany_ID = supportCID
                                Dim myServices = (From actServ In activeCOs Where actServ.BSCId = supportCID).ToList
                                If myServices.Count = 1 Then
                                    daReport.BillingService = myServices.First.Service.DisplayText
                                ElseIf myServices.Count = 0 Then
                                    daReport.BillingService = "No Service Found"
                                Else
                                    daReport.BillingService = "Multiple Services Found"
                                End If
                                ' Other companies report the highest level among their active
                                ' records. For example, levels 1 and 10 give 10, which is "Pro +
                                ' Mapping".
                                If qryDaSvcInfo.Count > 0 Then
                                    daReport.DALevel = getBillingService(qryDaSvcInfo.Max(Function(c1) c1.DALevel.Value))
                                Else
                                    daReport.DALevel = "No DALevel Set"
                                End If
                            End If
                        Catch ex As Exception
                            ' The row being built when the error occurs is kept and marked "Data
                            ' Error", so the report still lists that company.
                            daReport.DALevel = "Data Error"
                            If Not allDaReports.Contains(daReport) Then allDaReports.Add(daReport)
                        End Try
                    End Using
                Next supportCID
                ' Rows appear in the order the company IDs were enumerated.
                processingReport.DataSource = allDaReports
            End Using

        End If
    End Sub
    ''' <summary>
    ''' Bolds the level cell when the company's data failed to load or no level was set.
    ''' </summary>
    Private Sub dALevelDataTextBox_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles dALevelDataTextBox.ItemDataBound
        Dim textBox As Processing.TextBox = TryCast(sender, Processing.TextBox)
        If Not textBox Is Nothing Then
            If textBox.Value = "Data Error" OrElse textBox.Value = "No DALevel Set" Then
                textBox.Style.Font.Bold = True
            End If
        End If
    End Sub

End Class
