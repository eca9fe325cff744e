''' <summary>
''' Shows one record of Utenti, lets an administrator edit it and soft-deletes it. Load takes the ID
''' left in Shc.SelectedID, clears it, reads that row into WorkingData and binds the fields to its
''' columns by position. Modifica unlocks the fields so typing changes WorkingData's row through the
''' bindings. Annulla rejects those changes, while Salva validates them and writes them through a
''' second manager, TmpData, then accepts them in WorkingData. Elimina marks the row inactive and
''' deleted, then opens frmUtenti. All three buttons find the record through localID, which is set
''' at load.
''' </summary>
Public Class frmUtentiDet
    Inherits MelriDor.frmModello

    Private WithEvents WorkingData As DataManager.IDataManager
    Private localID As Integer = 0

    Private Sub frmUtentiDet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Non-administrators only lose the Modifica and Elimina buttons, so they can view the
        ' record but never reach edit mode.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        tbCognome.ReadOnly = True
        tbCognome.BackColor = Color.FromArgb(225, 210, 185)

        tbNome.ReadOnly = True
        tbNome.BackColor = Color.FromArgb(225, 210, 185)

        ' Unlike the other fields, the user ID is locked through Enabled, not ReadOnly. View mode
        ' sets Enabled to True and edit mode sets it to False.
        tbUserID.Enabled = True
        tbUserID.BackColor = Color.FromArgb(225, 210, 185)

        tbPWD.ReadOnly = True
        tbPWD.BackColor = Color.FromArgb(225, 210, 185)

        cbPermesso.Enabled = False
        cbPermesso.BackColor = Color.FromArgb(225, 210, 185)

        tbNote.ReadOnly = True
        tbNote.BackColor = Color.FromArgb(225, 210, 185)

        Dim sqlString As String = "SELECT Utenti.ID, UCase(Utenti.Cognome) AS Cognome, UCase(Utenti.Nome) AS Nome, " & _
                                  "UCase(Utenti.UserId) AS UserID, Utenti.Pwd, Utenti.IdPermesso, " & _
                                  "UCase(Utenti.Annotazioni) as Annotazioni, Utenti.DataInserimento, Utenti.Attivo, " & _
                                  "Utenti.Eliminato FROM Utenti WHERE ID = {0}"


        'Leggo l'ID dell'elemento selezionato
        localID = MelriDor.Shc.SelectedID
        'Lo azzero
        MelriDor.Shc.SelectedID = 0

        ' The later Rows(0) reads in save and cancel assume this query returns exactly the row for
        ' localID. With an ID of 42 the clause reads "WHERE ID = 42".
        sqlString = String.Format(sqlString, localID)

        WorkingData = DataManagerFactory.GetDataManager(sqlString)

        'Riempimento dei combobox

        MelriDor.Shc.PopolaCombo(cbPermesso, "SELECT ID, UCase(Descrizione) AS Descrizione FROM Permessi ORDER BY Descrizione", True)
        ''####################################################################
        ''Database binding
        tbCognome.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(1).ColumnName))
        ' Each binding picks its column by index in the SELECT above: 1 Cognome, 2 Nome, 3 UserID,
        ' 4 Pwd, 5 IdPermesso, 6 Annotazioni. Reordering that SELECT shifts every binding.
        tbNome.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(2).ColumnName))
        tbUserID.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(3).ColumnName))
        tbPWD.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(4).ColumnName))
        ' The combo is filled before this line, so binding SelectedValue to IdPermesso can select
        ' the matching Permessi entry.
        cbPermesso.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(5).ColumnName))
        tbNote.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(6).ColumnName))

        ''#################################################################################

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' The stored values come back, in the row and on screen.
        WorkingData.Table.RejectChanges()
        ' Without this refresh, the bound controls would keep showing the edited text after the
        ' row is restored.
        CType(BindingContext(WorkingData.Table), CurrencyManager).Refresh()
        btnModifica.Visible = True
        btnElimina.Visible = True
        btnSalva.Visible = False
        btnAnnulla.Visible = False

        tbCognome.ReadOnly = True
        tbCognome.BackColor = Color.FromArgb(225, 210, 185)

        tbNome.ReadOnly = True
        tbNome.BackColor = Color.FromArgb(225, 210, 185)

        tbUserID.Enabled = True
        tbUserID.BackColor = Color.FromArgb(225, 210, 185)

        tbPWD.ReadOnly = True
        tbPWD.BackColor = Color.FromArgb(225, 210, 185)

        cbPermesso.Enabled = False
        cbPermesso.BackColor = Color.FromArgb(225, 210, 185)

        tbNote.ReadOnly = True
        tbNote.BackColor = Color.FromArgb(225, 210, 185)

    End Sub

    ''' <summary>
    ''' Soft delete: only ID, Attivo and Eliminato are loaded and then flagged. The confirmation
    ''' defaults to No (Button2), and the row itself stays in the table.
    ''' </summary>
    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        Dim sqlstr As String
        sqlstr = "SELECT Utenti.ID, Utenti.Attivo, Utenti.Eliminato FROM Utenti WHERE Utenti.ID = " & localID
        ' The row is loaded before the question, so it is read even when the answer is No.
        TmpData = DataManagerFactory.GetDataManager(sqlstr)

        Dim queryResult As DialogResult
        queryResult = MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If queryResult = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        TmpData.Table.Rows(0).Item("Attivo") = False
        TmpData.Table.Rows(0).Item("Eliminato") = True

        TmpData.Update()

        Shc.OpenForm(New frmUtenti, My.Forms.frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Edits land in WorkingData's row through the bindings and are not saved yet. Annulla can undo
    ''' them with RejectChanges.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        btnModifica.Visible = False
        btnElimina.Visible = False
        btnSalva.Visible = True
        btnAnnulla.Visible = True

        tbCognome.ReadOnly = False
        tbCognome.BackColor = Color.White

        tbNome.ReadOnly = False
        tbNome.BackColor = Color.White

        tbUserID.Enabled = False
        tbUserID.BackColor = Color.White

        tbPWD.ReadOnly = False
        tbPWD.BackColor = Color.White

        cbPermesso.Enabled = True
        cbPermesso.BackColor = Color.White

        tbNote.ReadOnly = False
        tbNote.BackColor = Color.White

    End Sub
    ''' <summary>
    ''' Shared by delete and save. Each use replaces it with a fresh manager for the current
    ''' localID.
    ''' </summary>
    Private TmpData As DataManager.IDataManager
    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Dim sMess As String = ""
        ' A password left as shown is the stored hash and is kept; only a new one is checked and hashed.
        Dim NuovaPwd As Boolean = tbPWD.Text <> WorkingData.Table.Rows(0).Item(4, DataRowVersion.Original).ToString

        ' The checks accumulate. Each later failure is added after vbCrLf, so a message with only
        ' later failures starts with a blank line.
        If tbUserID.Text = "" Then
            sMess = "Il campo <USERID> deve essere compilato"
        End If

        If tbPWD.Text = "" Then
            sMess = sMess & vbCrLf & "Il campo <PASSWORD> deve essere compilato"
        End If

        ' Length limits apply only to a new password. For example, "abc" (3 characters) and a
        ' 21-character password are refused, while 6 to 20 characters pass.
        If NuovaPwd And tbPWD.Text.Length < 6 Then
            sMess = sMess & vbCrLf & "Il campo <PASSWORD> deve essere almeno di 6 caratteri"
        End If

        If NuovaPwd And tbPWD.Text.Length > 20 Then
            sMess = sMess & vbCrLf & "Il campo <PASSWORD> deve essere al massimo di 20 caratteri"
        End If

        If cbPermesso.SelectedValue < 1 Then
            sMess = sMess & vbCrLf & "Il campo <ABILITAZIONE> deve essere compilato"
        End If


        If sMess <> "" Then
            MessageBox.Show(sMess, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else

            ' The fields are relocked before the write, mirroring Annulla.
            btnModifica.Visible = True
            btnElimina.Visible = True
            btnSalva.Visible = False
            btnAnnulla.Visible = False

            tbCognome.ReadOnly = True
            tbCognome.BackColor = Color.FromArgb(225, 210, 185)

            tbNome.ReadOnly = True
            tbNome.BackColor = Color.FromArgb(225, 210, 185)

            tbUserID.Enabled = True
            tbUserID.BackColor = Color.FromArgb(225, 210, 185)

            tbPWD.ReadOnly = True
            tbPWD.BackColor = Color.FromArgb(225, 210, 185)

            cbPermesso.Enabled = False
            cbPermesso.BackColor = Color.FromArgb(225, 210, 185)

            tbNote.ReadOnly = True
            tbNote.BackColor = Color.FromArgb(225, 210, 185)

            'modifica del valore nel database
            Dim sqlTxt As String
            sqlTxt = "SELECT ID, Nome, Cognome, UserID, Pwd, IDPermesso, Annotazioni FROM Utenti WHERE ID = " & localID
            ' This SELECT orders Nome before Cognome, the reverse of the load query, so the
            ' indexes below differ from the bindings.
            TmpData = DataManagerFactory.GetDataManager(sqlTxt)
            TmpData.Table.Rows(0).Item(1) = tbNome.Text
            TmpData.Table.Rows(0).Item(2) = tbCognome.Text
            TmpData.Table.Rows(0).Item(3) = tbUserID.Text
            ' When the password is unchanged, column 4 keeps the hash already stored.
            If NuovaPwd Then TmpData.Table.Rows(0).Item(4) = Shc.HashPassword(tbPWD.Text)
            TmpData.Table.Rows(0).Item(5) = cbPermesso.SelectedValue
            TmpData.Table.Rows(0).Item(6) = tbNote.Text
            TmpData.Update()
            ' What was saved is what ANNULLA brings back from now on.
            WorkingData.Table.Rows(0).Item(4) = TmpData.Table.Rows(0).Item(4)
            ' AcceptChanges makes the saved values the new Original version. The next NuovaPwd
            ' comparison then uses the saved hash, and a later Annulla restores the saved values.
            WorkingData.Table.AcceptChanges()

        End If

    End Sub
End Class
