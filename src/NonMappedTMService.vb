' Telerik report that takes a list of account services as its data source and shows a company name
' in place of each numeric account id.
Partial Public Class NonMappedTMService

    Public Const ReportParamServerUrl As String = "ParamServerUrl"

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal accountServices As List(Of Objects.AccountService))
        ' Chaining runs InitializeComponent before DataSource is assigned.
        Me.New()
        DataSource = accountServices
    End Sub

    Private Sub accountIdDataTextBox_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles accountIdDataTextBox.ItemDataBound
        Dim textBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If textBox Is Nothing Then Exit Sub
        ' Non-numeric values are left unchanged, and numeric ones go through CInt first.
        If IsNumeric(textBox.Value) Then
            textBox.Value = ReportManager.GetCompanyName(CInt(textBox.Value))
        End If
    End Sub
End Class
