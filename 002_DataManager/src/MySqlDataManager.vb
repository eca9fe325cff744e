' Runs the program's data access on MariaDB through MySqlConnector behind IDataManager. Read fills
' one DataTable from a query, callers change its rows with Insert, Edit and Delete, and Update
' writes those changes back through the adapter and command builder made by the last Read.
' Execute, ExecuteScalar and AddTable work outside that table, each with its own connection or
' adapter per call. Every SQL text first goes through ToMySql, a single regular-expression
' replacement whose evaluator recurses into the parts of a + chain.
Imports MySqlConnector
Imports System.Text.RegularExpressions

''' <summary>
''' Stands in for OledbDataManager where the program's Access (Jet) SQL runs on MariaDB: every query
''' and command goes through ToMySql, which rewrites the Access-only forms that MariaDB reads
''' otherwise. DateAdd is a stored function of the program's schema.
''' </summary>
Public Class MySqlDataManager
    Implements IDataManager

    'DataManager State
    Protected mConnectionString As String
    ''' <summary>
    ''' Starts as an empty table, so the row and column properties answer zero counts before any
    ''' Read; mDs stays Nothing until DataSetStore is set, and AddTable needs it set.
    ''' </summary>
    Protected mDt As DataTable = New DataTable
    Protected mDs As DataSet
    Protected mQueryString As String

    'DataAdapter
    Private Da As MySqlDataAdapter
    'CommandBuilder
    Private Cb As MySqlCommandBuilder

    'Constructors
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Reads at once, so a manager built this way can take row changes and Update straight away.
    ''' </summary>
    Public Sub New(ByVal QryString As String, ByVal CnString As String)
        MyClass.New()
        Read(QryString, CnString)
    End Sub

    ''' <summary>
    ''' The name is set after Read, which would otherwise carry over the previous table's name.
    ''' </summary>
    Public Sub New(ByVal QryString As String, ByVal CnString As String, ByVal TabName As String)
        MyClass.New(QryString, CnString)
        TableName = TabName
    End Sub


    Public Property ConnectionString() As String Implements IDataManager.ConnectionString
        Get
            Return mConnectionString
        End Get
        Set(ByVal Value As String)
            mConnectionString = Value
        End Set
    End Property

    Public Property Table() As DataTable Implements IDataManager.Table
        Get
            Return mDt
        End Get
        Set(ByVal Value As DataTable)
            mDt = Value
        End Set
    End Property

    ''' <summary>
    ''' The Try blocks here and in IsEmpty and RecordCount only matter once Table has been set to
    ''' Nothing: then FieldCount and RecordCount give -1 and IsEmpty gives True.
    ''' </summary>
    Public ReadOnly Property FieldCount() As Short Implements IDataManager.FieldCount
        Get
            Try
                Return mDt.Columns.Count
            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Public ReadOnly Property IsEmpty() As Boolean Implements IDataManager.IsEmpty
        Get
            Try
                Return (mDt.Rows.Count = 0)
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property

    Public Property PrimaryKey() As DataColumn() Implements IDataManager.PrimaryKey
        Get
            Try
                Return mDt.PrimaryKey
            Catch ex As Exception
                ' When the key cannot be read, a one-column array holding a column named ERRORE is
                ' returned instead of throwing.
                Dim Err As New DataColumn
                Err.ColumnName = "ERRORE"
                Return New DataColumn() {Err}
            End Try
        End Get
        Set(ByVal Value As DataColumn())
            mDt.PrimaryKey = Value
        End Set
    End Property

    Public Property QueryString() As String Implements IDataManager.QueryString
        Get
            Return mQueryString
        End Get
        Set(ByVal Value As String)
            mQueryString = Value
        End Set
    End Property

    Public ReadOnly Property RecordCount() As Integer Implements IDataManager.RecordCount
        Get
            Try
                Return mDt.Rows.Count
            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Public Property TableName() As String Implements IDataManager.TableName
        Get
            Try
                Return mDt.TableName
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
        Set(ByVal Value As String)
            mDt.TableName = Value
        End Set
    End Property

    Public Property DataSetStore() As DataSet Implements IDataManager.DataSetStore
        Get
            Return mDs
        End Get
        Set(ByVal Value As DataSet)
            mDs = Value
        End Set
    End Property

    'Delete Methods
    Public Sub Delete(ByVal Position As Integer) Implements IDataManager.Delete
        ' DataRow.Delete only marks a loaded row, so Update sends its DELETE; a row added since
        ' the last save leaves the table at once.
        mDt.Rows(Position).Delete()
    End Sub

    Public Sub Delete(ByVal KeyVals As Object()) Implements IDataManager.Delete
        mDt.Rows.Find(KeyVals).Delete()
    End Sub

    ''' <summary>
    ''' The given columns become the table's primary key, which Rows.Find needs, and stay its key
    ''' after the call; KeyVals follow the order of KeyColumns, e.g. KeyColumns {0} with KeyVals {7}
    ''' deletes the row whose first column is 7.
    ''' </summary>
    Public Sub Delete(ByVal KeyColumns As Short(), ByVal KeyVals As Object()) Implements IDataManager.Delete
        Dim MyColumns(KeyColumns.GetUpperBound(0)) As DataColumn
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            MyColumns(i) = mDt.Columns(KeyColumns(i))
        Next
        PrimaryKey = MyColumns
        Delete(KeyVals)
    End Sub

    Public Sub Delete(ByVal KeyColumns As String(), ByVal KeyVals As Object()) Implements IDataManager.Delete
        Dim MyColumns(KeyColumns.GetUpperBound(0)) As DataColumn
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            MyColumns(i) = mDt.Columns(KeyColumns(i))
        Next
        PrimaryKey = MyColumns
        Delete(KeyVals)
    End Sub

    Public Sub Delete(ByVal KeyColumns As DataColumn(), ByVal KeyVals As Object()) Implements IDataManager.Delete
        PrimaryKey = KeyColumns
        Delete(KeyVals)
    End Sub

    'Edit Methods
    Public Sub Edit(ByVal Position As Integer, ByVal Values As Object()) Implements IDataManager.Edit
        ' ItemArray assigns Values in column order, so they must follow the query's SELECT list;
        ' more values than columns are refused by the DataTable.
        mDt.Rows(Position).ItemArray = Values
    End Sub

    Public Sub Edit(ByVal KeyVals As Object(), ByVal Values As Object()) Implements IDataManager.Edit
        Dim WkDataRow As DataRow = mDt.Rows.Find(KeyVals)
        WkDataRow.ItemArray = Values
    End Sub

    ''' <summary>
    ''' As with the keyed Delete overloads, the primary key is set before Find and left set
    ''' afterwards.
    ''' </summary>
    Public Sub Edit(ByVal KeyColumns As Short(), ByVal KeyVals As Object(), ByVal Values As Object()) Implements IDataManager.Edit
        Dim MyColumns(KeyColumns.GetUpperBound(0)) As DataColumn
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            MyColumns(i) = mDt.Columns(KeyColumns(i))
        Next
        PrimaryKey = MyColumns
        Edit(KeyVals, Values)
    End Sub

    Public Sub Edit(ByVal KeyColumns As String(), ByVal KeyVals As Object(), ByVal Values As Object()) Implements IDataManager.Edit
        Dim MyColumns(KeyColumns.GetUpperBound(0)) As DataColumn
        Dim i As Short
        For i = 0 To KeyColumns.GetUpperBound(0)
            MyColumns(i) = mDt.Columns(KeyColumns(i))
        Next
        PrimaryKey = MyColumns
        Edit(KeyVals, Values)
    End Sub

    Public Sub Edit(ByVal KeyColumns As DataColumn(), ByVal KeyVals As Object(), ByVal Values As Object()) Implements IDataManager.Edit
        PrimaryKey = KeyColumns
        Edit(KeyVals, Values)
    End Sub

    'Execute Methods
    Public Sub Execute(ByVal CommandText As String) Implements IDataManager.Execute
        ' A connection is opened and closed for each command; a failure is rethrown as a plain
        ' Exception carrying only the message, prefixed with "DataManager - ".
        Dim Cn As New MySqlConnection(ConnectionString)
        Dim Cmd As MySqlCommand
        Dim Ex As Exception
        Cmd = New MySqlCommand(ToMySql(CommandText), Cn)
        Try
            Cn.Open()
            Cmd.ExecuteNonQuery()
            Cn.Close()
        Catch Ex
            Try
                Cn.Close()
            Catch
            End Try
            Throw New Exception("DataManager - " & Ex.Message)
        End Try
    End Sub

    Public Function ExecuteScalar(ByVal CommandText As String) As Object Implements IDataManager.ExecuteScalar
        Dim Cn As New MySqlConnection(ConnectionString)
        Dim cmd As MySqlCommand
        Dim Ex As Exception
        cmd = New MySqlCommand(ToMySql(CommandText), Cn)
        Dim RetVal As New Object
        Try
            Cn.Open()
            ' The first column of the first row, which Scalar in the tests relies on; a query with
            ' no rows gives Nothing.
            RetVal = cmd.ExecuteScalar()
            Cn.Close()
        Catch Ex
            Try
                Cn.Close()
            Catch
            End Try
            ExecuteScalar = RetVal
            Throw New Exception("DataManager - " & Ex.Message)
        End Try
        Return RetVal
    End Function

    'Insert Methods
    Public Sub Insert(ByVal ParamArray Values As Object()) Implements IDataManager.Insert
        ' Values fill the columns in the order of the last query's SELECT list, e.g. frmAffissiAdd
        ' passes ID, Descrizione, CodFisc, PIva, Abilitato; the row stays Added until Update sends
        ' its INSERT.
        mDt.Rows.Add(Values)
    End Sub

    Public Sub Insert(ByVal myRow As DataRow) Implements IDataManager.Insert
        mDt.Rows.Add(myRow)
    End Sub

    'Read Methods
    Public Sub Read(ByVal Append As Boolean) Implements IDataManager.Read
        ' Without Append a new DataTable replaces the old one, keeping only its name, so rows,
        ' pending changes and any primary key set by the keyed Delete or Edit are dropped.
        If Not Append Then
            Dim WkTabName As String = TableName
            mDt = New DataTable
            mDt.TableName = WkTabName
        End If
        ' A new adapter and command builder are made on every read; the builder derives Update's
        ' INSERT, UPDATE and DELETE from this query, so Update applies to the last query read and
        ' needs it to come from one table with a key column.
        Da = New MySqlDataAdapter(ToMySql(mQueryString), mConnectionString)
        Cb = New MySqlCommandBuilder(Da)
        Da.Fill(mDt)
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

    'Save As XML
    Public Sub SaveAsXML(ByVal Path As String) Implements IDataManager.SaveAsXML
        ' DataTable.WriteXml refuses a table without a name, so a default one is given first.
        If TableName = "" Then TableName = "TempDataManager"
        mDt.WriteXml(Path)
    End Sub

    'Update Method
    Public Sub Update() Implements IDataManager.Update
        Dim Err As DBConcurrencyException
        ' Update needs a previous Read, which creates Da. A DBConcurrencyException, raised when an
        ' UPDATE or DELETE matches no row, is reported through onCouncurrency with the row, query
        ' and connection string instead of being thrown, and onUpdated then does not run; other
        ' errors reach the caller.
        Try
            RaiseEvent onUpdating(Me, mDt)
            Da.Update(mDt)
            RaiseEvent onUpdated(Me, mDt)
        Catch Err
            RaiseEvent onCouncurrency(Me, Err.Row, QueryString, ConnectionString)
        End Try
    End Sub

    'AddTable adds a table to the DataSet
    Public Sub AddTable(ByVal QryString As String, ByVal TabName As String) Implements IDataManager.AddTable
        ' The adapter is local, so tables added here fill DataSetStore but cannot be saved with
        ' Update.
        Dim dattmp As New MySqlDataAdapter(ToMySql(QryString), mConnectionString)
        dattmp.Fill(mDs, TabName)
    End Sub

    'Access SQL
    Private Const Lit As String = "'(?:[^']|'')*'"
    ''' <summary>
    ''' An operand is a parenthesised group, possibly after a function name such as UCase, or a
    ''' literal, or a dotted name. The balancing group d counts open and closed parentheses, and
    ''' (?(d)(?!)) fails unless they pair up, so nested calls are taken whole; literals inside are
    ''' skipped as units, so a parenthesis in a quoted string is not counted.
    ''' </summary>
    Private Const Operand As String = "(?:\w+(?:\.\w+)*\s*)?\((?>[^()']+|" & Lit & "|\((?<d>)|\)(?<-d>))*(?(d)(?!))\)|" & Lit & "|\w+(?:\.\w+)*"
    ' A literal is matched whole, so nothing inside it is rewritten but its backslashes: plain
    ' characters in Access, they are doubled for MariaDB, which reads one as an escape.
    Private Shared ReadOnly AccessForms As New Regex("(?<![\w.])(?<op>" & Operand & ")(?:\s*\+\s*(?<op>" & Operand & "))+|" & _
        Lit & "|\[(?<name>\w+)\]|\bIIF(?=\s*\()", RegexOptions.IgnoreCase)

    ''' <summary>
    ''' IIF becomes IF, [Name] becomes `Name`, and a chain joined with + in which a quoted string takes
    ''' part becomes CONCAT, NULL when any part is NULL as in Access.
    ''' </summary>
    Private Shared Function ToMySql(ByVal AccessSql As String) As String
        ' At each position the alternatives are tried in order: a + chain, a lone literal, a
        ' bracketed name, then IIF before an open parenthesis. Matches do not overlap, so text
        ' inside a chain is rewritten only by the recursive call in ToMySqlForm.
        Return AccessForms.Replace(AccessSql, AddressOf ToMySqlForm)
    End Function

    Private Shared Function ToMySqlForm(ByVal m As Match) As String
        If m.Groups("name").Success Then Return "`" & m.Groups("name").Value & "`"
        ' Without op the match is a lone literal or IIF; the lookahead keeps IIF that is not
        ' followed by a parenthesis untouched.
        If Not m.Groups("op").Success Then
            If m.Value.StartsWith("'") Then Return m.Value.Replace("\", "\\")
            Return "IF"
        End If
        Dim Ops As New List(Of String)
        Dim IsText As Boolean = False
        For Each c As Capture In m.Groups("op").Captures
            ' Each operand is rewritten again, so brackets, IIF and inner chains within it are
            ' converted too: IIF(x, 'a', 'b') + 'c' becomes CONCAT(IF(x, 'a', 'b'), 'c').
            Ops.Add(ToMySql(c.Value))
            ' Only an operand that itself starts with a quote makes the chain text: Nome + ' ' +
            ' Cognome becomes CONCAT(Nome, ' ', Cognome), while Prezzo + 1 or UCase('a') + 1 keeps
            ' its +.
            If c.Value.StartsWith("'") Then IsText = True
        Next
        If IsText Then Return "CONCAT(" & String.Join(", ", Ops) & ")"
        Return String.Join(" + ", Ops)
    End Function

    'Events
    Public Event onCouncurrency As ConcurrencyHandler Implements IDataManager.onCouncurrency
    ''' <summary>
    ''' Handlers receive the manager and its table; onUpdating runs before the adapter writes, so
    ''' changes it makes to the table are saved by the same Update.
    ''' </summary>
    Public Event onUpdated As UpdateHandler Implements IDataManager.onUpdated
    Public Event onUpdating As UpdateHandler Implements IDataManager.onUpdating
End Class
