Imports DataManager

''' <summary>
''' Runs against the MariaDB that db/setup starts; each test works on a table it makes anew.
''' </summary>
Public Class DataManagerTests
    ''' <summary>
    ''' No Database is named, so the constructor can create the test database before it connects to
    ''' it.
    ''' </summary>
    Private Const Server As String = "Server=127.0.0.1;Port=3306;User ID=melridor;Password=melridor;CharSet=utf8mb4"

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from this fresh table: ID 1
    ''' Fido and ID 2 Zorro, whose NULL Cognome and 0 DataNascita the Access tests rely on.
    ''' </summary>
    Public Sub New()
        DataManagerFactory.LocalDbType = DataManagerFactory.DbType.MySql
        DataManagerFactory.ConnectionString = Server
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager("SELECT 1")
        Dm.Execute("CREATE DATABASE IF NOT EXISTS melridor_libtest")
        DataManagerFactory.ConnectionString = Server & ";Database=melridor_libtest"
        ' Dm keeps its own connection string, so it is switched to the new database as well as the
        ' factory.
        Dm.ConnectionString = DataManagerFactory.ConnectionString
        Dm.Execute("DROP TABLE IF EXISTS Cani")
        Dm.Execute("CREATE TABLE Cani (ID INT AUTO_INCREMENT PRIMARY KEY, Nome VARCHAR(50), Cognome VARCHAR(50), DataNascita INT, Abilitato BOOLEAN)")
        Dm.Execute("INSERT INTO Cani (Nome, Cognome, DataNascita, Abilitato) VALUES ('Fido', 'Rossi', 20260305, TRUE), ('Zorro', NULL, 0, FALSE)")
        Dm.Execute("DROP FUNCTION IF EXISTS DateAdd")
        ' NULLIF turns an empty date text into NULL. The 'm' test also accepts "M" under MariaDB's
        ' default case-insensitive collation.
        Dm.Execute("CREATE FUNCTION DateAdd(Intervallo VARCHAR(4), Numero INT, Data VARCHAR(10)) RETURNS DATE DETERMINISTIC " & _
                   "RETURN IF(Intervallo = 'm', STR_TO_DATE(NULLIF(Data, ''), '%d/%m/%Y') + INTERVAL Numero MONTH, " & _
                   "STR_TO_DATE(NULLIF(Data, ''), '%d/%m/%Y') + INTERVAL Numero DAY)")
    End Sub

    <Fact>
    Public Sub ReadFillsTableInQueryOrder()
        ' The test expects the rows right after GetDataManager, with no Read call.
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager("SELECT ID, Nome FROM Cani ORDER BY Nome")
        Assert.Equal(2, Dm.RecordCount)
        Assert.Equal("Fido", Dm.Table.Rows(0)("Nome"))
        Assert.Equal("Zorro", Dm.Table.Rows(1)("Nome"))
    End Sub

    <Fact>
    Public Sub InsertAndEditAreSavedByUpdateWithItsEvents()
        ' ID = 0 matches no row, which gives an empty table that still has the columns for Insert.
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager("SELECT ID, Nome, Cognome, DataNascita, Abilitato FROM Cani WHERE ID = 0")
        Dim Events As New List(Of String)
        AddHandler Dm.onUpdating, Sub(s, t) Events.Add("updating")
        AddHandler Dm.onUpdated, Sub(s, t) Events.Add("updated")
        ' A 0 in the AUTO_INCREMENT column makes MariaDB assign the next ID under its default SQL
        ' mode.
        Dm.Insert(0, "Rex", "Bianchi", 20251231, True)
        Dm.Update()
        Assert.Equal({"updating", "updated"}, Events.ToArray())
        Dm.Read("SELECT ID, Nome, Cognome, DataNascita, Abilitato FROM Cani WHERE Nome = 'Rex'")
        Assert.Equal(1, Dm.RecordCount)
        Dm.Table.Rows(0)("Cognome") = "Verdi"
        Dm.Update()
        Assert.Equal("Verdi", Dm.ExecuteScalar("SELECT Cognome FROM Cani WHERE Nome = 'Rex'"))
    End Sub

    <Fact>
    Public Sub ConcurrencyConflictRaisesEventAndSavesNothing()
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager("SELECT ID, Nome, Cognome FROM Cani WHERE Nome = 'Fido'")
        Dim Conflicts As New List(Of DataRow)
        AddHandler Dm.onCouncurrency, Sub(s, Row, q, c) Conflicts.Add(Row)
        ' This changes the database behind the table's back, so the row's original Cognome, Rossi,
        ' no longer matches. The generated UPDATE then affects no row, and the adapter raises
        ' DBConcurrencyException.
        Dm.Execute("UPDATE Cani SET Cognome = 'Neri' WHERE Nome = 'Fido'")
        Dm.Table.Rows(0)("Cognome") = "Gialli"
        Dm.Update()
        Assert.Single(Conflicts)
        Assert.Equal("Neri", Dm.ExecuteScalar("SELECT Cognome FROM Cani WHERE Nome = 'Fido'"))
    End Sub

    <Fact>
    Public Sub AccessFormsGiveTheAccessResult()
        ' The date text that Shc.ConfigData builds, IIF on 0, a + join with a NULL part, bracketed names.
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager( _
            "SELECT IIF(DataNascita > 0, (mid(DataNascita, 7,2)+'/'+mid(DataNascita, 5,2)+'/'+mid(DataNascita, 1,4)), '') AS DataNascita, " & _
            "UCase(Nome+' '+Cognome) AS NomeCompleto, IIF(0, 'si', 'no') AS Zero FROM Cani WHERE [Abilitato] = True OR [Nome] = 'Zorro' ORDER BY ID")
        ' DataNascita 20260305 gives mid 7,2 = 05, mid 5,2 = 03 and mid 1,4 = 2026.
        Assert.Equal("05/03/2026", Dm.Table.Rows(0)("DataNascita"))
        Assert.Equal("FIDO ROSSI", Dm.Table.Rows(0)("NomeCompleto"))
        Assert.Equal("", Dm.Table.Rows(1)("DataNascita"))
        ' Zorro's NULL Cognome makes the whole CONCAT NULL.
        Assert.Equal(DBNull.Value, Dm.Table.Rows(1)("NomeCompleto"))
        Assert.Equal("no", Dm.Table.Rows(1)("Zero"))
    End Sub

    <Fact>
    Public Sub DateAddAddsDaysAndMonthsToTheDateText()
        Dim Dm As IDataManager = DataManagerFactory.GetDataManager( _
            "SELECT DateAdd(""d"",25, '20/12/2026') AS Giorni, DateAdd(""M"",1, '31/01/2026') AS Mese, DateAdd(""d"",45, '') AS Vuota")
        ' 20/12/2026 plus 25 days is 11 days to 31 December, then 14 more to 14/01/2027.
        Assert.Equal(New Date(2027, 1, 14), Dm.Table.Rows(0)("Giorni"))
        ' 31 January plus one month has no 31 February, so MariaDB gives the month's last day, the
        ' 28th in 2026.
        Assert.Equal(New Date(2026, 2, 28), Dm.Table.Rows(0)("Mese"))
        Assert.Equal(DBNull.Value, Dm.Table.Rows(0)("Vuota"))
    End Sub
End Class
