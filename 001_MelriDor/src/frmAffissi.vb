''' <summary>
''' Lists enabled Affissi records in one grid and, as the selection moves, fills a second grid with
''' the enabled Razze rows linked to the selected record. Double-clicking a row in either grid
''' stores its hidden ID in Shc.SelectedID and opens the matching detail form inside frmMDIHome. The
''' add button sets SelectedID to 0 before opening the add form, and is disabled for any permission
''' type other than Amministratore.
''' </summary>
Public Class frmAffissi

    Private Sub frmAffissi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then Me.btnAggiungi.Enabled = False
        Shc.PopolaGrid(Me.dgvRicerca, "SELECT ID, UCase(Descrizione) as AFFISSO, UCase(CodFisc) AS CODFISC, UCase(PIva) AS PIVA FROM Affissi WHERE Abilitato = True")
        ' Column 0 holds the ID that double-click copies into SelectedID, so it is hidden rather
        ' than dropped from the query.
        Me.dgvRicerca.Columns(0).Visible = False
        Me.dgvRicerca.Columns(1).Width = 356
        Me.dgvRicerca.Columns(2).Width = 150
        Me.dgvRicerca.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Me.dgvRicerca.Columns(2).HeaderText = "COD. FISCALE"
        Me.dgvRicerca.Columns(3).HeaderText = "P. IVA"
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Shc.SelectedID = 0

        Shc.OpenForm(New frmAffissiAdd(), frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' A header double-click gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        Shc.SelectedID = dgvRicerca.SelectedRows.Item(0).Cells(0).Value

        Shc.OpenForm(New frmAffissiDet(), frmMDIHome, True)
    End Sub
    Private Sub dgvRazze_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRazze.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Shc.SelectedID = dgvRazze.SelectedRows.Item(0).Cells(0).Value

        Shc.OpenForm(New frmRazzeDet, frmMDIHome, True)
    End Sub
    Private Sub dgvRicerca_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRicerca.SelectionChanged
        Dim idAffisso As Integer = 0
        Dim qry As String = "SELECT ID, IDAffisso, UCase(Descrizione) AS DESCRIZIONE, Abilitato FROM Razze WHERE IDAffisso = {0} AND Abilitato = True"

        ' With no selected row, Item(0) throws and the empty Catch leaves idAffisso at 0, so the
        ' query filters on IDAffisso = 0.
        Try
            If dgvRicerca.SelectedRows.Item(0).Cells(0).Value > 0 Then
                idAffisso = dgvRicerca.SelectedRows.Item(0).Cells(0).Value
            Else
                idAffisso = 0
            End If
        Catch ex As Exception
        End Try

        qry = String.Format(qry, idAffisso)

        Shc.PopolaGrid(Me.dgvRazze, qry)

        ' Columns 0 and 1 hold ID and IDAffisso, and column 3 holds Abilitato. With all three
        ' hidden, only the description shows, stretched to fill the width.
        dgvRazze.Columns(0).Visible = False
        dgvRazze.Columns(1).Visible = False
        dgvRazze.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRazze.Columns(3).Visible = False
    End Sub

End Class
