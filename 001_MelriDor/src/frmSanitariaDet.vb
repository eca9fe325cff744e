''' <summary>
''' Detail of one Sanitaria row (Shc.SelectedID). Opened on no row, it starts in edit mode on a new
''' record for the animal in Shc.SelectedID2, which SALVA inserts.
''' </summary>
Public Class frmSanitariaDet
    Inherits frmModello
    Private WithEvents WorkingData As DataManager.IDataManager
    Dim localID As Int32 = 0

    ''' <summary>
    ''' Switches between the read-only look and edit mode.
    ''' </summary>
    Private Sub Modifica(ByVal Attiva As Boolean)
        btnModifica.Visible = Not Attiva
        btnElimina.Visible = Not Attiva
        btnSalva.Visible = Attiva
        btnAnnulla.Visible = Attiva

        For Each tb As TextBox In New TextBox() {tbData, tbRipetizione, tbDescrizione}
            tb.ReadOnly = Not Attiva
            tb.BackColor = If(Attiva, Color.White, Color.FromArgb(225, 210, 185))
        Next
        cbSoggetto.Enabled = Attiva
        cbSoggetto.BackColor = tbData.BackColor
        chkPromemoria.Enabled = Attiva
        chkSverminazione.Enabled = Attiva
        chkVaccinazione.Enabled = Attiva
    End Sub

    ''' <summary>
    ''' Writes the controls' values into the row, or shows the row's values again.
    ''' </summary>
    Private Sub Valori(ByVal Scrivi As Boolean)
        For Each c As Control In Controls
            For Each b As Binding In c.DataBindings
                If Scrivi Then b.WriteValue() Else b.ReadValue()
            Next
        Next
    End Sub

    ''' <summary>
    ''' Back to the list of this record's animal.
    ''' </summary>
    Private Sub Elenco()
        SelectedID = WorkingData.Table.Rows(0).Item(1)
        OpenForm(New frmSanitaria, frmMDIHome, True)
    End Sub

    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        Modifica(True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Dim msg As String = ""
        If cbSoggetto.SelectedValue < 1 Then msg = "Il campo <SOGGETTO> deve essere selezionato"
        If Not IsDate(tbData.Text) Then msg &= vbCrLf & "Il campo <DATA> deve essere una data (gg/mm/aaaa)"
        If msg <> "" Then
            MessageBox.Show(msg, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return
        End If

        Valori(True)
        BindingContext(WorkingData.Table).EndCurrentEdit()
        WorkingData.Table.Rows(0).Item(2) = SetData(tbData.Text)
        WorkingData.Update()
        If localID = 0 Then
            Elenco()
        Else
            Modifica(False)
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        If localID = 0 Then
            Elenco()
            Return
        End If
        ' The typed values are dropped, and the controls show the row again.
        WorkingData.Table.RejectChanges()
        Valori(False)
        tbData.Text = GetData(WorkingData.Table.Rows(0).Item(2))
        Modifica(False)
    End Sub

    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        If MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then Exit Sub
        ' The record is only marked disabled, not removed from Sanitaria.
        WorkingData.Table.Rows(0).Item("Abilitato") = False
        WorkingData.Update()
        Elenco()
    End Sub

    Private Sub frmSanitariaDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only permission type 1 may edit or disable the record.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        localID = Shc.SelectedID
        Shc.SelectedID = 0
        WorkingData = DataManagerFactory.GetDataManager("SELECT ID, IDSoggetti, Data, Descrizione, Ripetizione, Promemoria, Abilitato, " & _
                      "SverminazionePromemoria, VaccinazionePromemoria FROM Sanitaria WHERE ID = " & localID)
        If localID = 0 Then WorkingData.Insert(0, Shc.SelectedID2, SetData(Today), "", 0, False, True, False, False)
        Shc.SelectedID2 = 0

        PopolaCombo(cbSoggetto, "SELECT ID, UCase(Nome) AS NOME FROM Soggetti WHERE Abilitato = True ORDER BY Nome", True)

        ' Columns by index of the SELECT above: 1 IDSoggetti, 3 Descrizione, 4 Ripetizione, 5 Promemoria,
        ' 7 and 8 the flags of the deworming and vaccination reminders. Data (2) is shown as dd/mm/yyyy.
        cbSoggetto.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(1).ColumnName))
        tbData.Text = GetData(WorkingData.Table.Rows(0).Item(2))
        tbDescrizione.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(3).ColumnName))
        tbRipetizione.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(4).ColumnName))
        chkPromemoria.DataBindings.Add(New Binding("Checked", WorkingData.Table, WorkingData.Table.Columns(5).ColumnName))
        chkSverminazione.DataBindings.Add(New Binding("Checked", WorkingData.Table, WorkingData.Table.Columns(7).ColumnName))
        chkVaccinazione.DataBindings.Add(New Binding("Checked", WorkingData.Table, WorkingData.Table.Columns(8).ColumnName))

        If localID = 0 Then Modifica(True)
    End Sub
End Class
