Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Data.Entity
Imports System.Data.Entity.ModelConfiguration.Conventions

''' <summary>
''' The TowMagic assistant database: users, their motor-club links and the call log.
''' </summary>
<DbConfigurationType(GetType(MySql.Data.Entity.MySqlEFConfiguration))>
Public Class DAAssistantEntities
    Inherits DbContext

    Shared Sub New()
        Database.SetInitializer(Of DAAssistantEntities)(Nothing)
    End Sub

    Public Sub New()
        MyBase.New("name=DAAssistantEntities")
    End Sub

    Public Property DAAUser As DbSet(Of DAAUser)
    Public Property DAAUserMC As DbSet(Of DAAUserMC)
    Public Property DDCallLog As DbSet(Of DDCallLog)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        modelBuilder.Conventions.Remove(Of PluralizingTableNameConvention)()
    End Sub

End Class

Public Class DAAUser

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property User_id As Integer
    Public Property Company As String
    ''' <summary>
    ''' Bit mask of products: 4 is TowMagic, 8 TowMagic Pro.
    ''' </summary>
    Public Property BeaconProds As Integer?

End Class

Public Class DAAUserMC

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property UserMC_ID As Integer
    Public Property User_ID As Integer
    Public Property BSMC_ID As Integer
    Public Property Contractor_ID As String
    ''' <summary>
    ''' The AccountDB service that bills this link; none when it is not billed.
    ''' </summary>
    Public Property AccountServiceId As Integer?
    Public Property MCConnected As Boolean
    Public Property MCLastConnected As Date?

End Class

Public Class DDCallLog

    <Key, DatabaseGenerated(DatabaseGeneratedOption.None)>
    Public Property DDCall_ID As Integer
    Public Property Contractor_ID As String
    Public Property BSMC_ID As Integer?
    Public Property SourceType As Integer

End Class
