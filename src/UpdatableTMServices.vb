' Telerik report that renders a supplied list of account services and, while binding, replaces a
' numeric account id text box value with the name from ReportManager.GetCompanyName.
Imports RenbeVio.Accounting.Objects

Partial Public Class UpdatableTMServices
    Inherits Telerik.Reporting.Report

    Public Const ReportParamServerUrl As String = "ParamServerUrl"


    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(accountServices As List(Of AccountService))
        Me.New()
        DataSource = accountServices
    End Sub

    Private Sub accountIdDataTextBox_ItemDataBound(sender As Object, e As EventArgs) Handles accountIdDataTextBox.ItemDataBound
        Dim textBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        ' Non-numeric values, or a sender that is not a processing text box, stay unchanged; the
        ' IsNumeric check guards CInt.
        If textBox IsNot Nothing AndAlso IsNumeric(textBox.Value) Then
            textBox.Value = ReportManager.GetCompanyName(CInt(textBox.Value))
        End If
    End Sub

End Class
