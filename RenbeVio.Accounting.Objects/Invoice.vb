''' <summary>
''' Plain data for an invoice and its priced lines; LineItems starts as an empty list, so items can
''' be added without creating the list first.
''' </summary>
Public Class Invoice

    Public Property Id As Integer
    Public Property InvoiceDate As Date
    Public Property Account As Account
    Public Property InvoiceTotal As Decimal
    Public Property Comments As String
    Public Property InvoiceStatus As InvoiceStatus
    Public Property LineItems As New List(Of LineItem)

End Class

Public Class LineItem

    Public Property ServiceName As String
    Public Property Price As Decimal
    Public Property Comments As String

End Class
