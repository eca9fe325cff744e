''' <summary>
''' List of the enabled health records. Opened with Shc.SelectedID set to an animal's ID, it lists
''' that animal's records only, and AGGIUNGI adds for that animal.
''' </summary>
Public Class frmSanitaria
    Inherits frmModello
    Dim localID As Int32 = 0

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        ' frmSanitariaDet opened on no row adds one for the animal in SelectedID2.
        SelectedID2 = localID
        OpenForm(New frmSanitariaDet, frmMDIHome, True)
    End Sub

    Private Sub frmSanitaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then btnAggiungi.Enabled = False

        localID = Shc.SelectedID
        Shc.SelectedID = 0

        PopolaGrid(dgvRicerca, "SELECT Sanitaria.ID, UCase(Soggetti.Nome) AS SOGGETTO, " & ConfigData("Sanitaria.Data", "DATA") & _
                   ", UCase(Sanitaria.Descrizione) AS DESCRIZIONE, Sanitaria.Ripetizione AS RIPETIZIONE, Sanitaria.Promemoria AS PROMEMORIA" & _
                   " FROM Sanitaria INNER JOIN Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID WHERE Sanitaria.Abilitato = True" & _
                   If(localID = 0, "", " AND Sanitaria.IDSoggetti = " & localID) & " ORDER BY Sanitaria.Data DESC")
        ' ID stays in the grid, hidden, so the double-click can read it.
        dgvRicerca.Columns.Item(0).Visible() = False
        dgvRicerca.Columns.Item(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        OpenForm(New frmSanitariaDet, frmMDIHome, True)
    End Sub
End Class
