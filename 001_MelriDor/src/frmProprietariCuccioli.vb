' Shows one owner's name and a grid of the subjects linked to that owner, taking the owner ID
' handed over through Shc.SelectedID. On load the form keeps that ID locally and clears the shared
' value. Going back or double-clicking a row writes an ID into Shc.SelectedID before opening the
' next form.
Imports DataManager.DataManagerFactory

Public Class frmProprietariCuccioli

    Private WithEvents WorkingData As DataManager.IDataManager

    Private localID As Integer = 0

    Private Sub frmProprietariCuccioli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        localID = Shc.SelectedID
        Shc.SelectedID = 0

        Dim sql As String = "SELECT Nome, Cognome FROM Proprietari WHERE ID = {0}"
        sql = String.Format(sql, localID)

        WorkingData = GetDataManager(sql)
        ' Column 1 is Cognome and column 0 is Nome, so the label shows surname first.
        lblTitNome.Text = WorkingData.Table.Rows(0)(1) & " " & WorkingData.Table.Rows(0)(0)

        ' DataCessione characters 7-8, 5-6 and 1-4 are rearranged into day/month/year; values not
        ' above zero give an empty string.
        sql = "SELECT Soggetti.ID, Razze.Descrizione as RAZZA, Soggetti.NOME, Soggetti.SESSO, IIF(Soggetti.DataCessione > 0, (mid(Soggetti.DataCessione, 7,2)+'/'+mid(Soggetti.DataCessione, 5,2)+'/'+mid(Soggetti.DataCessione, 1,4)), '') AS DataCessione, Soggetti.MICROCHIP FROM Soggetti INNER JOIN Razze ON Soggetti.IDrazza = Razze.ID WHERE Soggetti.IDProprietario = {0} ORDER BY Soggetti.IDRazza, Soggetti.Nome"
        sql = String.Format(sql, localID)
        Shc.PopolaGrid(dgvRicerca, sql)

        ' Indexes follow the SELECT column order; the hidden ID is still read on double-click.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 150
        dgvRicerca.Columns(2).Width = 200
        dgvRicerca.Columns(3).Width = 70
        dgvRicerca.Columns(4).Width = 120
        dgvRicerca.Columns(4).HeaderText = "DATA CESSIONE"
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnTorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTorna.Click
        ' Restores the owner ID cleared on load, for the detail form to read.
        Shc.SelectedID = localID
        Shc.OpenForm(New frmProprietariDet, frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' RowIndex is -1 when a header cell is double-clicked.
        If e.RowIndex < 0 Or dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        Shc.SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

End Class
