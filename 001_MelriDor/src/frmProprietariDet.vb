''' <summary>
''' One owner, read-only until MODIFICA; ELIMINA disables him; CUCCIOLI lists his animals.
''' </summary>
Public Class frmProprietariDet
    Inherits frmModello

    ''' <summary>
    ''' Holds the single Proprietari row whose ID is localID; every field control is bound to its
    ''' table.
    ''' </summary>
    Private WithEvents WorkingData As DataManager.IDataManager
    ''' <summary>
    ''' Manager of the row's bindings; SALVA writes through them and ANNULLA reads back through
    ''' them.
    ''' </summary>
    Dim BM As BindingManagerBase
    Dim localID As Int32 = 0

    Private Sub frmProprietariDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        ' SelectedID is cleared once read; localID keeps it for btnCuccioli.
        localID = Shc.SelectedID
        Shc.SelectedID = 0
        WorkingData = DataManagerFactory.GetDataManager(String.Format("SELECT ID, RagSoc, Cognome, Nome, CodFisc, Indirizzo, Citta, Provincia, Abilitato FROM Proprietari WHERE ID = {0}", localID))
        BM = Me.BindingContext.Item(WorkingData.Table)
        Shc.PopolaCombo(cbProvincia, "SELECT ID, UCase(Descrizione) AS Descrizione FROM Province ORDER BY Descrizione", True)

        ' Columns by index from the SELECT above: 1 RagSoc ... 7 Provincia.
        Dim i As Integer = 1
        ' The array order must match the SELECT: tbRagSoc takes column 1 and each following box
        ' the next column, up to tbCitta at 6.
        For Each tb As TextBox In New TextBox() {tbRagSoc, tbCognome, tbNome, tbCodFisc, tbIndirizzo, tbCitta}
            tb.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(i).ColumnName))
            i += 1
        Next
        ' Provincia (column 7) is bound to SelectedValue, so the combo must already be filled from
        ' Province above.
        cbProvincia.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(7).ColumnName))
    End Sub

    ''' <summary>Makes the fields writable (MODIFICA) or read-only again (SALVA, ANNULLA).</summary>
    Private Sub Modifica(ByVal Attiva As Boolean)
        btnModifica.Visible = Not Attiva
        btnElimina.Visible = Not Attiva
        btnSalva.Visible = Attiva
        btnAnnulla.Visible = Attiva
        For Each c As Control In New Control() {tbRagSoc, tbCognome, tbNome, tbCodFisc, tbIndirizzo, tbCitta, cbProvincia}
            ' Text boxes stay enabled but read-only, while the combo, which has no ReadOnly, is
            ' disabled instead.
            If TypeOf c Is TextBox Then CType(c, TextBox).ReadOnly = Not Attiva Else c.Enabled = Attiva
            c.BackColor = If(Attiva, Color.White, Color.FromArgb(225, 210, 185))
        Next
    End Sub

    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        Modifica(True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        If tbCognome.Text = "" Then
            MessageBox.Show("Il campo <COGNOME> deve essere compilato", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return
        End If
        Modifica(False)
        ' The shown values reach the row before Update writes it.
        For Each b As Binding In BM.Bindings
            b.WriteValue()
        Next
        ' WriteValue pushes each control into the row; EndCurrentEdit then closes the row edit
        ' before Update.
        BM.EndCurrentEdit()
        WorkingData.Update()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' The stored values come back, in the row and on screen.
        WorkingData.Table.RejectChanges()
        For Each b As Binding In BM.Bindings
            b.ReadValue()
        Next
        Modifica(False)
    End Sub

    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        If MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
        ' Deletion is logical: Abilitato is set on the row directly, and EndCurrentEdit closes any
        ' pending edit before Update.
        WorkingData.Table.Rows(0).Item("Abilitato") = False
        BM.EndCurrentEdit()
        WorkingData.Update()
        ' After the delete, the owners list reopens in place of this screen.
        Shc.OpenForm(New frmProprietari, frmMDIHome, True)
    End Sub

    Private Sub btnCuccioli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCuccioli.Click
        ' SelectedID hands this owner's ID to frmProprietariCuccioli.
        Shc.SelectedID = localID
        Shc.OpenForm(New frmProprietariCuccioli, frmMDIHome, True)
    End Sub
End Class
