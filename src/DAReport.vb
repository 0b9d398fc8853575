' Plain data holder with four settable string properties and no logic of its own.
Imports RenbeVio.Accounting.DataEntities
Imports RenbeVio.Accounting.Objects

Public Class DAReport

    Public Property BSCompany_ID As String
    Public Property CompanyName As String
    Public Property DALevel As String
    Public Property BillingService As String

End Class
