Imports System.Configuration
Imports System.IO
Imports DataManager

''' <summary>
''' The library as a caller uses it, on a table of its own (Cani), for each DbType named on the
''' command line (MySql and Odbc when none is); each type's connection string is the app.config
''' setting of the same name.
''' </summary>
Module Example
    ''' <summary>
    ''' Enum.Parse is case-sensitive here, so a name that differs from a DbType member only in case,
    ''' or names none, throws before anything is read.
    ''' </summary>
    Sub Main(ByVal Args() As String)
        If Args.Length = 0 Then Args = {"MySql", "Odbc"}
        For Each Name As String In Args
            Console.WriteLine("=== " & Name)
            DataManagerFactory.LocalDbType = [Enum].Parse(GetType(DataManagerFactory.DbType), Name)
            ' AppSettings gives Nothing for a key missing from app.config.
            DataManagerFactory.ConnectionString = ConfigurationManager.AppSettings(Name)
            ' SELECT 1 reads no table, so the manager can be made before Cani exists.
            Dim Dm As IDataManager = DataManagerFactory.GetDataManager("SELECT 1")
            Dm.Execute("DROP TABLE IF EXISTS Cani")
            Dm.Execute("CREATE TABLE Cani (ID INT PRIMARY KEY, Nome VARCHAR(50), Razza VARCHAR(50))")
            Dm.Execute("INSERT INTO Cani VALUES (1, 'Fido', 'Beagle'), (2, 'Rex', 'Labrador'), (3, 'Luna', 'Labrador'), (4, 'Argo', 'Beagle')")
            ' This query returns ID, so the builder can produce the update and delete commands
            ' that Update needs.
            Dm.Read("SELECT ID, Nome, Razza FROM Cani ORDER BY ID")
            Show("Read", Dm.Table)
            ' The handlers hang on Dm, not on its table, so they survive the Read calls that swap
            ' the table.
            AddHandler Dm.onUpdating, Sub(s, t) Console.WriteLine("onUpdating: " & t.GetChanges().Rows.Count & " changes")
            AddHandler Dm.onUpdated, Sub(s, t) Console.WriteLine("onUpdated")

            Console.WriteLine("Insert 5 Zeus; Edit by position 0, by key ID 2, by key column Nome = Luna")
            Dm.Insert(5, "Zeus", "Bassotto")
            Dm.Edit(0, {1, "Fido", "Segugio"})
            ' Fill sets no primary key, and Edit or Delete by key values needs one, so ID is set
            ' here.
            Dm.PrimaryKey = {Dm.Table.Columns("ID")}
            Dm.Edit({2}, {2, "Rex", "Pastore"})
            ' The names overload leaves Nome as the table's key after this call.
            Dm.Edit({"Nome"}, {"Luna"}, {3, "Luna", "Golden"})
            Dm.Update()
            Show("Saved", Dm.Table)
            Console.WriteLine("Delete by position 3, by key column ID = 5, by key ID 1")
            ' After Zeus was added, position 3 is ID 4, Argo.
            Dm.Delete(3)
            Dm.Delete({"ID"}, {5})
            ' This uses ID as the key again, set by the Delete on the line above, not Nome from
            ' the earlier Edit.
            Dm.Delete({1})
            Dm.Update()
            ' Read() reruns the stored query and leaves 2 Rex Pastore and 3 Luna Golden.
            Dm.Read()
            Show("Read again", Dm.Table)

            Console.WriteLine("ExecuteScalar COUNT(*): " & Dm.ExecuteScalar("SELECT COUNT(*) FROM Cani").ToString())
            Dim Xml As String = Path.Combine(Path.GetTempPath(), "Cani-" & Name & ".xml")
            Dm.SaveAsXML(Xml)
            Console.WriteLine("SaveAsXML " & Xml & ":" & vbLf & File.ReadAllText(Xml))
            ' A new DataSet is made for each name, so Razze is not appended to the previous name's
            ' rows.
            Dm.DataSetStore = New DataSet
            Dm.AddTable("SELECT Razza, COUNT(*) AS Cani FROM Cani GROUP BY Razza ORDER BY Razza", "Razze")
            Show("AddTable Razze into DataSetStore", Dm.DataSetStore.Tables("Razze"))
        Next
    End Sub

    Private Sub Show(ByVal Title As String, ByVal Table As DataTable)
        Console.WriteLine(Title & ":")
        For Each Row As DataRow In Table.Rows
            Console.WriteLine("  " & String.Join(" | ", Row.ItemArray))
        Next
    End Sub
End Module
