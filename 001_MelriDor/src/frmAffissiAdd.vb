''' <summary>
''' Form for adding one affix. Saving and cancelling both return to the affix list.
''' </summary>
Public Class frmAffissiAdd

    Private WithEvents WorkingData As DataManager.IDataManager

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        'controllo dei campi obbligatori
        If tbAffisso.Text = "" Then
            MessageBox.Show("Il campo <AFFISSO> deve essere compilato", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        'inserisco una riga nuova
        WorkingData.Insert(0, tbAffisso.Text, tbCodFisc.Text, tbPIva.Text, True)
        WorkingData.Update()
        'torno alla maschera base
        Shc.OpenForm(New frmAffissi, frmMDIHome, True)
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Shc.OpenForm(New frmAffissi, frmMDIHome, True)
    End Sub

    Private Sub frmAffissiAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then btnSalva.Enabled = False

        Me.WorkingData = DataManagerFactory.GetDataManager("SELECT ID, Descrizione, CodFisc, PIva, Abilitato FROM Affissi WHERE ID = 0")
    End Sub
End Class
