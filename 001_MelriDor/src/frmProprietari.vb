Public Class frmProprietari

    ''' <summary>
    ''' Loads the list of enabled owners into the grid, and sets which commands are available from
    ''' the current user's permission level.
    ''' </summary>
    Private Sub frmProprietari_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Il bottone AGGIUNGI è attivo solo se si possiedono i diritti
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            ' Any permission level other than Amministratore disables adding. Double-click still
            ' opens the detail form.
            btnAggiungi.Enabled = False
        End If

        ' A LEFT JOIN keeps owners with no matching province in the list, with an empty PROV
        ' value. The column indexes below follow the order of this SELECT.
        Shc.PopolaGrid(Me.dgvRicerca, "SELECT Proprietari.ID, UCase(Proprietari.Cognome) AS COGNOME, UCase(Proprietari.NOME) AS NOME, UCase(Proprietari.CodFisc) AS CodFisc, UCase(Proprietari.Citta) AS CITTA, UCase(Province.Sigla) AS PROV FROM Proprietari LEFT JOIN Province ON Proprietari.Provincia = Province.ID WHERE Proprietari.Abilitato = True ")
        ' Column 0 holds the ID, which is hidden here but read back on double-click. Column 5
        ' (PROV) fills the remaining width.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 140
        dgvRicerca.Columns(2).Width = 140
        dgvRicerca.Columns(3).Width = 150
        dgvRicerca.Columns(4).Width = 150
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(3).HeaderText = "COD. FISCALE"
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        ' Each non-empty box adds one AND clause to the fixed Abilitato filter. If both boxes are
        ' empty, the query is the same as on load.
        Dim WhereQuery As String = ""

        If tbNome.Text <> "" Then
            ' A single text box matches either the first name or the surname. Doubling each
            ' apostrophe keeps a name like D'Amico from ending the SQL string early.
            WhereQuery = WhereQuery & " AND (Nome LIKE '%" & Replace(tbNome.Text, "'", "''") & "%' OR Cognome LIKE '%" & Replace(tbNome.Text, "'", "''") & "%')"
        End If

        If tbCodFisc.Text <> "" Then
            WhereQuery = WhereQuery & " AND CodFisc LIKE '%" & Replace(tbCodFisc.Text, "'", "''") & "%'"
        End If

        Shc.PopolaGrid(Me.dgvRicerca, "SELECT Proprietari.ID, UCase(Proprietari.Cognome) AS COGNOME, UCase(Proprietari.NOME) AS NOME, UCase(Proprietari.CodFisc) AS CodFisc, UCase(Proprietari.Citta) AS CITTA, UCase(Province.Sigla) AS PROV FROM Proprietari LEFT JOIN Province ON Proprietari.Provincia = Province.ID WHERE Proprietari.Abilitato = True " & WhereQuery)
        ' The column layout is set again so search results look the same as the initial list.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 140
        dgvRicerca.Columns(2).Width = 140
        dgvRicerca.Columns(3).Width = 150
        dgvRicerca.Columns(4).Width = 150
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(3).HeaderText = "COD. FISCALE"
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        ' Clears any ID left from a previous double-click before the add form opens.
        Shc.SelectedID = Nothing
        Shc.OpenForm(New frmProprietariAdd, frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' A row index of -1 means the column header was double-clicked, so there is no owner to
        ' open.
        If e.RowIndex < 0 Then Exit Sub
        ' The ID is read from hidden column 0 of the selected row, then the detail form opens.
        Shc.SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        Shc.OpenForm(New frmProprietariDet, frmMDIHome, True)
    End Sub


End Class
