''' <summary>
''' Managed utilities to read and write from ole and sql databases
''' </summary>
Public Class DataManagerFactory
    ''' <summary>
    ''' Shared by every caller in the process, so changing it switches the provider for all later
    ''' GetDataManager calls. It starts as OleDb.
    ''' </summary>
    Public Shared LocalDbType As DbType = DbType.OleDb
    ''' <summary>
    ''' Passed unchanged to each manager built by GetDataManager, so it must be set before the first
    ''' call.
    ''' </summary>
    Public Shared ConnectionString As String

    ''' <summary>
    ''' Builds the manager for the current provider. Its constructor runs QueryString against
    ''' ConnectionString at once, so the returned object already holds the filled table. Any value
    ''' outside the enum falls back to OleDb.
    ''' </summary>
    Public Shared Function GetDataManager(ByVal QueryString As String) As IDataManager
        Select Case LocalDbType
            Case DbType.OleDb
                Return New OledbDataManager(QueryString, ConnectionString)
            Case DbType.Sql
                Return New SqlDataManager(QueryString, ConnectionString)
            Case DbType.MySql
                Return New MySqlDataManager(QueryString, ConnectionString)
            Case DbType.Odbc
                Return New OdbcDataManager(QueryString, ConnectionString)
            Case Else
                Return New OledbDataManager(QueryString, ConnectionString)
        End Select
    End Function

    Public Enum DbType
        OleDb = 0
        Sql = 1
        MySql = 2
        Odbc = 3
    End Enum

End Class
