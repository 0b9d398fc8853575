Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Data.Entity
Imports System.Data.Entity.ModelConfiguration.Conventions

''' <summary>
''' The admin database that lists every Dispatch Anywhere company and where its database is.
''' </summary>
<DbConfigurationType(GetType(MySql.Data.Entity.MySqlEFConfiguration))>
Public Class DAAdminEntities
    Inherits DbContext

    Shared Sub New()
        Database.SetInitializer(Of DAAdminEntities)(Nothing)
    End Sub

    Public Sub New()
        MyBase.New("name=DAAdminEntities")
    End Sub

    Public Property DACompany As DbSet(Of DACompany)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        modelBuilder.Conventions.Remove(Of PluralizingTableNameConvention)()
    End Sub

End Class

Public Class DACompany

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property BSCompany_ID As Integer
    Public Property CoName As String
    ''' <summary>
    ''' Server of the company's database, {0} of the DADBEntities template.
    ''' </summary>
    Public Property CoMainSQL As String
    ''' <summary>
    ''' Name of the company's database, {1} of the DADBEntities template.
    ''' </summary>
    Public Property CoDatabase As String
    Public Property CoActive As Boolean?

End Class
