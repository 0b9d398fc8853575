' A Telerik report over a list of account services, where the constructor binds the list and, as
' each detail row is processed, the handler fills in the company name from the row's account id.
Partial Public Class AccountsByProduct

    Sub New()
        Me.InitializeComponent()
    End Sub
    Public Sub New(ByVal accountServices As List(Of Objects.AccountService))
        Me.New()

        'Bind the data to the report.
        Me.DataSource = accountServices

    End Sub

    Private Sub detail_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles detail.ItemDataBound

        Dim detailSection As Telerik.Reporting.Processing.DetailSection = TryCast(sender, Telerik.Reporting.Processing.DetailSection)
        If (detailSection IsNot Nothing) Then
            ' Passing True makes Find search nested children too, and indexing (0) needs both
            ' named text boxes to exist in the section.
            Dim accountIdTextBox As Telerik.Reporting.Processing.TextBox = DirectCast(detailSection.ChildElements.Find("accountIdDataTextBox", True)(0), Telerik.Reporting.Processing.TextBox)
            Dim companyNameTextBox As Telerik.Reporting.Processing.TextBox = DirectCast(detailSection.ChildElements.Find("txtCompanyName", True)(0), Telerik.Reporting.Processing.TextBox)
            Dim accountId As Integer = CInt(accountIdTextBox.Value)
            ' The lookup runs once for each detail row bound.
            companyNameTextBox.Value = Reports.ReportManager.GetCompanyName(accountId)
        End If

    End Sub

End Class
