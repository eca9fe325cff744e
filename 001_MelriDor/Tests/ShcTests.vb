''' <summary>
''' Checks the date helpers of Shc: day-first text is stored as yyyyMMdd, and stored values are
''' shown back day-first, either directly or through the query column that ConfigData builds.
''' </summary>
Public Class ShcTests
    Inherits Ui

    <Fact>
    Public Sub SetDataStoresADayFirstDateAsYyyyMMddAndAnythingElseAsZero()
        Assert.Equal("20240201", Shc.SetData("01/02/2024"))
        Assert.Equal("0", Shc.SetData(""))
    End Sub

    <Fact>
    Public Sub GetDataShowsAStoredDateAsDdMMyyyyAndZeroAsZero()
        Assert.Equal("01/02/2024", Shc.GetData("20240201"))
        Assert.Equal("0", Shc.GetData("0"))
    End Sub

    <Fact>
    Public Sub ConfigDataShowsAStoredDateAsDdMMyyyyAndZeroAsEmptyInAQuery()
        Dim Users As IDataManager = DataManagerFactory.GetDataManager("SELECT ID, DataInserimento FROM Utenti WHERE ID = 0")
        Users.Insert(0, 20240201)
        Users.Update()
        ' The row that sorts before the inserted one holds a zero date and comes back empty; the
        ' inserted one comes back as 01/02/2024.
        Dim Dates As DataTable = DataManagerFactory.GetDataManager("SELECT ID, " & Shc.ConfigData("DataInserimento") & " FROM Utenti ORDER BY ID").Table
        Assert.Equal({"", "01/02/2024"}, Dates.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DataInserimento"))).ToArray())
    End Sub
End Class
