Imports System.Configuration
Imports System.IO
Imports MySql.Data.MySqlClient
Imports Xunit

' The tests share one MariaDB, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Rows for the tests, put into the databases of App.config, and the text of an exported report.
''' </summary>
Friend Module TestData

    ''' <summary>
    ''' The database server of App.config, as DACompany.CoMainSQL names it.
    ''' </summary>
    Friend ReadOnly Property Server As String
        Get
            Return New MySqlConnectionStringBuilder(ConnectionString("AccountDBEntities")).Server
        End Get
    End Property

    Private Function ConnectionString(ByVal name As String) As String
        Return ConfigurationManager.ConnectionStrings(name).ConnectionString
    End Function

    ''' <summary>
    ''' Runs one statement on a database of App.config, with the values as @p0, @p1, ...
    ''' </summary>
    Friend Sub Execute(ByVal connectionName As String, ByVal sql As String, ParamArray values() As Object)
        ExecuteOn(ConnectionString(connectionName), sql, values)
    End Sub

    Private Sub ExecuteOn(ByVal connectionString As String, ByVal sql As String, ByVal values() As Object)
        Using connection As New MySqlConnection(connectionString)
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Friend Sub Clear(ByVal connectionName As String, ParamArray tables() As String)
        For Each table In tables
            Execute(connectionName, "DELETE FROM " & table)
        Next
    End Sub

    ''' <summary>
    ''' Makes an empty company database with the shipped schema and returns its connection string.
    ''' </summary>
    Friend Function CompanyDatabase(ByVal name As String) As String
        ' The connector fails on the note that IF NOT EXISTS leaves when the object is there.
        Execute("DAAdminEntities", "SET sql_notes = 0; CREATE DATABASE IF NOT EXISTS " & name)
        Dim company = String.Format(ConnectionString("DADBEntities"), Server, name)
        ExecuteOn(company, "SET sql_notes = 0; " & File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DACompany.sql")), {})
        ExecuteOn(company, "DELETE FROM CompanyInfo", {})
        Return company
    End Function

    Friend Sub AddCompanyInfo(ByVal companyConnection As String, ByVal companyId As Integer, ByVal name As String, ByVal daLevel As Integer?, ByVal status As Boolean?)
        ExecuteOn(companyConnection, "INSERT INTO CompanyInfo VALUES (@p0, @p1, @p2, @p3)", {companyId, name, daLevel, status})
    End Sub

    Friend Sub AddAccount(ByVal accountId As Integer, ByVal companyName As String)
        Execute("AccountDBEntities", "INSERT INTO Accounts VALUES (@p0, @p1)", accountId, companyName)
    End Sub

    ''' <summary>
    ''' Empties AccountDB's billing tables, then adds the statuses 1 and 2 and the services
    ''' 1 (SKU BSC1-DA, "DA Pro Monthly") and 2 (SKU TM-1, "TM Monthly").
    ''' </summary>
    Friend Sub ResetBilling()
        Clear("AccountDBEntities", "AccountServices", "Services", "AccountServiceStatus")
        For Each status In {1, 2}
            Execute("AccountDBEntities", "INSERT INTO AccountServiceStatus VALUES (@p0)", status)
        Next
        Execute("AccountDBEntities", "INSERT INTO Services VALUES (@p0, @p1, @p2)", 1, "BSC1-DA", "DA Pro Monthly")
        Execute("AccountDBEntities", "INSERT INTO Services VALUES (@p0, @p1, @p2)", 2, "TM-1", "TM Monthly")
    End Sub

    Friend Sub AddAccountService(ByVal accountServiceId As Integer, ByVal bscId As Integer, ByVal companyId As Integer, ByVal serviceId As Integer, ByVal statusId As Integer)
        Execute("AccountDBEntities", "INSERT INTO AccountServices VALUES (@p0, @p1, @p2, @p3, @p4)", accountServiceId, bscId, companyId, serviceId, statusId)
    End Sub

    Friend Sub AddUser(ByVal userId As Integer, ByVal company As String, ByVal beaconProds As Integer?)
        Execute("DAAssistantEntities", "INSERT INTO DAAUser VALUES (@p0, @p1, @p2)", userId, company, beaconProds)
    End Sub

    Friend Sub AddMotorClubLink(ByVal userMcId As Integer, ByVal userId As Integer, ByVal bsmcId As Integer, ByVal contractorId As String, ByVal accountServiceId As Integer?, ByVal connected As Boolean, ByVal lastConnected As Date?)
        Execute("DAAssistantEntities", "INSERT INTO DAAUserMC VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", userMcId, userId, bsmcId, contractorId, accountServiceId, connected, lastConnected)
    End Sub

    Friend Sub AddCall(ByVal callId As Integer, ByVal contractorId As String, ByVal bsmcId As Integer?, ByVal sourceType As Integer)
        Execute("DAAssistantEntities", "INSERT INTO DDCallLog VALUES (@p0, @p1, @p2, @p3)", callId, contractorId, bsmcId, sourceType)
    End Sub

    ''' <summary>
    ''' The lines that the report's export holds; the first names the format.
    ''' </summary>
    Friend Function Render(ByVal report As Telerik.Reporting.IReportDocument) As String()
        Using reader As New StreamReader(ReportManager.GetHTMLStream(report))
            Return reader.ReadToEnd().Split(ControlChars.Lf)
        End Using
    End Function

End Module
