' Implements IDataManager over SQL Server. Read runs the query through a SqlDataAdapter into one
' DataTable and attaches a SqlCommandBuilder, and Update later pushes the table's pending inserts,
' edits and deletes back through that same adapter. Edit, Insert and Delete only change rows in
' memory, so nothing reaches the database until Update runs, and Update needs a prior Read because
' the adapter is created only there. Key-based overloads first install the given columns as the
' table's primary key, then look the row up with Rows.Find. Execute and ExecuteScalar open their
' own connection on each call and never touch the table, while AddTable fills the separate
' DataSetStore.
Imports System.Data
Imports System.Data.SqlClient

Public Class SqlDataManager
    Implements IDataManager

    ''' <summary>
    ''' These fields are protected, so derived classes share the same connection string, table and
    ''' query state.
    ''' </summary>
    Protected mConnectionString As String
    ''' <summary>
    ''' Starts as an empty table, but the Table setter can replace it with Nothing, which is why
    ''' several getters below catch exceptions.
    ''' </summary>
    Protected _mTable As New DataTable
    Protected _mDataSet As DataSet
    Protected mQueryString As String

    ''' <summary>
    ''' Both are created by each Read and reused by Update; the builder stays attached so that
    ''' Update has generated insert, update and delete commands.
    ''' </summary>
    Private Da As SqlDataAdapter
    Private Cb As SqlCommandBuilder

    Sub New()

    End Sub

    ''' <summary>
    ''' Loads data during construction, so a failing query or connection makes the constructor
    ''' throw.
    ''' </summary>
    Sub New(ByVal QryString As String, ByVal CnString As String)
        Me.New()
        Read(QryString, CnString)
    End Sub

    ''' <summary>
    ''' The name is applied after the read, because a non-appending Read replaces the table and
    ''' carries over only the previous name.
    ''' </summary>
    Sub New(ByVal QryString As String, ByVal CnString As String, ByVal TabName As String)
        Me.New(QryString, CnString)
        TableName = TabName
    End Sub

    Public Property ConnectionString() As String Implements IDataManager.ConnectionString
        Get
            Return mConnectionString
        End Get
        Set(ByVal value As String)
            mConnectionString = value
        End Set
    End Property

    Public Property Table() As DataTable Implements IDataManager.Table
        Get
            Return _mTable
        End Get
        Set(ByVal value As DataTable)
            _mTable = value
        End Set
    End Property

    ''' <summary>
    ''' Returns -1 when the table is Nothing or when the column count does not fit in a Short.
    ''' </summary>
    Public ReadOnly Property FieldCount() As Short Implements IDataManager.FieldCount
        Get
            Try
                Return CShort(_mTable.Columns.Count)
            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Public ReadOnly Property IsEmpty() As Boolean Implements IDataManager.IsEmpty
        Get
            Try
                Return _mTable.Rows.Count = 0
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property

    ''' <summary>
    ''' When the table is Nothing, returns a single placeholder column named ERRORE instead of
    ''' throwing.
    ''' </summary>
    Public Property PrimaryKey() As System.Data.DataColumn() Implements IDataManager.PrimaryKey
        Get
            Try
                Return _mTable.PrimaryKey
            Catch ex As Exception
                Dim Dc As New DataColumn
                Dc.ColumnName = "ERRORE"
                Return New DataColumn() {Dc}
            End Try
        End Get
        Set(ByVal value As System.Data.DataColumn())
            ' Throws if the chosen columns contain duplicate or null values, because a primary key
            ' needs unique values.
            _mTable.PrimaryKey = value
        End Set
    End Property

    Public Property QueryString() As String Implements IDataManager.QueryString
        Get
            Return mQueryString
        End Get
        Set(ByVal value As String)
            mQueryString = value
        End Set
    End Property

    Public ReadOnly Property RecordCount() As Integer Implements IDataManager.RecordCount
        Get
            Try
                Return _mTable.Rows.Count
            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Public Property TableName() As String Implements IDataManager.TableName
        Get
            Try
                Return _mTable.TableName
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
        Set(ByVal value As String)
            _mTable.TableName = value
        End Set
    End Property

    ''' <summary>
    ''' Position is a zero-based index into Rows. Delete marks the row as Deleted so that Update can
    ''' send a DELETE, or removes the row outright if it was added since the last accept.
    ''' </summary>
    Public Sub Delete(ByVal Position As Integer) Implements IDataManager.Delete
        _mTable.Rows(Position).Delete()
    End Sub
    ''' <summary>
    ''' Rows.Find needs the table's primary key to be set and KeyVals given in key-column order; if
    ''' no row matches, Find returns Nothing and the Delete call fails.
    ''' </summary>
    Public Sub Delete(ByVal KeyVals() As Object) Implements IDataManager.Delete
        _mTable.Rows.Find(KeyVals).Delete()
    End Sub
    ''' <summary>
    ''' Ordinals pick columns by position: KeyColumns {0, 2} makes the first and third columns the
    ''' key, and KeyVals must then hold their values in that order. The new key stays on the table
    ''' for later Find calls.
    ''' </summary>
    Public Sub Delete(ByVal KeyColumns() As Short, ByVal KeyVals() As Object) Implements IDataManager.Delete
        Dim pk() As DataColumn
        ReDim pk(KeyColumns.GetUpperBound(0))
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            pk(i) = _mTable.Columns(KeyColumns(i))
        Next
        Me.PrimaryKey = pk
        Delete(KeyVals)
    End Sub
    ''' <summary>
    ''' Works like the ordinal overload, but looks the columns up by name.
    ''' </summary>
    Public Sub Delete(ByVal KeyColumns() As String, ByVal KeyVals() As Object) Implements IDataManager.Delete
        Dim pk() As DataColumn
        ReDim pk(KeyColumns.GetUpperBound(0))
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            pk(i) = _mTable.Columns(KeyColumns(i))
        Next
        Me.PrimaryKey = pk
        Delete(KeyVals)
    End Sub
    Public Sub Delete(ByVal KeyColumns() As DataColumn, ByVal KeyVals() As Object) Implements IDataManager.Delete
        Me.PrimaryKey = KeyColumns
        Delete(KeyVals)
    End Sub

    ''' <summary>
    ''' ItemArray fills the columns in order from Values; an array longer than the column count
    ''' throws.
    ''' </summary>
    Public Sub Edit(ByVal Position As Integer, ByVal Values() As Object) Implements IDataManager.Edit
        _mTable.Rows(Position).ItemArray = Values
    End Sub
    ''' <summary>
    ''' Relies on the primary key already being set, either by an earlier key-column overload or by
    ''' assigning PrimaryKey.
    ''' </summary>
    Public Sub Edit(ByVal KeyVals() As Object, ByVal Values() As Object) Implements IDataManager.Edit
        Dim myRow As DataRow
        myRow = _mTable.Rows.Find(KeyVals)
        myRow.ItemArray = Values
    End Sub
    Public Sub Edit(ByVal KeyColumns() As Short, ByVal KeyVals() As Object, ByVal Values() As Object) Implements IDataManager.Edit
        '*******stesso codice del delete, ci dovrebbe essere!
        Dim pk() As DataColumn
        ReDim pk(KeyColumns.GetUpperBound(0))
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            pk(i) = _mTable.Columns(KeyColumns(i))
        Next
        Me.PrimaryKey = pk
        '*******stesso codice del delete, ci dovrebbe essere!
        Edit(KeyVals, Values)
    End Sub
    Public Sub Edit(ByVal KeyColumns() As String, ByVal KeyVals() As Object, ByVal Values() As Object) Implements IDataManager.Edit
        '*******stesso codice del delete, ci dovrebbe essere!
        Dim pk() As DataColumn
        ReDim pk(KeyColumns.GetUpperBound(0))
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            pk(i) = _mTable.Columns(KeyColumns(i))
        Next
        Me.PrimaryKey = pk
        '*******stesso codice del delete, ci dovrebbe essere!
        Edit(KeyVals, Values)
    End Sub
    Public Sub Edit(ByVal KeyColumns() As System.Data.DataColumn, ByVal KeyVals() As Object, ByVal Values() As Object) Implements IDataManager.Edit
        Me.PrimaryKey = KeyColumns
        Edit(KeyVals, Values)
    End Sub

    ''' <summary>
    ''' Runs a non-query on its own connection. Any failure is rethrown as a plain Exception whose
    ''' message is prefixed with DataManager, so the original exception type is lost.
    ''' </summary>
    Public Sub Execute(ByVal CommandText As String) Implements IDataManager.Execute
        Dim Cn As New SqlConnection(ConnectionString)
        Dim cm As New SqlCommand(CommandText, Cn)
        Try
            Cn.Open()
            cm.ExecuteNonQuery()
            Cn.Close()
        Catch ex As Exception
            Try
                Cn.Close()
            Catch
            End Try
            Throw New Exception("DataManager - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row of the result, or Nothing when the result has no
    ''' rows.
    ''' </summary>
    Public Function ExecuteScalar(ByVal CommandText As String) As Object Implements IDataManager.ExecuteScalar
        Dim Cn As New SqlConnection(ConnectionString)
        Dim cm As New SqlCommand(CommandText, Cn)
        Dim res As New Object
        Try
            Cn.Open()
            res = cm.ExecuteScalar()
            Cn.Close()
        Catch ex As Exception
            Try
                Cn.Close()
            Catch
            End Try
            ExecuteScalar = res
            Throw New Exception("DataManager - " & ex.Message)
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Values fill the new row's columns in order; a call with a single DataRow argument binds to
    ''' the other overload instead.
    ''' </summary>
    Public Sub Insert(ByVal ParamArray Values() As Object) Implements IDataManager.Insert
        _mTable.Rows.Add(Values)
    End Sub
    ''' <summary>
    ''' The row must come from this table's NewRow and must not already belong to a table, or Add
    ''' throws.
    ''' </summary>
    Public Sub Insert(ByVal myRow As DataRow) Implements IDataManager.Insert
        _mTable.Rows.Add(myRow)
    End Sub

    ''' <summary>
    ''' With Append False the table is rebuilt keeping only its name, so any primary key set earlier
    ''' is dropped. With Append True, Fill adds rows to the existing table, and where a primary key
    ''' exists it refreshes rows with matching keys instead of duplicating them.
    ''' </summary>
    Public Sub Read(ByVal Append As Boolean) Implements IDataManager.Read
        If Append = False Then
            Dim currentTableName As String = Me.TableName
            _mTable = New DataTable
            _mTable.TableName = currentTableName
        End If
        ' A new adapter and builder are made on every call, so Update writes through the most
        ' recent query and connection string.
        Da = New SqlDataAdapter(mQueryString, mConnectionString)
        Cb = New SqlCommandBuilder(Da)
        Da.Fill(_mTable)
    End Sub
    Public Sub Read() Implements IDataManager.Read
        Read(False)
    End Sub
    Public Sub Read(ByVal SqlQuery As String) Implements IDataManager.Read
        QueryString = SqlQuery
        Read()
    End Sub
    Public Sub Read(ByVal SqlQuery As String, ByVal Append As Boolean) Implements IDataManager.Read
        QueryString = SqlQuery
        Read(Append)
    End Sub
    Public Sub Read(ByVal SqlQuery As String, ByVal ConnString As String) Implements IDataManager.Read
        ConnectionString = ConnString
        Read(SqlQuery)
    End Sub
    Public Sub Read(ByVal SqlQuery As String, ByVal ConnString As String, ByVal TabName As String) Implements IDataManager.Read
        Read(SqlQuery, ConnString)
        TableName = TabName
    End Sub

    ''' <summary>
    ''' WriteXml on a DataTable needs a table name, so an unnamed table is given one first; the
    ''' rename stays on the table afterwards.
    ''' </summary>
    Public Sub SaveAsXML(ByVal Path As String) Implements IDataManager.SaveAsXML
        If Me.TableName = "" Then
            Me.TableName = "TempDataManager"
        End If

        _mTable.WriteXml(Path)
    End Sub

    ''' <summary>
    ''' Read must have run first, since Da exists only after it. onUpdated is raised only if the
    ''' write succeeds.
    ''' </summary>
    Public Sub Update() Implements IDataManager.Update
        Try
            RaiseEvent onUpdating(Me, _mTable)

            ' Sends each Added, Modified and Deleted row using the builder's commands and accepts
            ' the rows that succeed; generating update and delete commands requires the query to
            ' return a primary key or unique column.
            Da.Update(_mTable)

            RaiseEvent onUpdated(Me, _mTable)
        Catch ex As DBConcurrencyException
            RaiseEvent onCouncurrency(Me, ex.Row, QueryString, ConnectionString)
        End Try
    End Sub

    Public Event onCouncurrency As ConcurrencyHandler Implements IDataManager.onCouncurrency
    Public Event onUpdating As UpdateHandler Implements IDataManager.onUpdating
    Public Event onUpdated As UpdateHandler Implements IDataManager.onUpdated

    ''' <summary>
    ''' Kept separate from Table; nothing links the two.
    ''' </summary>
    Public Property DataSetStore() As DataSet Implements IDataManager.DataSetStore
        Get
            Return _mDataSet
        End Get
        Set(ByVal value As DataSet)
            _mDataSet = value
        End Set
    End Property

    ''' <summary>
    ''' DataSetStore must be assigned first, because the field starts as Nothing. The adapter is
    ''' discarded afterwards, so tables added here are not written back by Update.
    ''' </summary>
    Public Sub AddTable(ByVal QryString As String, ByVal TabName As String) Implements IDataManager.AddTable
        Dim adapter As New SqlDataAdapter(QryString, mConnectionString)
        adapter.Fill(_mDataSet, TabName)
    End Sub
End Class
