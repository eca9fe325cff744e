' Lets the user pick an owner from the enabled Proprietari and save it as the owner of one
' Soggetti record. On load, the subject ID is taken from the shared Shc.SelectedID, the subject's
' uppercased name is shown as the title, and the grid is filled with every enabled owner. The
' search button refills the grid using name and company-name filters. Both exit buttons put the
' subject ID back into Shc.SelectedID and open frmCuccioliDet; only the add button saves anything,
' and it is disabled for non-administrators.
Imports DataManager

Public Class frmRelProprietario
    Inherits frmModello

    ''' <summary>
    ''' Holds the subject ID after the shared selection is cleared; both exit handlers rely on it.
    ''' </summary>
    Dim localID As Integer = 0
    Private WithEvents WorkingData As DataManager.IDataManager

    Private Sub frmRelProprietario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'controllo permessi
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then

            '-CREAZIONE
            btnAggiungi.Enabled = False

        End If
        'leggo il nome del soggetto
        localID = Shc.SelectedID
        ' The shared selection is reset to 0 once copied, and is restored from localID before
        ' leaving.
        Shc.SelectedID = 0
        Dim query As String
        Dim proprietario As String = ""
        query = "SELECT ID, UCase(Nome) FROM Soggetti WHERE ID = " & localID
        WorkingData = DataManagerFactory.GetDataManager(query)
        ' Assumes the ID matches a Soggetti row; column 1 is the uppercased name.
        proprietario = WorkingData.Table.Rows(0).Item(1)
        lblTitNome.Text = proprietario

        'popolamento grid
        Shc.PopolaGrid(dgvRicerca, "SELECT Proprietari.ID, UCase(Proprietari.Cognome+' '+Proprietari.NOME) AS NOME, UCase(Proprietari.CodFisc) AS CodFisc, UCase(Proprietari.Citta) AS CITTA, UCase(Province.Sigla) AS PROV FROM Proprietari LEFT JOIN Province ON Proprietari.Provincia = Province.ID WHERE Proprietari.Abilitato = True ")

        ' Column 0 holds the owner ID; it is hidden but read back by btnAggiungi.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 200
        dgvRicerca.Columns(2).Width = 186
        dgvRicerca.Columns(3).Width = 170
        dgvRicerca.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        dgvRicerca.Columns(2).HeaderText = "COD. FISCALE"
        dgvRicerca.Columns(3).HeaderText = "CITTA'"
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click

        '---------FILTRI---------
        Dim filtri As String = ""
        ' Each non-empty box adds an AND clause, and single quotes are doubled to stay inside the
        ' SQL literal, so D'Amico becomes D''Amico. The name text matches either the surname or
        ' the first name.
        If tbNome.Text <> "" Then
            filtri = filtri & " AND (Cognome LIKE '%" & Replace(tbNome.Text, "'", "''") & "%' OR Nome LIKE '%" & Replace(tbNome.Text, "'", "''") & "%')"
        End If
        If tbRagSoc.Text <> "" Then
            filtri = filtri & " AND RagSoc LIKE '%" & Replace(tbRagSoc.Text, "'", "''") & "%'"
        End If

        '---------CARICAMENTO---------
        Shc.PopolaGrid(dgvRicerca, "SELECT ID, UCase(Proprietari.Cognome+' '+Proprietari.NOME) AS NOME, UCase(CodFisc) AS CodFisc, UCase(Citta) AS CITTA, UCase((SELECT Sigla FROM Province WHERE ID = Provincia)) AS PROVINCIA FROM Proprietari WHERE Abilitato = True " & filtri & " ORDER BY Cognome, Nome")

        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 200
        dgvRicerca.Columns(2).Width = 186
        dgvRicerca.Columns(3).Width = 170
        dgvRicerca.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        dgvRicerca.Columns(2).HeaderText = "COD. FISCALE"
        dgvRicerca.Columns(3).HeaderText = "CITTA'"

    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click

        ' With no owner selected, nothing is saved and the form stays open.
        If dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        Dim query As String
        query = "SELECT ID, IDProprietario FROM Soggetti WHERE ID = " & localID
        WorkingData = DataManagerFactory.GetDataManager(query)
        ' Stores the selected owner's hidden ID in IDProprietario; Update then writes it to the
        ' database.
        WorkingData.Table.Rows(0).Item(1) = dgvRicerca.SelectedRows(0).Cells(0).Value
        WorkingData.Update()
        Shc.SelectedID = localID
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Leaves without saving.
    ''' </summary>
    Private Sub btnTorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTorna.Click
        Shc.SelectedID = localID
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

End Class
