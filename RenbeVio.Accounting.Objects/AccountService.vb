''' <summary>
''' A billing service on an account. Dates and amounts the reports may print blank are nullable.
''' </summary>
Public Class AccountService

    Public Property Id As Integer
    Public Property AccountId As Integer
    Public Property DisplayText As String
    Public Property ServiceStatus As ServiceStatus
    Public Property NextBillDate As Date?
    Public Property PaymentMethod As PaymentMethod
    Public Property DiscountExpireDate As Date?
    Public Property DiscountAmount As Decimal?
    Public Property DiscountDescription As String
    Public Property Notes As String
    Public Property InitialBillDate As Date?

End Class

Public Class PaymentMethod

    Public Property ExperationDate As Date?

End Class
