' Builds a Telerik report over a list of accounts and reformats raw digit strings in the phone and
' fax text boxes as each one is bound. The account list becomes the report's data source, and one
' shared handler rewrites both columns.
Imports RenbeVio.Accounting.Objects

Partial Public Class PayingCustomers
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub
    Public Sub New(ByVal accounts As List(Of Account))
        ' Chaining to the parameterless constructor runs InitializeComponent before the data
        ' source is assigned.
        Me.New()
        Me.DataSource = accounts
    End Sub

    Private Sub txtPhone_ItemDataBound(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.ItemDataBound, txtFax.ItemDataBound
        Dim txtControl As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)

        If txtControl IsNot Nothing Then

            ' A missing value becomes Nothing here, so the next check skips it.
            Dim myValue As String = CStr(txtControl.Value)

            If myValue Is Nothing Then
                Return
            End If

            ' Seven characters, for example "5551234", become "555-1234"; lengths matching no
            ' branch stay unchanged.
            If myValue.Length = 7 Then
                txtControl.Value = String.Format("{0}-{1}", _
                                                 myValue.Substring(0, 3), _
                                                 myValue.Substring(3))
            ElseIf myValue.Length = 10 Then
                ' For example "2125551234" becomes "(212) 555-1234".
                txtControl.Value = String.Format("({0}) {1}-{2}", _
                                                 myValue.Substring(0, 3), _
                                                 myValue.Substring(3, 3), _
                                                 myValue.Substring(6))
            ElseIf myValue.Length > 10 Then
                ' The first ten characters take the 10-digit layout and the rest becomes the
                ' extension, so "2125551234567" becomes "(212) 555-1234 ext.567".
                txtControl.Value = String.Format("({0}) {1}-{2} ext.{3}", _
                                                 myValue.Substring(0, 3), _
                                                 myValue.Substring(3, 3), _
                                                 myValue.Substring(6, 4), _
                                                 myValue.Substring(10))
            End If
        End If

    End Sub
End Class
