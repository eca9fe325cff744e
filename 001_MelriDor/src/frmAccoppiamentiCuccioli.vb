' Shows the puppies of one mating and lets administrators add or hide them. Load takes the mating
' ID and the female's ID from Shc.SelectedID and Shc.SelectedID2, clears both, builds the title
' from three queries and fills the grid with the enabled subjects linked to that mating. The
' buttons and the double-click pass IDs through the same Shc fields before opening another form.
' Deleting is a soft delete: the subject's Abilitato flag is set to False and saved.
Imports DataManager

Public Class frmAccoppiamentiCuccioli
    'Gestione Db
    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' ID of the mating whose puppies are listed, copied from Shc.SelectedID in Load.
    ''' </summary>
    Dim localID As Integer = 0
    ''' <summary>
    ''' ID of the female subject, copied from Shc.SelectedID2; used for her name and passed on to
    ''' the add form.
    ''' </summary>
    Dim LocalID2 As Integer = 0

    'Gestione Immagine
    Dim TmpData As IDataManager
    Dim NomeFile As String = ""

    Private Sub frmAccoppiamentiCuccioli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Non-administrators get a read-only view, with add and delete disabled.
        If (Shc.PermissionType <> Shc.PermissionTypes.Amministratore) Then
            btnAggiungi.Enabled = False
            btnEliminaA.Enabled = False
        End If
        Dim Sql As String

        Dim NomeFemmina As String = ""
        Dim IDRazza As Int16 = 0
        Dim NomeMaschio As String = ""
        Dim DataAccoppiamento As String = ""

        ' Copied and then reset to 0 so that a later form does not reuse the old selection.
        localID = Shc.SelectedID
        Shc.SelectedID = 0

        LocalID2 = Shc.SelectedID2
        Shc.SelectedID2 = 0

        Sql = "SELECT IDRazza, UCase(Nome) FROM Soggetti WHERE ID = " & LocalID2
        WorkingData = DataManagerFactory.GetDataManager(Sql)
        ' Rows(0) is read without a check, so each of these queries must return at least one row.
        NomeFemmina = WorkingData.Table.Rows(0)(1)
        IDRazza = WorkingData.Table.Rows(0)(0)

        Sql = "SELECT Accoppiamenti.ID, UCase(Soggetti.Nome) as NomeMaschio FROM Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDMaschio = Soggetti.ID WHERE Accoppiamenti.ID = " & localID
        WorkingData = DataManagerFactory.GetDataManager(Sql)
        NomeMaschio = WorkingData.Table.Rows(0)(1)

        ' The name of the date column is taken from the configuration key DataNascita.
        Sql = "SELECT ID, " & Shc.ConfigData("DataNascita") & " FROM Accoppiamenti WHERE ID = " & localID
        WorkingData = DataManagerFactory.GetDataManager(Sql)
        DataAccoppiamento = WorkingData.Table.Rows(0)(1)

        lblTitNome.Text = NomeFemmina & " x " & NomeMaschio
        ' For example, the title reads "BELLA x REX", with " - " and the date appended only when
        ' the date is not empty.
        If DataAccoppiamento <> "" Then lblTitNome.Text = NomeFemmina & " x " & NomeMaschio & " - " & DataAccoppiamento

        Shc.PopolaGrid(dgvRicerca, "SELECT ID, UCase(Nome) AS NOME, Ucase(Sesso) as SESSO, UCase(Microchip) AS MICROCHIP FROM Soggetti WHERE Abilitato = True AND IDAccoppiamento = " & localID)

        ' Column 0 holds the ID, which is kept for selection but hidden.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 200
        dgvRicerca.Columns(2).Width = 74
        dgvRicerca.Columns(3).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill

    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Shc.SelectedID = localID
        Shc.SelectedID2 = LocalID2
        Shc.OpenForm(New frmAccoppiamentiCuccioliAdd, frmMDIHome, True)
    End Sub

    Private Sub btnEliminaA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaA.Click
        Dim sql As String
        Dim Summary As DialogResult
        Dim IDSelezionato As Integer = 0

        sql = "SELECT ID, UCase(Nome) AS NOME, Ucase(Sesso) as SESSO, UCase(Microchip) AS MICROCHIP, ABILITATO FROM Soggetti WHERE Abilitato = True AND IDAccoppiamento = " & localID
        ' Loaded before confirmation so that the same DataTable can be edited and written back
        ' with Update.
        WorkingData = DataManagerFactory.GetDataManager(sql)

        Summary = MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If Summary = DialogResult.No Then Exit Sub

        ' If no row is selected, IDSelezionato stays 0, so normally no row matches and nothing
        ' changes.
        If dgvRicerca.SelectedRows.Count > 0 Then IDSelezionato = dgvRicerca.SelectedRows(0).Cells(0).Value
        For Each Riga As DataRow In WorkingData.Table.Rows
            If Riga("ID") = IDSelezionato Then Riga("Abilitato") = False
        Next
        WorkingData.Update()

        ' The refresh query includes ABILITATO, so column 4 is hidden below. The hidden subject
        ' drops out because of the Abilitato filter.
        Shc.PopolaGrid(dgvRicerca, sql)

        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 200
        dgvRicerca.Columns(2).Width = 74
        dgvRicerca.Columns(3).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(4).Visible = False

    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' A negative row index means the header was clicked.
        If e.RowIndex < 0 Then Exit Sub
        Shc.SelectedID = dgvRicerca.SelectedRows(0).Cells(0).Value
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

    Private Sub btnTorna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTorna.Click
        ' The mating ID is passed back so that the detail form reopens on the same mating.
        Shc.SelectedID = localID
        Shc.OpenForm(New frmAccoppiamentiDet, frmMDIHome, True)
    End Sub
End Class
