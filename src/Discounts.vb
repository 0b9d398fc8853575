' Telerik report over a list of account services, in which numeric account ids print as company
' names.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Discounts
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal accountServices As List(Of RenbeVio.Accounting.Objects.AccountService))
        Me.New()
        ' This runs after InitializeComponent through Me.New, so the report items exist before the
        ' data is bound.
        Me.DataSource = accountServices
    End Sub

    Private Sub accountIdDataTextBox_ItemDataBound(sender As Object, e As EventArgs) Handles accountIdDataTextBox.ItemDataBound
        Dim textBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        ' Values that are not numeric print unchanged.
        If Not textBox Is Nothing AndAlso IsNumeric(textBox.Value) Then textBox.Value = ReportManager.GetCompanyName(CType(textBox.Value, Integer))
    End Sub
End Class
