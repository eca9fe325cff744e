''' <summary>
''' Form for adding one owner. Saving and cancelling both return to the owners list.
''' </summary>
Public Class frmProprietariAdd
    Inherits frmModello

    ''' <summary>
    ''' Used only to insert the new row; the ID = 0 query gives it the Proprietari column order that
    ''' Insert follows.
    ''' </summary>
    Private WithEvents WorkingData As DataManager.IDataManager

    Private Sub frmProprietariAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Users without Amministratore permission can open the form, but cannot save.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then btnSalva.Enabled = False
        WorkingData = DataManagerFactory.GetDataManager("SELECT ID, RagSoc, Cognome, Nome, CodFisc, Indirizzo, Citta, Provincia, Abilitato FROM Proprietari WHERE ID = 0")
        Shc.PopolaCombo(cbProvincia, "SELECT ID, UCase(Descrizione) AS Descrizione FROM Province ORDER BY Descrizione", True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        ' Only the surname is required, so a company name alone does not pass.
        If tbCognome.Text = "" Then
            MessageBox.Show("Il campo <COGNOME> deve essere compilato", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Values follow the SELECT's column order, with ID 0 and Abilitato True fixed;
        ' cbProvincia.SelectedValue goes into Provincia.
        WorkingData.Insert(0, tbRagSoc.Text, tbCognome.Text, tbNome.Text, tbCodFisc.Text, tbIndirizzo.Text, tbCitta.Text, cbProvincia.SelectedValue, True)
        WorkingData.Update()
        Shc.OpenForm(New frmProprietari, frmMDIHome, True)
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Shc.OpenForm(New frmProprietari, frmMDIHome, True)
    End Sub
End Class
