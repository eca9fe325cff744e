''' <summary>
''' Scheda elenco razze di rittera
''' </summary>
Public Class frmRazze

#Region "Bottoni lista razze"

    ''' <summary>
    ''' Funzione del bottone aggiungi
    ''' </summary>
    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        OpenForm(New frmRazzeAdd, frmMDIHome, True)
    End Sub
#End Region

#Region "Load"
    ''' <summary>
    ''' Seleziona i dati da visulizzare nella maschera di ricerca
    ''' </summary>
    Private Sub frmRazze_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only permission type 1 may add breeds; every other value disables the button.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then btnAggiungi.Enabled = False

        ' The inner join drops breeds without a matching affix. Column order (ID, breed, affix)
        ' fixes the indices used below.
        PopolaGrid(dgvRicerca, "SELECT Razze.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Affissi.Descrizione) AS AFFISSO" _
                   & " FROM Razze INNER JOIN Affissi ON Razze.IDAffisso = Affissi.ID" _
                   & " WHERE Razze.Abilitato = True AND Affissi.Abilitato = True")
        ' ID stays in the grid, hidden, so the double-click can read it.
        dgvRicerca.Columns.Item(0).Visible() = False
        dgvRicerca.Columns.Item(1).Width = 350
        dgvRicerca.Columns.Item(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub
#End Region 'OK

#Region "Griglia lista razze"

    ''' <summary>
    ''' Apre il contenuto della maschera di dettaglios
    ''' </summary>
    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' Cells(0) is the hidden ID column.
        SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        OpenForm(New frmRazzeDet, frmMDIHome, True)
    End Sub

#End Region 'OK

End Class
