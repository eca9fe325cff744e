' Shows one mating record from Accoppiamenti for a female subject, with its heat, mating and birth
' data, and lets an administrator edit, save, cancel or disable it. Load takes the record ID from
' the shared SelectedID. It looks up the female's name and breed, fills the stallion list with
' enabled males of that breed, and binds every field to a one-row table held in WorkingData.
' Modifica unlocks the fields and sets isModify. Salva validates the input, relocks the fields and
' writes through a second manager, TmpData, while Annulla rejects the pending changes on the bound
' table. The birth and litter fields open only while the outcome is GRAVIDA during editing, and
' the litter button follows the saved outcome.
Imports DataManager
Public Class frmAccoppiamentiDet
    Inherits frmModello
    ''' <summary>
    ''' First holds the female lookup during load, then the record table that every control is bound
    ''' to.
    ''' </summary>
    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' Binding manager of WorkingData.Table; its Position picks the row that Salva reads, and
    ''' Annulla refreshes it after rejecting changes.
    ''' </summary>
    Private BM As BindingManagerBase
    ''' <summary>
    ''' ID of the Accoppiamenti record shown, taken from SelectedID at load; every query and the
    ''' litter form use it.
    ''' </summary>
    Private localID As Integer = 0
    ''' <summary>
    ''' ID of the female subject, read at load and passed as SelectedID2 to the litter form.
    ''' </summary>
    Private LocalID2 As Integer = 0
    ''' <summary>
    ''' Fresh copy of the stored row, read just before a delete or a save and written back with
    ''' Update.
    ''' </summary>
    Private TmpData As IDataManager
    ''' <summary>
    ''' True from Modifica until a successful save; the outcome handler unlocks the birth fields
    ''' only while it is set.
    ''' </summary>
    Private isModify As Boolean = False

    ''' <summary>
    ''' Enters edit mode: Salva and Annulla replace Modifica and Elimina, and each field becomes
    ''' editable on a white background.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        isModify = True

        btnModifica.Visible = False
        btnElimina.Visible = False
        btnSalva.Visible = True
        btnAnnulla.Visible = True

        tbDataCaloreI.ReadOnly = False
        tbDataCaloreI.BackColor = Color.White
        tbDataCaloreF.ReadOnly = False
        tbDataCaloreF.BackColor = Color.White
        cbStallone.Enabled = True
        cbStallone.BackColor = Color.White
        tbDataAccoppiamentoI.ReadOnly = False
        tbDataAccoppiamentoI.BackColor = Color.White
        tbDataAccoppiamentoF.ReadOnly = False
        tbDataAccoppiamentoF.BackColor = Color.White
        cbEsito.Enabled = True
        cbEsito.BackColor = Color.White

        ' The birth fields are unlocked here unconditionally; the If below then sets their final
        ' state from the outcome shown.
        tbDataNascita.ReadOnly = False
        tbDataNascita.BackColor = Color.White
        tbMaschi.ReadOnly = False
        tbMaschi.BackColor = Color.White
        tbFemmine.ReadOnly = False
        tbFemmine.BackColor = Color.White
        tbMorti.ReadOnly = False
        tbMorti.BackColor = Color.White


        chkCesareo.Enabled = True
        tbNote.ReadOnly = False
        tbNote.BackColor = Color.White

        ' When the outcome is not GRAVIDA, editing starts with the birth and litter fields locked
        ' and emptied, with the caesarean flag.
        If cbEsito.Text = "GRAVIDA" Then
            tbDataNascita.ReadOnly = False
            tbDataNascita.BackColor = Color.White
            tbMaschi.ReadOnly = False
            tbMaschi.BackColor = Color.White
            tbFemmine.ReadOnly = False
            tbFemmine.BackColor = Color.White
            tbMorti.ReadOnly = False
            tbMorti.BackColor = Color.White
            chkCesareo.Enabled = True
            tbNote.ReadOnly = False
            tbNote.BackColor = Color.White
        Else
            tbDataNascita.ReadOnly = True
            tbDataNascita.BackColor = Color.FromArgb(225, 210, 185)
            tbDataNascita.Text = ""
            tbMaschi.ReadOnly = True
            tbMaschi.BackColor = Color.FromArgb(225, 210, 185)
            tbMaschi.Text = ""
            tbFemmine.ReadOnly = True
            tbFemmine.BackColor = Color.FromArgb(225, 210, 185)
            tbFemmine.Text = ""
            tbMorti.ReadOnly = True
            tbMorti.BackColor = Color.FromArgb(225, 210, 185)
            tbMorti.Text = ""
            chkCesareo.Enabled = False
            chkCesareo.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' Disables the record instead of removing it: Abilitato is set False and written back, then
    ''' the list form opens. The row is read before the question, so answering No leaves TmpData
    ''' loaded but unchanged.
    ''' </summary>
    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        ' elimina record
        Dim query As String = "SELECT ID, Abilitato FROM Accoppiamenti WHERE ID = " & localID
        TmpData = DataManagerFactory.GetDataManager(query)

        Dim risp As DialogResult = MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", _
                                                      "Eliminazione Record", MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If risp = DialogResult.No Then
            Exit Sub
        End If
        ' Rows(0) expects the query to find the record; an ID with no row throws here.
        TmpData.Table.Rows(0).Item("Abilitato") = False
        TmpData.Update()

        OpenForm(New frmAccoppiamenti, My.Forms.frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Checks all fields first and lists every problem in one message; only when there is none does
    ''' the form relock and save.
    ''' </summary>
    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        ' Each failed check after the first adds vbCrLf before its message, so if the date check
        ' on the first field passes the text starts with a line break; e.g. only MASCHI = "abc"
        ' gives vbCrLf & "Il campo <MASCHI> deve essere numerico". A check fails only for text
        ' that is not empty and is not a date or a number, so empty fields pass.
        Dim err As String = ""

        If tbDataCaloreI.Text <> "" And Not IsDate(tbDataCaloreI.Text) Then
            err = "Il campo <DATA INIZIO CALORE> deve essere una data (gg/mm/aaaa)"
        End If
        If tbDataCaloreF.Text <> "" And Not IsDate(tbDataCaloreF.Text) Then
            err = err & vbCrLf & "Il campo <DATA FINE CALORE> deve essere una data (gg/mm/aaaa)"
        End If
        ' A stallion value below 1 counts as no choice, so this is the one field that cannot stay
        ' empty.
        If cbStallone.SelectedValue < 1 Then
            err = err & vbCrLf & "Il campo <STALLONE> deve essere selezionato"
        End If
        If tbDataAccoppiamentoI.Text <> "" And Not IsDate(tbDataAccoppiamentoI.Text) Then
            err = err & vbCrLf & "Il campo <DATA PRIMA MONTA> deve essere una data (gg/mm/aaaa)"
        End If
        If tbDataAccoppiamentoF.Text <> "" And Not IsDate(tbDataAccoppiamentoF.Text) Then
            err = err & vbCrLf & "Il campo <DATA ULTIMA MONTA> deve essere una data (gg/mm/aaaa)"
        End If
        If tbDataNascita.Text <> "" And Not IsDate(tbDataNascita.Text) Then
            err = err & vbCrLf & "Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)"
        End If
        If tbMaschi.Text <> "" And Not IsNumeric(tbMaschi.Text) Then
            err = err & vbCrLf & "Il campo <MASCHI> deve essere numerico"
        End If
        If tbFemmine.Text <> "" And Not IsNumeric(tbFemmine.Text) Then
            err = err & vbCrLf & "Il campo <FEMMINE> deve essere numerico"
        End If
        If tbMorti.Text <> "" And Not IsNumeric(tbMorti.Text) Then
            err = err & vbCrLf & "Il campo <MORTI> deve essere numerico"
        End If
        ' On error the form stays in edit mode with the input kept, so the user can correct it and
        ' save again.
        If err <> "" Then
            MessageBox.Show(err, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            isModify = False
            btnModifica.Visible = True
            btnElimina.Visible = True
            btnSalva.Visible = False
            btnAnnulla.Visible = False

            tbDataCaloreI.ReadOnly = True
            tbDataCaloreI.BackColor = Color.FromArgb(225, 210, 185)
            tbDataCaloreF.ReadOnly = True
            tbDataCaloreF.BackColor = Color.FromArgb(225, 210, 185)
            cbStallone.Enabled = False
            cbStallone.BackColor = Color.FromArgb(225, 210, 185)
            tbDataAccoppiamentoI.ReadOnly = True
            tbDataAccoppiamentoI.BackColor = Color.FromArgb(225, 210, 185)
            tbDataAccoppiamentoF.ReadOnly = True
            tbDataAccoppiamentoF.BackColor = Color.FromArgb(225, 210, 185)
            cbEsito.Enabled = False
            cbEsito.BackColor = Color.FromArgb(225, 210, 185)

            tbDataNascita.ReadOnly = True
            tbDataNascita.BackColor = Color.FromArgb(225, 210, 185)
            tbMaschi.ReadOnly = True
            tbMaschi.BackColor = Color.FromArgb(225, 210, 185)
            tbFemmine.ReadOnly = True
            tbFemmine.BackColor = Color.FromArgb(225, 210, 185)
            tbMorti.ReadOnly = True
            tbMorti.BackColor = Color.FromArgb(225, 210, 185)
            chkCesareo.Enabled = False
            tbNote.ReadOnly = True
            tbNote.BackColor = Color.FromArgb(225, 210, 185)

            'Salva i dati
            Const query As String = "SELECT ID, IDFemmina, IDMaschio, DataCaloreI,DataCaloreF, DataAccoppiamentoI, DataAccoppiamentoF, " & _
                "Esito, DataNascita, NMaschi, NFemmine, NMorti, Cesareo, Nota as NOTA, Abilitato " & _
                "FROM Accoppiamenti WHERE ID = {0}"
            ' Rereads the stored row by localID instead of saving the bound table directly.
            TmpData = DataManagerFactory.GetDataManager(String.Format(query, localID))
            ' SettaDate gets the stored row first, then the bound row at BM.Position, then the
            ' five date column names; Update then writes TmpData's table.
            SettaDate(TmpData.Table.Rows(0), WorkingData.Table.Rows(BM.Position), "DataCaloreI", "DataCaloreF", "DataAccoppiamentoI", _
             "DataAccoppiamentoF", "DataNascita")
            TmpData.Update()
            ' What was saved is what ANNULLA brings back from now on.
            WorkingData.Table.AcceptChanges()

            ' The litter button follows the outcome as just saved; changing the outcome while
            ' editing leaves it as it was until the save.
            If cbEsito.Text = "GRAVIDA" Then
                btnCuccioli.Enabled = True
            Else
                btnCuccioli.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode without writing anything; fields and buttons return to the same locked
    ''' state that a successful save sets.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' The stored values come back, in the row and on screen.
        WorkingData.Table.RejectChanges()
        ' Refresh pushes the restored row values back into the bound controls.
        CType(BM, CurrencyManager).Refresh()
        btnModifica.Visible = True
        btnElimina.Visible = True
        btnSalva.Visible = False
        btnAnnulla.Visible = False

        tbDataCaloreI.ReadOnly = True
        tbDataCaloreI.BackColor = Color.FromArgb(225, 210, 185)
        tbDataCaloreF.ReadOnly = True
        tbDataCaloreF.BackColor = Color.FromArgb(225, 210, 185)
        cbStallone.Enabled = False
        cbStallone.BackColor = Color.FromArgb(225, 210, 185)
        tbDataAccoppiamentoI.ReadOnly = True
        tbDataAccoppiamentoI.BackColor = Color.FromArgb(225, 210, 185)
        tbDataAccoppiamentoF.ReadOnly = True
        tbDataAccoppiamentoF.BackColor = Color.FromArgb(225, 210, 185)
        cbEsito.Enabled = False
        cbEsito.BackColor = Color.FromArgb(225, 210, 185)

        tbDataNascita.ReadOnly = True
        tbDataNascita.BackColor = Color.FromArgb(225, 210, 185)
        tbMaschi.ReadOnly = True
        tbMaschi.BackColor = Color.FromArgb(225, 210, 185)
        tbFemmine.ReadOnly = True
        tbFemmine.BackColor = Color.FromArgb(225, 210, 185)
        tbMorti.ReadOnly = True
        tbMorti.BackColor = Color.FromArgb(225, 210, 185)
        chkCesareo.Enabled = False
        tbNote.ReadOnly = True
        tbNote.BackColor = Color.FromArgb(225, 210, 185)
    End Sub

    ''' <summary>
    ''' Users who are not administrators see the record read-only, because Modifica and Elimina stay
    ''' disabled.
    ''' </summary>
    Private Sub frmAccoppiamentiDet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PermissionType <> PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
        End If

        Dim query As String
        Dim nome As String = ""
        Dim IDRazza As Short = 0

        ' SelectedID is the handoff from the calling form; it is reset to 0 so the value is used
        ' once.
        localID = SelectedID
        SelectedID = 0

        'selezione razza soggetto mamma
        query = "SELECT Soggetti.IDRazza, UCase(Soggetti.Nome), Soggetti.ID as IDSoggetto " & _
        "FROM Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina = Soggetti.ID " & _
        "WHERE Accoppiamenti.ID = " & localID
        ' The join returns the female's breed, upper-cased name and ID, read below by position 0,
        ' 1 and 2; Rows(0) expects the record to exist.
        WorkingData = DataManagerFactory.GetDataManager(query)
        nome = WorkingData.Table.Rows(0).Item(1)
        ' IDRazza is a Short, so a breed ID above 32767 overflows on this assignment.
        IDRazza = WorkingData.Table.Rows(0).Item(0)
        LocalID2 = WorkingData.Table.Rows(0).Item(2)

        lblTitNome.Text = nome

        ' The four heat and mating dates and the birth date come from ConfigData expressions; the
        ' column order here fixes the indexes the bindings below use.
        query = "SELECT ID, IDFemmina, IDMaschio, " & ConfigData("DataCaloreI") & ", " & ConfigData("DataCaloreF") & ", " & _
            ConfigData("DataAccoppiamentoI") & ", " & ConfigData("DataAccoppiamentoF") & _
        ", Esito, " & ConfigData("DataNascita") & ", NMaschi, NFemmine, NMorti, Cesareo, UCASE(Nota) AS Nota, Abilitato " & _
        "FROM Accoppiamenti WHERE ID = {0}"
        query = String.Format(query, localID)
        WorkingData = DataManagerFactory.GetDataManager(query)
        ' BM is taken for this table so that Salva can find the bound row at BM.Position.
        BM = BindingContext(WorkingData.Table)

        ' Only enabled subjects of the female's breed with IDTipo 2 and sex M are listed, sorted
        ' by name; the combo's value is bound to IDMaschio.
        PopolaCombo(cbStallone, "SELECT ID, UCASE(Nome) as NOME FROM Soggetti WHERE Abilitato = true AND IDRazza = " & _
                    IDRazza & " AND IDTipo = 2 AND Sesso = 'M' ORDER BY Nome", True)

        ' The empty first entry lets the outcome stay blank; any text other than GRAVIDA keeps the
        ' birth fields locked.
        PopolaComboStatica(cbEsito, {"", "GRAVIDA", "NON GRAVIDA"})


        lblTitNome.Text = nome


        ' Bindings use column positions: 2 IDMaschio, 3 to 6 the heat and mating dates, 7 Esito, 8
        ' birth date, 9 to 11 males, females and dead, 12 Cesareo, 13 Nota. Reordering the SELECT
        ' changes which control shows what, and Abilitato at 14 is not bound.
        cbStallone.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(2).ColumnName))
        tbDataCaloreI.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(3).ColumnName))
        tbDataCaloreF.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(4).ColumnName))
        tbDataAccoppiamentoI.DataBindings.Add(New Binding("text", WorkingData.Table, WorkingData.Table.Columns(5).ColumnName))
        tbDataAccoppiamentoF.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(6).ColumnName))
        cbEsito.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(7).ColumnName))

        tbDataNascita.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(8).ColumnName))
        tbMaschi.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(9).ColumnName))
        tbFemmine.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(10).ColumnName))
        tbMorti.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(11).ColumnName))
        chkCesareo.DataBindings.Add(New Binding("Checked", WorkingData.Table, WorkingData.Table.Columns(12).ColumnName))
        tbNote.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(13).ColumnName))

        ' Checked after the bindings, so cbEsito.Text holds the stored outcome.
        If cbEsito.Text = "GRAVIDA" Then
            btnCuccioli.Enabled = True
        Else
            btnCuccioli.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Passes the record ID and the female's ID to the litter form through the shared SelectedID
    ''' and SelectedID2.
    ''' </summary>
    Private Sub btnCuccioli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCuccioli.Click
        SelectedID = localID
        SelectedID2 = LocalID2
        OpenForm(New frmAccoppiamentiCuccioli, My.Forms.frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Outside edit mode the Else branch runs for every outcome, GRAVIDA included. In edit mode,
    ''' moving away from GRAVIDA locks the birth fields and clears their text and the caesarean
    ''' flag.
    ''' </summary>
    Private Sub cbEsito_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEsito.SelectedValueChanged
        If cbEsito.Text = "GRAVIDA" And isModify Then
            tbDataNascita.ReadOnly = False
            tbDataNascita.BackColor = Color.White
            tbMaschi.ReadOnly = False
            tbMaschi.BackColor = Color.White
            tbFemmine.ReadOnly = False
            tbFemmine.BackColor = Color.White
            tbMorti.ReadOnly = False
            tbMorti.BackColor = Color.White
            chkCesareo.Enabled = True
            tbNote.ReadOnly = False
            tbNote.BackColor = Color.White
        Else
            tbDataNascita.ReadOnly = True
            tbDataNascita.BackColor = Color.FromArgb(225, 210, 185)
            tbDataNascita.Text = ""
            tbMaschi.ReadOnly = True
            tbMaschi.BackColor = Color.FromArgb(225, 210, 185)
            tbMaschi.Text = ""
            tbFemmine.ReadOnly = True
            tbFemmine.BackColor = Color.FromArgb(225, 210, 185)
            tbFemmine.Text = ""
            tbMorti.ReadOnly = True
            tbMorti.BackColor = Color.FromArgb(225, 210, 185)
            tbMorti.Text = ""
            chkCesareo.Enabled = False
            chkCesareo.Checked = False
        End If
    End Sub
End Class
