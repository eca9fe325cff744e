Imports DataManager

''' <summary>
''' Attachments of one animal (Shc.SelectedID). A file is referred to by its path in Allegati,
''' not copied; the selected one is shown in pbFoto when it is an image.
''' </summary>
Public Class frmCuccioliAllegati
    Inherits frmModello

    ''' <summary>
    ''' Reassigned by each action: the animal's name row at load, a new Allegati row on add, and the
    ''' row being disabled on delete.
    ''' </summary>
    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' The animal's ID, taken from Shc.SelectedID at load and handed back to it by btnTorna.
    ''' </summary>
    Dim localID As Integer = 0

    Private Sub frmCuccioliAllegati_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnAggiungi.Enabled = False
            btnElimina.Enabled = False
        End If
        ' SelectedID is cleared once read, so it does not carry over to the next screen.
        localID = Shc.SelectedID : Shc.SelectedID = 0

        WorkingData = DataManagerFactory.GetDataManager("SELECT ID, UCase(Nome) FROM Soggetti WHERE ID = " & localID)
        ' Column 1 is the upper-cased name; an ID with no Soggetti row would make Rows(0) fail
        ' here.
        lblTitNome.Text = WorkingData.Table.Rows(0)(1)
        CaricaAllegati()
    End Sub

    Private Sub CaricaAllegati()
        ' Only this animal's enabled attachments are listed, oldest ID first. Column 2 holds the
        ' stored path that SelectionChanged loads as a picture.
        Shc.PopolaGrid(dgvRicerca, "SELECT ID, UCase(Descrizione) AS DESCRIZIONE, NomeFile AS FILE FROM Allegati WHERE Abilitato = True AND IDSoggetti = " & localID & " ORDER BY ID")
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 200
        dgvRicerca.Columns(2).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        If tbDescrizione.Text = "" Then
            MessageBox.Show("Il campo <DESCRIZIONE> deve essere compilato", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' A description is required before the file dialog opens, and cancelling the dialog adds
        ' nothing.
        If ofdAllegato.ShowDialog() <> DialogResult.OK Then Exit Sub

        WorkingData = DataManagerFactory.GetDataManager("SELECT ID, IDSoggetti, Descrizione, NomeFile, Abilitato FROM Allegati WHERE ID = 0")
        ' The path chosen in the dialog is stored as it is, with localID as the owning animal and
        ' Abilitato True.
        WorkingData.Insert(0, localID, tbDescrizione.Text, ofdAllegato.FileName, True)
        WorkingData.Update()
        ' The description box is emptied for the next attachment, and the grid is reloaded to show
        ' the new row.
        tbDescrizione.Text = ""
        CaricaAllegati()
    End Sub

    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        If dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        If MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then Exit Sub

        ' Deletion is logical: Abilitato is set to False and the row stays in Allegati.
        WorkingData = DataManagerFactory.GetDataManager("SELECT ID, Abilitato FROM Allegati WHERE ID = " & dgvRicerca.SelectedRows(0).Cells(0).Value)
        WorkingData.Table.Rows(0)("Abilitato") = False
        WorkingData.Update()
        CaricaAllegati()
    End Sub

    Private Sub dgvRicerca_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRicerca.SelectionChanged
        ' A file that is missing or is no image leaves the picture empty.
        pbFoto.Image = Nothing
        If dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        Try
            ' Cell 2 of the selected row is the file path loaded by CaricaAllegati.
            pbFoto.Image = Image.FromFile(dgvRicerca.SelectedRows(0).Cells(2).Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnTorna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTorna.Click
        ' SelectedID is set again so that frmCuccioliDet reopens on the same animal.
        Shc.SelectedID = localID
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub
End Class
