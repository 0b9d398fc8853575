Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Data.Entity
Imports System.Data.Entity.ModelConfiguration.Conventions

''' <summary>
''' The billing database; the connection string is the caller's, under the name AccountDBEntities.
''' </summary>
<DbConfigurationType(GetType(MySql.Data.Entity.MySqlEFConfiguration))>
Public Class AccountDBEntities
    Inherits DbContext

    Shared Sub New()
        ' Nothing turns off Entity Framework's database initializer for this context, so it never
        ' creates or checks the schema; the shared constructor runs once, before the first context
        ' is made.
        Database.SetInitializer(Of AccountDBEntities)(Nothing)
    End Sub

    Public Sub New()
        ' The name= form makes Entity Framework read the AccountDBEntities connection string from
        ' the configuration file and throw if there is none, instead of taking the text as a
        ' database name.
        MyBase.New("name=AccountDBEntities")
    End Sub

    Public Property Accounts As DbSet(Of Accounts)
    Public Property AccountServices As DbSet(Of AccountServices)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        ' With this convention removed each table takes its class name as written, so
        ' AccountServiceStatus maps to table AccountServiceStatus, not AccountServiceStatuses.
        modelBuilder.Conventions.Remove(Of PluralizingTableNameConvention)()
    End Sub

End Class

Public Class Accounts

    ''' <summary>
    ''' The database does not generate this key, so an insert must set AccountId itself; every
    ''' entity in this file keys the same way.
    ''' </summary>
    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property AccountId As Integer
    Public Property CompanyName As String

End Class

Public Class AccountServices

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property AccountServiceId As Integer
    ''' <summary>
    ''' The DAAdmin company (DACompany.BSCompany_ID) this service bills for.
    ''' </summary>
    Public Property BSCId As Integer
    ''' <summary>
    ''' The company inside that company's database (CompanyInfo.Company_ID).
    ''' </summary>
    Public Property CompanyId As Integer
    Public Property ServiceId As Integer
    Public Property AccountStatusId As Integer

    ''' <summary>
    ''' ServiceId holds the key that links to Service, and AccountStatusId the key for
    ''' AccountServiceStatus, so these columns carry the links and no extra ones are added.
    ''' </summary>
    <ForeignKey("ServiceId")>
    Public Property Service As Services
    <ForeignKey("AccountStatusId")>
    Public Property AccountServiceStatus As AccountServiceStatus

End Class

Public Class Services

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property ServiceId As Integer
    Public Property SKU As String
    Public Property DisplayText As String

End Class

Public Class AccountServiceStatus

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property AccountStatusId As Integer

End Class
