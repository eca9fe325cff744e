' Defines the contract for loading a query result into an in-memory DataTable, changing its rows
' by position or by key, and writing the changes back, with events raised around the write and
' when a concurrency conflict occurs. Key-based overloads accept the key columns as DataColumn
' objects, as ordinals or as names.
Imports System.Data

''' <summary>
''' Carries the row whose write failed, along with the query and connection string, which gives a
''' handler what it needs to re-read the data.
''' </summary>
Public Delegate Sub ConcurrencyHandler(ByVal Sender As Object, ByVal ErrorRow As DataRow, ByVal QryString As String, ByVal ConnString As String)

Public Interface IDataManager

    Property ConnectionString() As String
    Property QueryString() As String
    Property TableName() As String
    Property Table() As DataTable
    Property DataSetStore() As DataSet

    ReadOnly Property IsEmpty() As Boolean
    ReadOnly Property RecordCount() As Integer
    ReadOnly Property FieldCount() As Short
    Property PrimaryKey() As DataColumn()

    Sub Read()
    Sub Read(ByVal Append As Boolean)
    Sub Read(ByVal SqlQuery As String)
    Sub Read(ByVal SqlQuery As String, ByVal Append As Boolean)
    Sub Read(ByVal SqlQuery As String, ByVal ConnString As String)
    Sub Read(ByVal SqlQuery As String, ByVal ConnString As String, ByVal TabName As String)

    Sub Edit(ByVal Position As Integer, ByVal Values() As Object)
    ''' <summary>
    ''' Key overloads take KeyVals in the same order as the key columns.
    ''' </summary>
    Sub Edit(ByVal KeyVals() As Object, ByVal Values() As Object)
    Sub Edit(ByVal KeyColumns() As DataColumn, ByVal KeyVals() As Object, ByVal Values() As Object)
    Sub Edit(ByVal KeyColumns() As Short, ByVal KeyVals() As Object, ByVal Values() As Object)
    Sub Edit(ByVal KeyColumns() As String, ByVal KeyVals() As Object, ByVal Values() As Object)

    Sub Insert(ByVal myRow As DataRow)
    Sub Insert(ByVal ParamArray Values() As Object)

    Sub Delete(ByVal Position As Integer)
    Sub Delete(ByVal KeyVals() As Object)
    Sub Delete(ByVal KeyColumns() As DataColumn, ByVal KeyVals() As Object)
    Sub Delete(ByVal KeyColumns() As Short, ByVal KeyVals() As Object)
    Sub Delete(ByVal KeyColumns() As String, ByVal KeyVals() As Object)

    Sub Update()
    Sub AddTable(ByVal QryString As String, ByVal TabName As String)

    Event onCouncurrency As ConcurrencyHandler

    Sub Execute(ByVal CommandText As String)
    Function ExecuteScalar(ByVal CommandText As String) As Object
    Sub SaveAsXML(ByVal Path As String)
    Event onUpdating As UpdateHandler
    Event onUpdated As UpdateHandler
End Interface

''' <summary>
''' Receives the table being written, either before or after the write.
''' </summary>
Public Delegate Sub UpdateHandler(ByVal Sender As Object, ByVal dtTable As DataTable)
