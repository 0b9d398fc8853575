' Binds a Telerik report to a list of account services and, as each row's account id box is bound,
' swaps a numeric id for the company name it looks up.
Partial Public Class DiscountExpirationReport
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal accountServices As List(Of Objects.AccountService))
        MyBase.New()
        InitializeComponent()
        Me.DataSource = accountServices
    End Sub
    Private Sub accountIdDataTextBox1_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles accountIdDataTextBox1.ItemDataBound
        Dim AccountIdTextbox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If Not AccountIdTextbox Is Nothing Then
            ' Non-numeric values stay as they are, so CInt never gets text it cannot convert.
            If IsNumeric(AccountIdTextbox.Value) Then
                AccountIdTextbox.Value = ReportManager.GetCompanyName(CInt(AccountIdTextbox.Value))
            End If
        End If

    End Sub
End Class
