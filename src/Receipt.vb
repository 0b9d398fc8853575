''' <summary>
''' Fills a receipt from application settings and one invoice, and chooses a status label from the
''' invoice's status and date. It then sorts the invoice's line items by service name and binds them
''' as the data source.
''' </summary>
Public Class Receipt

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Sorting below reorders the caller's LineItems list in place, so the caller sees the new
    ''' order.
    ''' </summary>
    Public Sub New(ByRef invoice As Objects.Invoice)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.txtAddressLine1.Value = My.Settings.BeaconReceiptAddressLine1
        Me.txtAddressLine2.Value = My.Settings.BeaconReceiptAddressLine2
        Me.txtPhoneNumber.Value = My.Settings.BeaconReceiptPhoneNumber
        Me.txtInvoiceId.Value = invoice.Id
        Me.txtInvoiceDate.Value = invoice.InvoiceDate.ToString("MM/dd/yyyy")
        Me.txtCompanyName.Value = invoice.Account.CompanyName
        Me.txtCompanyAddress.Value = invoice.Account.CompanyAddress.Line1 & " " & invoice.Account.CompanyAddress.Line2
        Me.txtCompanyCityStateZip.Value = String.Format("{0}, {1} {2}", invoice.Account.CompanyAddress.City, invoice.Account.CompanyAddress.State, invoice.Account.CompanyAddress.ZipCode)
        ' The subtotal and the total both show InvoiceTotal unchanged.
        Me.txtSubTotal.Value = invoice.InvoiceTotal
        Me.txtTotal.Value = invoice.InvoiceTotal
        ' A null or empty comment leaves the field at its designer value.
        If Not String.IsNullOrEmpty(invoice.Comments) Then
            Me.txtInvoiceComment.Value = invoice.Comments
        End If
        If invoice.InvoiceStatus = Objects.InvoiceStatus.Paid Then
            Me.txtPaidBox.Value = "Paid"
        ElseIf invoice.InvoiceStatus = Objects.InvoiceStatus.Unpaid AndAlso invoice.InvoiceDate > Date.Now Then
            Me.txtPaidBox.Value = "Pending"
        Else 'Due
            Me.txtPaidBox.Value = "Due"
        End If

        ' String.Compare here is culture-sensitive and case-sensitive, and null service names sort
        ' first.
        invoice.LineItems.Sort(Function(l1, l2) String.Compare(l1.ServiceName, l2.ServiceName))
        Me.DataSource = invoice.LineItems

    End Sub

End Class
