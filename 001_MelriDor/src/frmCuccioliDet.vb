' Shows one Soggetti record, picked by the ID left in Shc.SelectedID, in a detail form whose
' controls are bound to a one-row table loaded at Load. The fields start locked. Modifica unlocks
' them. Salva validates the input, locks the fields again and writes through a second, freshly
' read copy of the row. Annulla rolls the bound row back. Elimina and the Riproduzione label each
' change one column of the record and then reopen the frmCuccioli list. The other handlers pass
' this record's ID, or its owner's, through Shc.SelectedID to forms opened in frmMDIHome.
Imports DataManager

Public Class frmCuccioliDet

#Region "Dichiarazioni"
    ''' <summary>
    ''' The one-row table that every bound control reads and writes; it is filled once at Load, and
    ''' its own Update is never called here.
    ''' </summary>
    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' Binding manager for WorkingData.Table; Salva uses its Position to pick the edited row, and
    ''' Annulla refreshes it.
    ''' </summary>
    Private BM As BindingManagerBase
    ''' <summary>
    ''' ID of the shown record, taken from Shc.SelectedID at Load; every query and every form opened
    ''' from here uses it.
    ''' </summary>
    Private localID As Integer = 0
    ''' <summary>
    ''' Scratch data manager that each handler replaces with its own fresh read of a row.
    ''' </summary>
    Private TmpData As IDataManager
    ''' <summary>
    ''' Owner ID read at Load; while it is 0 the owner box neither shows a hand cursor nor opens a
    ''' detail form.
    ''' </summary>
    Private IDProprietario As Integer = 0
#End Region

    ''' <summary>
    ''' Edit mode swaps Modifica/Elimina for Salva/Annulla and whitens every field; Salva and
    ''' Annulla undo this with the same list of controls in the locked colour, so a new field must
    ''' be added to all three handlers.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        btnModifica.Visible = False : btnElimina.Visible = False : btnSalva.Visible = True : btnAnnulla.Visible = True
        tbNome.ReadOnly = False : tbNome.BackColor = Color.White
        cbRazza.Enabled = True : cbRazza.BackColor = Color.White
        tbTaglia.ReadOnly = False : tbTaglia.BackColor = Color.White
        cbSesso.Enabled = True : cbSesso.BackColor = Color.White
        tbColore.ReadOnly = False : tbColore.BackColor = Color.White
        tbNascita.ReadOnly = False : tbNascita.BackColor = Color.White
        tbMorte.ReadOnly = False : tbMorte.BackColor = Color.White
        tbAcquistato.ReadOnly = False : tbAcquistato.BackColor = Color.White
        tbCeduto.ReadOnly = False : tbCeduto.BackColor = Color.White
        cbIscritto.Enabled = True : cbIscritto.BackColor = Color.White
        tbIscrittoN.ReadOnly = False : tbIscrittoN.BackColor = Color.White
        tbMicrochip.ReadOnly = False : tbMicrochip.BackColor = Color.White
        tbTatuaggio.ReadOnly = False : tbTatuaggio.BackColor = Color.White
        tbNote.ReadOnly = False : tbNote.BackColor = Color.White
        chkPresente.Enabled = True
        cbStato.Enabled = True : cbStato.BackColor = Color.White
        cbPedigree.Enabled = True : cbPedigree.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Soft delete: the row stays in the table and only Abilitato becomes False. The row is read
    ''' before the question, so the query runs even when the user answers No.
    ''' </summary>
    Private Sub btnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElimina.Click
        Dim SQL As String = "SELECT ID, Abilitato FROM Soggetti WHERE ID = " & localID
        TmpData = DataManagerFactory.GetDataManager(SQL)
        Dim Yes_No As DialogResult
        Yes_No = MessageBox.Show("Sei sicuro di voler eliminare questo elemento?", "Eliminazione Record", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If Yes_No = DialogResult.No Then
            Exit Sub
        End If
        TmpData.Table.Rows(0)("Abilitato") = False
        TmpData.Update()
        ' Returns to the frmCuccioli list once the change is written.
        Shc.OpenForm(New frmCuccioli, frmMDIHome, True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Dim msgError As String = ""
        ' Every check runs and adds its message, so one dialog lists all problems at once; the
        ' first check assigns rather than appends because it starts the text.
        If tbNome.Text = "" Then msgError = "Il campo <NOME> deve essere compilato"
        ' SelectedValue is compared late-bound with 1, so a race ID of 0 or below counts as
        ' missing.
        If cbRazza.SelectedValue < 1 Then msgError &= vbNewLine & "Il campo <RAZZA> deve essere compilato"
        If cbSesso.Text = "" Then msgError &= vbNewLine & "Il campo <SESSO> deve essere compilato"
        ' Dates are optional: an empty box passes, while any other text must satisfy IsDate.
        If tbNascita.Text <> "" And Not IsDate(tbNascita.Text) Then
            msgError &= vbNewLine & "Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)"
        End If
        If tbMorte.Text <> "" And Not IsDate(tbMorte.Text) Then
            msgError &= vbNewLine & "Il campo <DATA MORTE> deve essere una data (gg/mm/aaaa)"
        End If
        If tbAcquistato.Text <> "" And Not IsDate(tbAcquistato.Text) Then
            msgError &= vbNewLine & "Il campo <DATA ACQUISTO> deve essere una data (gg/mm/aaaa)"
        End If
        If tbCeduto.Text <> "" And Not IsDate(tbCeduto.Text) Then
            msgError &= vbNewLine & "Il campo <DATA CESSIONE> deve essere una data (gg/mm/aaaa)"
        End If
        ' On any error the form stays in edit mode with the user's input untouched.
        If msgError <> "" Then
            MessageBox.Show(msgError, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' Locking again happens only after validation has passed.
        btnModifica.Visible = True : btnElimina.Visible = True : btnSalva.Visible = False : btnAnnulla.Visible = False
        tbNome.ReadOnly = True : tbNome.BackColor = Color.FromArgb(225, 210, 185)
        cbRazza.Enabled = False : cbRazza.BackColor = Color.FromArgb(225, 210, 185)
        tbTaglia.ReadOnly = True : tbTaglia.BackColor = Color.FromArgb(225, 210, 185)
        cbSesso.Enabled = False : cbSesso.BackColor = Color.FromArgb(225, 210, 185)
        tbColore.ReadOnly = True : tbColore.BackColor = Color.FromArgb(225, 210, 185)
        tbNascita.ReadOnly = True : tbNascita.BackColor = Color.FromArgb(225, 210, 185)
        tbMorte.ReadOnly = True : tbMorte.BackColor = Color.FromArgb(225, 210, 185)
        tbAcquistato.ReadOnly = True : tbAcquistato.BackColor = Color.FromArgb(225, 210, 185)
        tbCeduto.ReadOnly = True : tbCeduto.BackColor = Color.FromArgb(225, 210, 185)
        cbIscritto.Enabled = False : cbIscritto.BackColor = Color.FromArgb(225, 210, 185)
        tbIscrittoN.ReadOnly = True : tbIscrittoN.BackColor = Color.FromArgb(225, 210, 185)
        tbMicrochip.ReadOnly = True : tbMicrochip.BackColor = Color.FromArgb(225, 210, 185)
        tbTatuaggio.ReadOnly = True : tbTatuaggio.BackColor = Color.FromArgb(225, 210, 185)
        tbNote.ReadOnly = True : tbNote.BackColor = Color.FromArgb(225, 210, 185)
        chkPresente.Enabled = False
        cbStato.Enabled = False : cbStato.BackColor = Color.FromArgb(225, 210, 185)
        cbPedigree.Enabled = False : cbPedigree.BackColor = Color.FromArgb(225, 210, 185)

        ' WorkingData selects UCase(...) expressions and configured date expressions, so the row
        ' is read again here by its plain column names, and this copy is the one that gets Update.
        Dim strSQL As String = "SELECT ID, IDRazza, Nome, Sesso, Colore, Taglia, DATANASCITA, DataMorte, DataAcquisto, DataCessione, TipoIscrizione, NumIscrizione, Tatuaggio, Microchip, IDAllevatore, IDProprietario, InAllevamento, Nota, Abilitato,IDStato, IDPedigreeTipo FROM Soggetti WHERE ID = {0}"
        TmpData = DataManagerFactory.GetDataManager(String.Format(strSQL, localID))
        ' Shc.SettaDate receives the fresh row, the edited row at BM.Position and the four date
        ' column names before TmpData is written.
        Shc.SettaDate(TmpData.Table.Rows(0), WorkingData.Table.Rows(BM.Position), "DataNascita", "DataMorte", "DataAcquisto", "DataCessione")
        TmpData.Update()
        ' What was saved is what ANNULLA brings back from now on.
        WorkingData.Table.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The stored values come back, in the row and on screen, and the fields are locked again.
    ''' Nothing is sent to the database here.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        WorkingData.Table.RejectChanges()
        CType(BM, CurrencyManager).Refresh()
        btnModifica.Visible = True : btnElimina.Visible = True : btnSalva.Visible = False : btnAnnulla.Visible = False
        tbNome.ReadOnly = True : tbNome.BackColor = Color.FromArgb(225, 210, 185)
        cbRazza.Enabled = False : cbRazza.BackColor = Color.FromArgb(225, 210, 185)
        tbTaglia.ReadOnly = True : tbTaglia.BackColor = Color.FromArgb(225, 210, 185)
        cbSesso.Enabled = False : cbSesso.BackColor = Color.FromArgb(225, 210, 185)
        tbColore.ReadOnly = True : tbColore.BackColor = Color.FromArgb(225, 210, 185)
        tbNascita.ReadOnly = True : tbNascita.BackColor = Color.FromArgb(225, 210, 185)
        tbMorte.ReadOnly = True : tbMorte.BackColor = Color.FromArgb(225, 210, 185)
        tbAcquistato.ReadOnly = True : tbAcquistato.BackColor = Color.FromArgb(225, 210, 185)
        tbCeduto.ReadOnly = True : tbCeduto.BackColor = Color.FromArgb(225, 210, 185)
        cbIscritto.Enabled = False : cbIscritto.BackColor = Color.FromArgb(225, 210, 185)
        tbIscrittoN.ReadOnly = True : tbIscrittoN.BackColor = Color.FromArgb(225, 210, 185)
        tbMicrochip.ReadOnly = True : tbMicrochip.BackColor = Color.FromArgb(225, 210, 185)
        tbTatuaggio.ReadOnly = True : tbTatuaggio.BackColor = Color.FromArgb(225, 210, 185)
        tbNote.ReadOnly = True : tbNote.BackColor = Color.FromArgb(225, 210, 185)
        chkPresente.Enabled = False
        cbStato.Enabled = False : cbStato.BackColor = Color.FromArgb(225, 210, 185)
        cbPedigree.Enabled = False : cbPedigree.BackColor = Color.FromArgb(225, 210, 185)
    End Sub

    Private Sub frmCuccioliDet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only administrators can modify, delete, reassign the owner or move the record to
        ' reproduction; attachments and the health folder stay open to everyone.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnModifica.Enabled = False
            btnElimina.Enabled = False
            lblAssociaProprietario.Enabled = False
            lblRiproduzione.Enabled = False
        End If

        ' Each of the four date items comes from Shc.ConfigData. The bindings below go by position
        ' (1 IDRazza, 2 Nome, 3 Sesso, 4 Colore, 5 Taglia, 6–9 dates, 10–13 registration, tattoo
        ' and microchip, 15 IDProprietario, 16 InAllevamento, 17 Nota, 19 IDStato, 20
        ' IDPedigreeTipo), so each configured expression must yield exactly one column or every
        ' index from 7 on shifts.
        Dim SQL As String = "SELECT ID, IDRazza, UCase(Nome) as Nome, UCase(Sesso) as Sesso, UCase(Colore) as Colore, UCase(Taglia) as Taglia, " & _
                            Shc.ConfigData("DataNascita") & ", " & _
                            Shc.ConfigData("DataMorte") & ", " & _
                            Shc.ConfigData("DataAcquisto") & ", " & _
                            Shc.ConfigData("DataCessione") & ", " & _
                            "UCase(TipoIscrizione) as TipoIscrizione, UCase(NumIscrizione) as NumIscrizione, Tatuaggio, Microchip, IDAllevatore, IDProprietario, InAllevamento, UCase(Nota) as Nota, Abilitato, IDStato, IDPedigreeTipo " & _
                            "FROM Soggetti WHERE ID = {0}"
        ' The ID is taken and cleared at once, so a form opened later does not pick up a stale
        ' value.
        localID = Shc.SelectedID : Shc.SelectedID = 0
        SQL = String.Format(SQL, localID)
        WorkingData = DataManagerFactory.GetDataManager(SQL)
        ' BM comes from the form's BindingContext for this same table object, so it is the manager
        ' the bindings below share.
        BM = Me.BindingContext(WorkingData.Table)

        ' The combos are filled before the bindings are added, so each bound SelectedValue or Text
        ' can match an existing item; the static lists start with "" so that an empty value has an
        ' item too.
        Shc.PopolaCombo(cbRazza, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Razze WHERE Abilitato = true ORDER BY Descrizione", True)
        Shc.PopolaComboStatica(cbSesso, New String() {"", "F", "M"})
        Shc.PopolaComboStatica(cbIscritto, New String() {"", "ROI", "RSR", "Non Iscritto"})
        Shc.PopolaCombo(cbStato, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Stati ORDER BY ID", True)
        Shc.PopolaCombo(cbPedigree, "SELECT ID, UCASE(Descrizione) as Pedigree FROM PedigreeTipo ORDER BY ID ", True)

        Dim strProp As String = ""
        ' Index 15 is IDProprietario in the SELECT above. Rows(0) assumes the ID matched a row.
        ' 0 means no owner.
        IDProprietario = WorkingData.Table.Rows(0)(15)

        TmpData = DataManagerFactory.GetDataManager("SELECT ID, UCase(Cognome+' '+Nome+' - '+CodFisc) as Proprietario FROM Proprietari WHERE ID = " & IDProprietario)
        ' When no owner row is found, or the joined text can't become a String, the exception is
        ' swallowed and the owner box stays empty.
        Try
            strProp = TmpData.Table.Rows(0)(1)
        Catch ex As Exception
        End Try

        ' Each binding names its column through Columns(i).ColumnName, so aliases such as Nome and
        ' the names of the configured date expressions are used as the SELECT produced them.
        tbNome.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(2).ColumnName))
        cbRazza.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(1).ColumnName))
        cbSesso.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(3).ColumnName))
        tbColore.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(4).ColumnName))
        tbTaglia.DataBindings.Add(New Binding("text", WorkingData.Table, WorkingData.Table.Columns(5).ColumnName))
        tbNascita.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(6).ColumnName))
        tbMorte.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(7).ColumnName))
        tbAcquistato.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(8).ColumnName))
        tbCeduto.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(9).ColumnName))
        cbIscritto.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(10).ColumnName))
        tbIscrittoN.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(11).ColumnName))
        tbTatuaggio.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(12).ColumnName))
        tbMicrochip.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(13).ColumnName))
        ' The owner is plain text from another table, not a binding, so Salva and Annulla never
        ' change it.
        tbProprietario.Text = strProp
        chkPresente.DataBindings.Add(New Binding("Checked", WorkingData.Table, WorkingData.Table.Columns(16).ColumnName))
        tbNote.DataBindings.Add(New Binding("Text", WorkingData.Table, WorkingData.Table.Columns(17).ColumnName))
        cbStato.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(19).ColumnName))
        cbPedigree.DataBindings.Add(New Binding("SelectedValue", WorkingData.Table, WorkingData.Table.Columns(20).ColumnName))

    End Sub

    ''' <summary>
    ''' Sets IDTipo to 2 on the record. Like Elimina, it reads the row first, asks second, and
    ''' returns to the frmCuccioli list.
    ''' </summary>
    Private Sub lblRiproduzione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRiproduzione.Click
        Dim SQL As String = "SELECT ID, IDTipo FROM Soggetti WHERE ID = " & localID
        TmpData = DataManagerFactory.GetDataManager(SQL)
        Dim Yes_No As DialogResult
        Yes_No = MessageBox.Show("Sei sicuro di voler passare questo cucciolo in RIPORODUZIONE?", "Trasferimento in Riproduzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If Yes_No = DialogResult.No Then
            Exit Sub
        End If
        TmpData.Table.Rows(0)("IDTipo") = 2
        TmpData.Update()
        Shc.OpenForm(New frmCuccioli, frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' frmRelProprietario receives this record's ID through Shc.SelectedID, the same slot this form
    ''' reads at Load.
    ''' </summary>
    Private Sub lblAssociaProprietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAssociaProprietario.Click
        Shc.SelectedID = localID
        Shc.OpenForm(New frmRelProprietario, frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Attachments open for this record, with the ID handed over the same way.
    ''' </summary>
    Private Sub btnAllegati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllegati.Click
        Shc.SelectedID = localID
        Shc.OpenForm(New frmCuccioliAllegati, frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' The health folder opens for this record, with the ID handed over the same way.
    ''' </summary>
    Private Sub btnCartella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCartella.Click
        Shc.SelectedID = localID
        Shc.OpenForm(New frmSanitaria(), frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' Opens the owner's detail only when Load found an owner; frmProprietariDet receives the owner
    ''' ID through Shc.SelectedID.
    ''' </summary>
    Private Sub tbProprietario_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbProprietario.DoubleClick
        If IDProprietario = 0 Then Exit Sub
        Shc.SelectedID = IDProprietario
        Shc.OpenForm(New frmProprietariDet, frmMDIHome, True)
    End Sub

    ''' <summary>
    ''' The hand cursor appears only when an owner exists, matching the double-click that opens it;
    ''' MouseLeave always restores the arrow.
    ''' </summary>
    Private Sub tbProprietario_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbProprietario.MouseHover
        If IDProprietario = 0 Then Exit Sub
        tbProprietario.Cursor = Cursors.Hand
    End Sub

    Private Sub tbProprietario_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbProprietario.MouseLeave
        tbProprietario.Cursor = Cursors.Arrow
    End Sub

End Class
