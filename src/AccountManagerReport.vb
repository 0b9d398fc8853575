' Binds a Telerik report to a list of account services and rewrites text box values while items
' are bound. An account id is shown with its company name, and a numeric service status is shown
' as its enum name.
Imports RenbeVio.Accounting
Partial Public Class AccountManagerReport
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal accountServices As System.Collections.Generic.List(Of Objects.AccountService))
        InitializeComponent()

        Me.DataSource = accountServices
    End Sub

    Private Sub accountIdCaptionTextBox_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim textBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If Not textBox Is Nothing Then
            Dim accountId As Integer = 0
            ' Values that do not parse as integers are left as they are.
            If Integer.TryParse(CStr(textBox.Value), accountId) Then
                ' For example, id 42 renders as "(42) " followed by
                ' ReportManager.GetCompanyName(42).
                textBox.Value = String.Format("({0}) {1}", accountId, ReportManager.GetCompanyName(accountId))
            End If
        End If
    End Sub

    Private Sub serviceStatusDataTextBox_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles serviceStatusDataTextBox.ItemDataBound
        Dim textBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If Not textBox Is Nothing Then
            Dim serviceStatusId As Integer = 0
            If Integer.TryParse(CStr(textBox.Value), serviceStatusId) Then
                ' A number with no matching ServiceStatus member renders as its digits.
                textBox.Value = CType(serviceStatusId, Objects.ServiceStatus).ToString()
            End If
        End If
    End Sub
End Class
