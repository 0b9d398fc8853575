Imports RenbeVio.Accounting.Objects
Imports Xunit

Public Class ReceiptTests

    ''' <summary>
    ''' A fixed invoice: id 77, total 12.50, two line items added with Zeta first. The print test
    ''' expects the Alpha line directly above the Zeta line.
    ''' </summary>
    Private Shared Function NewInvoice(ByVal status As InvoiceStatus, ByVal invoiceDate As Date) As Invoice
        Dim invoice As New Invoice With {.Id = 77, .InvoiceDate = invoiceDate, .InvoiceTotal = 12.5D, .InvoiceStatus = status,
            .Account = New Account With {.CompanyName = "Acme Towing",
                .CompanyAddress = New Address With {.Line1 = "1 Main St", .Line2 = "Unit 2", .City = "Springfield", .State = "OH", .ZipCode = "44000"}}}
        invoice.LineItems.Add(New LineItem With {.ServiceName = "Zeta Mapping", .Price = 2D})
        invoice.LineItems.Add(New LineItem With {.ServiceName = "Alpha Dispatch", .Price = 10.5D, .Comments = "December"})
        Return invoice
    End Function

    ''' <summary>
    ''' The whole receipt header is expected on a single line that holds "*REF No.*". Single fails
    ''' if that label appears on no line or on several.
    ''' </summary>
    Private Shared Function Header(ByVal lines As String()) As String
        Return lines.Single(Function(line) line.Contains("*REF No.*"))
    End Function

    <Fact>
    Public Sub ReceiptPrintsTheInvoice()
        Dim invoice = NewInvoice(InvoiceStatus.Paid, New Date(2026, 1, 2))
        invoice.Comments = "Thank you"

        Dim lines = Render(New Receipt(invoice))

        ' Only the opening "[" and the tail of the header are checked. The tail runs from the
        ' fixed seller block through the date in MM/dd/yyyy form, then the buyer with Line1 and
        ' Line2 joined by a space, and ends with the status.
        Assert.StartsWith("[", Header(lines))
        Assert.EndsWith(String.Join(vbTab, "100 Example Rd, STE A", "Sampletown, OH  00000", "Ph: 1 (555) 010-0000", "*Date*", "*REF No.*", "77", "01/02/2026",
                                    "*Sold To:*", "Acme Towing", "1 Main St Unit 2", "Springfield, OH 44000", "Paid"), Header(lines))
        Dim alpha = Array.IndexOf(lines, String.Join(vbTab, String.Format("{0:C2}", 10.5D), "Alpha Dispatch", "December"))
        ' A line item with no Comments still ends with a tab and an empty comment column.
        Dim zeta = Array.IndexOf(lines, String.Join(vbTab, String.Format("{0:C2}", 2D), "Zeta Mapping", ""))
        Assert.True(alpha > 0 AndAlso zeta = alpha + 1)
        ' The subtotal equals InvoiceTotal, tax is fixed at 0.0% and 0.00, and the invoice's
        ' Comments text comes before the "Comments" label.
        Assert.Contains(String.Join(vbTab, "*Subtotal*", String.Format("{0:C2}", 12.5D), "*Sales Tax (0.0%)*", "0.00", "*Total*", String.Format("{0:C2}", 12.5D), "Thank you", "Comments"), lines)
    End Sub

    <Fact>
    Public Sub UnpaidReceiptIsPendingUntilItsDateThenDue()
        ' An unpaid invoice dated three days ahead is expected to show Pending, and one dated
        ' three days back, Due. Dates are taken from Date.Now so the test holds on any day.
        Dim pending = Header(Render(New Receipt(NewInvoice(InvoiceStatus.Unpaid, Date.Now.AddDays(3)))))
        Dim due = Header(Render(New Receipt(NewInvoice(InvoiceStatus.Unpaid, Date.Now.AddDays(-3)))))

        Assert.EndsWith(vbTab & "Pending", pending)
        Assert.EndsWith(vbTab & "Due", due)
    End Sub

End Class
