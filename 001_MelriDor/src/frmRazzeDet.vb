''' <summary>
''' Shows one Razze record, chosen by Shc.SelectedID, and lets an administrator edit its name, affix
''' and note or mark it disabled. Load builds the query, gets a data manager whose Table holds that
''' row, fills the affix combo and binds the controls to the row's columns. Modifica unlocks the
''' fields, Salva checks and writes them through WorkingData.Update, Annulla drops pending changes,
''' and Elimina sets Abilitato to False before reopening the list form. Locked fields use the beige
''' colour, editable ones white.
''' </summary>
Public Class frmRazzeDet
    Private WithEvents WorkingData As DataManager.IDataManager
    ''' <summary>
    ''' Binding manager for WorkingData.Table, taken in Load; Salva ends its edit and Annulla
    ''' refreshes it as a CurrencyManager.
    ''' </summary>
    Dim BM As BindingManagerBase
    ''' <summary>
    ''' Copy of Shc.SelectedID taken at load and placed in the query.
    ''' </summary>
    Dim localID As Int32 = 0

#Region "MODIFICA"

    ''' <summary>
    ''' Unlocks the same three controls that Salva and Annulla lock again, and swaps the button
    ''' pairs so only Salva and Annulla show while editing.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        ' abilito sola la modifica della descrizione
        btnModifica.Visible = False
        btnElimina.Visible = False
        btnSalva.Visible = True
        btnAnnulla.Visible = True

        tbRazza.ReadOnly = False
        tbRazza.BackColor = Color.White

        cbAffisso.Enabled = True
        cbAffisso.BackColor = Color.White

        tbNote.ReadOnly = False
        tbNote.BackColor = Color.White
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Dim msg As String = ""
        ' Only the name is required; an empty note or affix passes.
        If tbRazza.Text = "" Then msg = "Il campo <RAZZA> deve essere compilato"
        If msg <> "" Then
            MessageBox.Show(msg, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            ' Returning here keeps edit mode on so the name can be filled in.
            Return
        End If

        btnModifica.Visible = True
        btnElimina.Visible = True
        btnSalva.Visible = False
        btnAnnulla.Visible = False

        tbRazza.ReadOnly = True
        tbRazza.BackColor = Color.FromArgb(225, 210, 185)

        cbAffisso.Enabled = False
        cbAffisso.BackColor = Color.FromArgb(225, 210, 185)

        tbNote.ReadOnly = True
        tbNote.BackColor = Color.FromArgb(225, 210, 185)
        ' Ending the pending edit brings the typed values into the row before Update writes them.
        BM.EndCurrentEdit()

        WorkingData.Update()
        lblTitNome.Text = tbRazza.Text
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' The stored values come back, in the row and on screen.
        WorkingData.Table.RejectChanges()
        CType(BM, CurrencyManager).Refresh()
        btnModifica.Visible = True
        btnElimina.Visible = True
        btnSalva.Visible = False
        btnAnnulla.Visible = False

        tbRazza.ReadOnly = True
        tbRazza.BackColor = Color.FromArgb(225, 210, 185)

        cbAffisso.Enabled = False
        cbAffisso.BackColor = Color.FromArgb(225, 210, 185)

        tbNote.ReadOnly = True
        tbNote.BackColor = Color.FromArgb(225, 210, 185)
    End Sub

    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        Dim s As DialogResult
        s = MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If s = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            ' The query loads at most the one row for localID; the record is only marked disabled,
            ' not removed from Razze.
            ' Edits the bound controls left in the row are dropped; a pending edit would keep Abilitato from being saved.
            WorkingData.Table.RejectChanges()
            WorkingData.Table.Rows(0).Item("Abilitato") = False
            WorkingData.Update()
            Shc.OpenForm(New frmRazze, frmMDIHome, True)
        End If
    End Sub

#End Region

    Private Sub frmRazzeDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Other users can view the record, but the edit and delete buttons stay disabled.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        Dim sqlComm As String = _
        "SELECT ID, IDAffisso, Descrizione as Razza, Nota as Nota, Abilitato FROM Razze WHERE ID = {0}"

        localID = Shc.SelectedID
        ' localID is an Int32, so the WHERE clause gets a plain number: an ID of 7 gives "WHERE ID
        ' = 7".
        sqlComm = String.Format(sqlComm, localID)
        WorkingData = DataManagerFactory.GetDataManager(sqlComm)
        ' The bindings below use this same Table object, so this is the manager their edits go
        ' through.
        BM = Me.BindingContext.Item(WorkingData.Table)

        Shc.PopolaCombo(cbAffisso, _
                        "SELECT ID, UCASE(Descrizione) as Descrizione FROM Affissi WHERE Abilitato = true " & _
                        "ORDER BY Descrizione", True)

        ' Column indexes follow the SELECT order: 1 is IDAffisso, 2 Razza, 3 Nota; reordering the
        ' query's columns would bind these controls to other fields.
        tbRazza.DataBindings.Add(New Windows.Forms.Binding("Text", WorkingData.Table, WorkingData.Table.Columns.Item(2).ColumnName))
        lblTitNome.DataBindings.Add("Text", WorkingData.Table, "Razza")
        ' The combo binds SelectedValue rather than Text, so the value written to IDAffisso comes
        ' from the combo's selected value, not its displayed text.
        cbAffisso.DataBindings.Add(New Windows.Forms.Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns.Item(1).ColumnName))
        tbNote.DataBindings.Add(New Windows.Forms.Binding("Text", WorkingData.Table, WorkingData.Table.Columns.Item(3).ColumnName))
    End Sub
End Class
