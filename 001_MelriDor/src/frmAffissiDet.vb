''' <summary>
''' One affix, read-only until MODIFICA; ELIMINA disables it and returns to the affix list.
''' </summary>
Public Class frmAffissiDet
    ''' <summary>
    ''' Holds the single Affissi row whose ID is localID; the title label and the three boxes are
    ''' bound to its table.
    ''' </summary>
    Private WithEvents WorkingData As DataManager.IDataManager
    ''' <summary>
    ''' Currency manager of that table, used to commit control edits into the row and to refresh the
    ''' bound controls.
    ''' </summary>
    Dim BM As BindingManagerBase
    Dim localID As Int32 = 0

    ''' <summary>
    ''' True gives the read-only look with MODIFICA and ELIMINA shown; False makes the three boxes
    ''' writable and shows SALVA and ANNULLA instead.
    ''' </summary>
    Private Sub SolaLettura(ByVal Valore As Boolean)
        btnModifica.Visible = Valore
        btnElimina.Visible = Valore
        btnSalva.Visible = Not Valore
        btnAnnulla.Visible = Not Valore

        For Each tb As TextBox In New TextBox() {tbAffisso, tbCodFisc, tbPIva}
            tb.ReadOnly = Valore
            tb.BackColor = If(Valore, Color.FromArgb(225, 210, 185), Color.White)
        Next
    End Sub

    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        SolaLettura(False)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        If tbAffisso.Text = "" Then
            MessageBox.Show("Il campo <AFFISSO> deve essere compilato", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return
        End If

        SolaLettura(True)
        ' EndCurrentEdit commits the pending edit of the bound row, so that Update writes the
        ' typed values.
        BM.EndCurrentEdit()
        WorkingData.Update()
        CType(BM, CurrencyManager).Refresh()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        SolaLettura(True)
        ' RejectChanges puts back the row's stored values, and Refresh makes the bound boxes show
        ' them again.
        WorkingData.Table.RejectChanges()
        CType(BM, CurrencyManager).Refresh()
    End Sub

    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        If MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub

        ' Edits the bound controls left in the row are dropped; a pending edit would keep Abilitato from being saved.
        WorkingData.Table.RejectChanges()
        ' Deletion is logical: the single row gets Abilitato False and stays in Affissi.
        WorkingData.Table.Rows(0).Item("Abilitato") = False
        WorkingData.Update()
        Shc.OpenForm(New frmAffissi, frmMDIHome, True)
    End Sub

    Private Sub frmAffissiDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        localID = Shc.SelectedID
        ' SelectedID is cleared once read, so it does not carry over to the next screen that reads
        ' it.
        Shc.SelectedID = 0
        WorkingData = DataManagerFactory.GetDataManager(String.Format("SELECT ID, Descrizione, CodFisc, PIva, Abilitato FROM Affissi WHERE ID = {0}", localID))
        BM = Me.BindingContext.Item(WorkingData.Table)

        ' Columns by index: 1 Descrizione, 2 CodFisc, 3 PIva.
        lblTitNome.DataBindings.Add("Text", WorkingData.Table, WorkingData.Table.Columns(1).ColumnName)
        tbAffisso.DataBindings.Add("Text", WorkingData.Table, WorkingData.Table.Columns(1).ColumnName)
        tbCodFisc.DataBindings.Add("Text", WorkingData.Table, WorkingData.Table.Columns(2).ColumnName)
        tbPIva.DataBindings.Add("Text", WorkingData.Table, WorkingData.Table.Columns(3).ColumnName)
    End Sub
End Class
