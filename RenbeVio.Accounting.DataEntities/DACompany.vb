Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Data.Entity
Imports System.Data.Entity.ModelConfiguration.Conventions
Imports MySql.Data.MySqlClient

''' <summary>
''' One company's own database, opened from a full connection string.
''' </summary>
<DbConfigurationType(GetType(MySql.Data.Entity.MySqlEFConfiguration))>
Public Class DACompanyEntities
    Inherits DbContext

    Shared Sub New()
        Database.SetInitializer(Of DACompanyEntities)(Nothing)
    End Sub

    Public Sub New(ByVal connectionString As String)
        ' True gives the context ownership of the new MySqlConnection, so disposing the context
        ' disposes the connection; the string is used as given, not looked up by name in the
        ' configuration.
        MyBase.New(New MySqlConnection(connectionString), True)
    End Sub

    Public Property CompanyInfo As DbSet(Of CompanyInfo)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        modelBuilder.Conventions.Remove(Of PluralizingTableNameConvention)()
    End Sub

End Class

Public Class CompanyInfo

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property Company_ID As Integer
    Public Property CompanyName As String
    ''' <summary>
    ''' DALevel and CompanyStatus are nullable, so a row with NULL in either column loads as Nothing
    ''' instead of failing.
    ''' </summary>
    Public Property DALevel As Integer?
    Public Property CompanyStatus As Boolean?

End Class
