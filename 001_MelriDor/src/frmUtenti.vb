''' <summary>
''' Lists active users, excluding ID 1, with their permission description, and filters them by
''' surname and first name. Load and search both rebuild the grid through PopolaGrid and then
''' reapply the same column layout. Double-clicking a row puts its hidden ID in SelectedID before
''' opening the detail form.
''' </summary>
Public Class frmUtenti

    Private Sub frmUtenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only adding is restricted; non-administrators can still search and open details.
        If PermissionType <> PermissionTypes.Amministratore Then
            btnAggiungi.Enabled = False
        End If

        ' POPOLO GRID
        PopolaGrid(dgvRicerca, "SELECT Utenti.ID, UCase(Utenti.Cognome+' '+Utenti.Nome) AS NOME, UCase(Utenti.USerID) AS USERID, UCase(Permessi.Descrizione) AS PERMESSO FROM Utenti INNER JOIN Permessi ON Utenti.IDPermesso = Permessi.ID WHERE Utenti.Attivo = True AND Utenti.ID <> 1  ORDER BY Utenti.Cognome, Utenti.Nome")

        ' SETTO LUNGHEZZA COLONNE
        dgvRicerca.Columns(0).Visible = False
        ' Column indexes follow the SELECT order (0 ID, 1 NOME, 2 USERID, 3 PERMESSO), so
        ' reordering the query breaks this layout.
        dgvRicerca.Columns(1).Width = 220
        dgvRicerca.Columns(2).Width = 220
        dgvRicerca.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        Dim sqlFilter As String = ""
        If tbCognome.Text <> "" Then
            ' Doubling single quotes keeps a surname such as O'Neil inside the literal; each
            ' clause starts with AND to extend the fixed WHERE.
            sqlFilter = sqlFilter & " AND Utenti.Cognome LIKE '%" & tbCognome.Text.Replace("'", "''") & "%'"
        End If

        If tbNome.Text <> "" Then
            sqlFilter = sqlFilter & " AND Utenti.Nome LIKE '%" & tbNome.Text.Replace("'", "''") & "%'"
        End If

        ' POPOLO GRID
        PopolaGrid(dgvRicerca, "SELECT Utenti.ID, UCase(Utenti.Cognome+' '+Utenti.Nome) AS NOME, UCase(Utenti.USerID) AS USERID, UCase(Permessi.Descrizione) AS PERMESSO FROM Utenti INNER JOIN Permessi ON Utenti.IDPermesso = Permessi.ID WHERE Utenti.Attivo = True AND Utenti.ID <> 1 " & sqlFilter & " ORDER BY Utenti.Cognome, Utenti.Nome")

        ' SETTO LUNGHEZZA COLONNE
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 220
        dgvRicerca.Columns(2).Width = 220
        dgvRicerca.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        OpenForm(New frmUtentiAdd(), frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' Header double-clicks give RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Reads the ID from hidden column 0.
        SelectedID = dgvRicerca.SelectedRows(0).Cells(0).Value
        OpenForm(New frmUtentiDet(), frmMDIHome, True)
    End Sub
End Class
