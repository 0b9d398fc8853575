Imports RenbeVio.Accounting.Objects
Partial Public Class AccountsByServiceStatus
    Sub New()
        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub New(ByVal accountServices As List(Of AccountService))
        Me.New()
        Me.DataSource = accountServices

    End Sub

    ''' <summary>
    ''' The company name column binds AccountId; this handler replaces the id with the company name
    ''' on each row.
    ''' </summary>
    Private Sub TextBox4_ItemDataBound(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox4.ItemDataBound
        Dim textbox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        ' Non-numeric values are left as printed instead of reaching CInt.
        If textbox IsNot Nothing AndAlso IsNumeric(textbox.Value) Then
            textbox.Value = ReportManager.GetCompanyName(CInt(textbox.Value))
        End If
    End Sub
End Class
