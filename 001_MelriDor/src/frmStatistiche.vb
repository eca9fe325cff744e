' Shows litter statistics on a form. On load it fills in a default date range, from the first of
' January of the current year to today, and fills the breed combo. On search it settles the dates,
' builds one filter string, and runs five COUNT queries through DataManagerFactory. Each query
' writes its single value into a label. WorkingData and ContaCuccioli are reused for every query,
' so each result must be read before the next query replaces it.
Imports DataManager

Public Class frmStatistiche

    Private WithEvents WorkingData As IDataManager
    Private ContaCuccioli As String

    Private Sub frmStatistiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The "01/01/" text is read later by IsDate and CDate under the current culture.
        tbDataI.Text = "01/01/" & Year(Today)
        tbDataF.Text = Today

        Call Shc.PopolaCombo(cbRazza, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Razze WHERE Abilitato = true ORDER BY Descrizione", True)
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        Dim MySel, MyStr As String
        Dim MyDataI, MyDataF As Date

        MySel = ""
        If IsDate(tbDataI.Text) Then
            MyDataI = CDate(tbDataI.Text)
        Else
            MyDataI = CDate("01/01/" & Year(Today))
        End If

        If IsDate(tbDataF.Text) Then
            MyDataF = CDate(tbDataF.Text)
        Else
            MyDataF = Today
        End If

        ' Writing the settled dates back means the IsDate checks below always pass, so both date
        ' bounds are always applied. Text that is not a valid date silently becomes the default.
        tbDataI.Text = MyDataI
        tbDataF.Text = MyDataF

        MyStr = ""

        If IsDate(tbDataI.Text) Then
            MyStr = MyStr & " AND Soggetti.DataNascita >= " & Shc.SetData(tbDataI.Text)
        End If
        If IsDate(tbDataF.Text) Then
            MyStr = MyStr & " AND Soggetti.DataNascita <= " & Shc.SetData(tbDataF.Text)
        End If
        ' A selected value of 0 or less adds no breed filter.
        If cbRazza.SelectedValue > 0 Then
            MyStr = MyStr & " AND Soggetti.IDRazza = " & cbRazza.SelectedValue
        End If

        MySel = "SELECT COUNT(*) AS Conta FROM Soggetti WHERE IDTipo = 1 AND Abilitato = True " & MyStr

        WorkingData = DataManagerFactory.GetDataManager(MySel)

        ' COUNT(*) returns exactly one row, so Rows(0).Item(0) is always present.
        ContaCuccioli = CStr(WorkingData.Table.Rows(0).Item(0))
        lblNCuccioliTot.Text = ContaCuccioli

        'Cuccioli venduti
        MySel = "SELECT COUNT(*) AS Conta FROM Soggetti WHERE IDTipo = 1 AND Abilitato = True " & MyStr & " AND IDStato = 3"

        WorkingData = DataManagerFactory.GetDataManager(MySel)

        ContaCuccioli = CStr(WorkingData.Table.Rows(0).Item(0))
        lblNCuccioliVenduti.Text = ContaCuccioli

        'Cuccioli rimasti
        MySel = "SELECT COUNT(*) AS Conta FROM Soggetti WHERE IDTipo = 1 AND Abilitato = True " & MyStr & " AND IDStato = 1"

        WorkingData = DataManagerFactory.GetDataManager(MySel)

        ContaCuccioli = CStr(WorkingData.Table.Rows(0).Item(0))
        lblNCucciolRimasti.Text = ContaCuccioli

        'Cuccioli Riproduzione
        MySel = "SELECT COUNT(*) AS Conta FROM Soggetti WHERE IDTipo = 2 AND Abilitato = True " & MyStr

        WorkingData = DataManagerFactory.GetDataManager(MySel)

        ContaCuccioli = CStr(WorkingData.Table.Rows(0).Item(0))
        lblNRiproduzione.Text = ContaCuccioli

        ' The filter is rebuilt because the dates now bound Accoppiamenti.DataNascita. The breed
        ' still filters on Soggetti, which is the female joined in through IDFemmina.
        MyStr = ""

        If IsDate(tbDataI.Text) Then
            MyStr = MyStr & " AND Accoppiamenti.DataNascita >= " & Shc.SetData(tbDataI.Text)
        End If
        If IsDate(tbDataF.Text) Then
            MyStr = MyStr & " AND Accoppiamenti.DataNascita <= " & Shc.SetData(tbDataF.Text)
        End If
        If cbRazza.SelectedValue > 0 Then
            MyStr = MyStr & " AND Soggetti.IDRazza = " & cbRazza.SelectedValue
        End If

        'Cuccioli Gravidanza
        MySel = "SELECT Count(*) AS Conta " & _
                "FROM Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina = Soggetti.ID " & _
                "WHERE Accoppiamenti.[Esito]='GRAVIDA' AND Accoppiamenti.[Abilitato]=True " & MyStr

        WorkingData = DataManagerFactory.GetDataManager(MySel)

        ContaCuccioli = CStr(WorkingData.Table.Rows(0).Item(0))
        lblNCucciolate.Text = ContaCuccioli

    End Sub
End Class
