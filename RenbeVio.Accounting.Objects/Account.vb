''' <summary>
''' Plain data holders for an account's company name, its contact person, and two addresses, one for
''' the company and one for mail; they only hold values and check nothing.
''' </summary>
Public Class Account

    Public Property CompanyName As String
    Public Property CompanyContact As Contact
    Public Property CompanyAddress As Address
    Public Property MailingAddress As Address

End Class

Public Class Contact

    ''' <summary>
    ''' Digits only; the reports format them by length.
    ''' </summary>
    Public Property PrimaryPhone As String
    Public Property FaxNumber As String
    Public Property EmailAddress As String
    Public Property FirstName As String
    Public Property LastName As String

End Class

Public Class Address

    Public Property Line1 As String
    Public Property Line2 As String
    Public Property City As String
    Public Property State As String
    Public Property ZipCode As String

End Class
