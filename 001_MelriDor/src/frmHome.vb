''' <summary>
''' Shows five reminder lists on a home form: two for pairings (Accoppiamenti) whose birth date has
''' passed a cutoff, a deworming list and a vaccination list keyed on a subject's birth date, and a
''' list of general health reminders repeated every so many days. PopolaGrid fills each list from a
''' query whose first column is the record ID. That column is hidden, but the double-click handlers
''' read it into the shared SelectedID and open a detail form, and the administrator-only delete
''' buttons use it too. A delete button loads that one row through DataManagerFactory, asks for
''' confirmation, flips the reminder flag, saves with Update and reruns the same query as the load
''' step. The cutoff fields are computed once, when the form instance is created, so the lists
''' reflect the day the form was opened.
''' </summary>
Public Class frmHome

    ''' <summary>
    ''' Holds the single-row data manager that the last delete button loaded; each delete handler
    ''' replaces it, and this form uses only its Table and Update.
    ''' </summary>
    Private WithEvents WorkingData As DataManager.IDataManager

    ''' <summary>
    ''' Cutoff dates are built as eight-digit yyyyMMdd text from Today when the form instance is
    ''' created, so they stay fixed for as long as the form is open. Each one is joined unquoted
    ''' into a WHERE clause, where it compares as a number against the stored yyyyMMdd dates. DataSv
    ''' is 25 days back, and the deworming query adds one month to the birth date, so a subject
    ''' enters the list 25 days after birth, about five or six days before its due date.
    ''' </summary>
    Private DataSv As String = Format(DateAdd("d", -25, Today), "yyyyMMdd")
    ''' <summary>
    ''' 40 days back against a due date of birth plus 45 days, so a subject appears 40 days after
    ''' birth, five days before the vaccination is due.
    ''' </summary>
    Private DataVac As String = Format(DateAdd("d", -40, Today), "yyyyMMdd")
    ''' <summary>
    ''' 20 days back against a due date of birth plus 25 days, so the pairing shows from day 20,
    ''' five days ahead of its due date.
    ''' </summary>
    Private DataModA As String = Format(DateAdd("d", -20, Today), "yyyyMMdd")
    ''' <summary>
    ''' 85 days back against birth plus 90 days, which again gives five days of notice.
    ''' </summary>
    Private DataModB As String = Format(DateAdd("d", -85, Today), "yyyyMMdd")

    ''' <summary>
    ''' Fills all five grids in turn, and the column settings after each PopolaGrid call depend on
    ''' that query's column order. Column 0 must stay the ID, because it is hidden here and read
    ''' through Cells(0) by the double-click and delete handlers. SCADENZA is computed by DateAdd
    ''' from the stored date, and the WHERE clause uses the matching cutoff field, so the offset in
    ''' the query and the offset in the field must change together.
    ''' </summary>
    Private Sub frmHome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' MID splits the yyyyMMdd value into dd/mm/yyyy text before DateAdd. This query text is
        ' repeated in btnEliminaModA_Click, so change both together.
        PopolaGrid(Me.dgvModA, "SELECT Accoppiamenti.ID, Ucase(Soggetti.Nome) AS MADRE , UCase(Soggetti_1.Nome) AS PADRE, DateAdd(""d"",25, " & _
                    "IIF(Accoppiamenti.DataNascita > 0, (mid(Accoppiamenti.DataNascita, 7,2)+'/'+mid" & _
                    "(Accoppiamenti.DataNascita, 5,2)+'/'+mid(Accoppiamenti.DataNascita, 1,4)), '')) " & _
                    "AS SCADENZA FROM (Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina " & _
                    "= Soggetti.ID) INNER JOIN Soggetti AS Soggetti_1 ON Accoppiamenti.IDMaschio = So" & _
                    "ggetti_1.ID WHERE Accoppiamenti.Abilitato = True AND Accoppiamenti.ModA = False " & _
                    "AND Accoppiamenti.DataNascita > 0 AND Accoppiamenti.DataNascita < " & DataModA & " ORDER BY Accoppiamenti.DataNascita")
        ' Hides the ID, gives the two name columns fixed widths and lets the due-date column fill
        ' the rest of the grid.
        dgvModA.Columns(0).Visible = False
        dgvModA.Columns(1).Width = 103
        dgvModA.Columns(2).Width = 104
        dgvModA.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        ' Same shape as the ModA query, but keyed on the ModB flag with a 90-day offset;
        ' btnEliminaModB_Click repeats this text, so change both together.
        PopolaGrid(dgvModB, "SELECT Accoppiamenti.ID, Ucase(Soggetti.Nome) AS MADRE , UCase(Soggetti_1.Nome) AS PADRE, DateAdd(""d"",90, IIF(" & _
                    "Accoppiamenti.DataNascita > 0, (mid(Accoppiamenti.DataNascita, 7,2)+'/'+mid(Acco" & _
                    "ppiamenti.DataNascita, 5,2)+'/'+mid(Accoppiamenti.DataNascita, 1,4)), '')) AS SC" & _
                    "ADENZA FROM (Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina = Sogg" & _
                    "etti.ID) INNER JOIN Soggetti AS Soggetti_1 ON Accoppiamenti.IDMaschio = Soggetti" & _
                    "_1.ID WHERE Accoppiamenti.Abilitato = True AND Accoppiamenti.ModB = False AND Ac" & _
                    "coppiamenti.DataNascita > 0 AND Accoppiamenti.DataNascita < " & DataModB & " ORDER BY Accoppiamenti.DataNascita")
        dgvModB.Columns(0).Visible = False
        dgvModB.Columns(1).Width = 103
        dgvModB.Columns(2).Width = 104
        dgvModB.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        ' The due date is one calendar month after the subject's birth. The RIGHT OUTER JOIN keeps
        ' subjects that have no Sanitaria row, but the WHERE tests on Sanitaria columns drop them
        ' again, since their nulls never equal False or True. DataNascita is not required to be
        ' above zero here, so a zero birth date also passes the cutoff and reaches the
        ' empty-string branch of the IIF. btnEliminaSv_Click repeats this text.
        PopolaGrid(dgvSverminazioni, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, DateAdd(""M"",1, " & _
                    "IIF(Soggetti.DataNascita > 0, (mid(Soggetti.DataNascita, 7,2)+'/'+mid(Soggetti.D" & _
                    "ataNascita, 5,2)+'/'+mid(Soggetti.DataNascita, 1,4)), '')) AS SCADENZA FROM (Sanitaria RIGHT OUTER JOIN Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) " & _
                    "INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID WHERE Soggetti.IDTipo = 2 AND So" & _
                    "ggetti.Abilitato = True AND Sanitaria.SverminazionePromemoria = False AND Sanitaria.Abilitato = True AND Soggett" & _
                    "i.DataNascita < " & DataSv & " ORDER BY Sanitaria.Data")
        ' Same four-column layout as the pairing grids: hidden ID, two fixed-width text columns,
        ' and the due date filling the rest.
        dgvSverminazioni.Columns(0).Visible = False
        dgvSverminazioni.Columns(1).Width = 103
        dgvSverminazioni.Columns(2).Width = 104
        dgvSverminazioni.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        ' Same as the deworming query except for the 45-day offset and the VaccinazionePromemoria
        ' flag; btnEliminaVac_Click repeats it.
        PopolaGrid(dgvVaccinazioni, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, DateAdd(""d"",45, I" & _
                    "IF(Soggetti.DataNascita > 0, (mid(Soggetti.DataNascita, 7,2)+'/'+mid(Soggetti.Da" & _
                    "taNascita, 5,2)+'/'+mid(Soggetti.DataNascita, 1,4)), '')) AS SCADENZA FROM (Sani" & _
                    "taria RIGHT OUTER JOIN Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) INNER JOI" & _
                    "N Razze ON Soggetti.IDRazza = Razze.ID WHERE Soggetti.IDTipo = 2 AND Soggetti.Ab" & _
                    "ilitato = True AND Sanitaria.VaccinazionePromemoria = False AND Sanitaria.Abilitato = True AND Soggetti.DataNas" & _
                    "cita < " & DataVac & " ORDER BY Sanitaria.Data")
        dgvVaccinazioni.Columns(0).Visible = False
        dgvVaccinazioni.Columns(1).Width = 103
        dgvVaccinazioni.Columns(2).Width = 104
        dgvVaccinazioni.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        ' There is no date cutoff here: every enabled record with Promemoria set is listed, and
        ' its due date is Sanitaria.Data plus Ripetizione days, so a Ripetizione of 30 puts it 30
        ' days after that date. Microchip and the description add two columns, which moves the due
        ' date to column 5 while the ID stays at 0. btnEliminaVarie_Click repeats this text.
        PopolaGrid(dgvVarie, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, Soggetti.Microchip AS MICROC" & _
                    "HIP, UCase(Sanitaria.Descrizione) AS DESCRIZIONE, DateAdd(""d"",Sanitaria.Ripetiz" & _
                    "ione, IIF(Sanitaria.Data > 0, (mid(Sanitaria.Data, 7,2)+'/'+mid(Sanitaria.Data," & _
                    " 5,2)+'/'+mid(Sanitaria.Data, 1,4)), '')) AS SCADENZA FROM (Sanitaria INNER JOIN" & _
                    " Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) INNER JOIN Razze ON Soggetti.ID" & _
                    "Razza = Razze.ID WHERE Soggetti.Abilitato = True AND Sanitaria.Abilitato = True " & _
                    "AND Sanitaria.Promemoria = True  ORDER BY Sanitaria.Data")
        ' Six columns here: the hidden ID, four fixed at 131, and the due date filling what
        ' remains.
        dgvVarie.Columns(0).Visible = False
        dgvVarie.Columns(1).Width = 131
        dgvVarie.Columns(2).Width = 131
        dgvVarie.Columns(3).Width = 131
        dgvVarie.Columns(4).Width = 131
        dgvVarie.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

    End Sub

    ''' <summary>
    ''' The grid uses FullRowSelect, so the double-clicked row is SelectedRows(0).
    ''' </summary>
    Private Sub dgvSverminazioni_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSverminazioni.CellDoubleClick
        ' A double-click on the column header arrives with RowIndex -1; leaving early avoids
        ' reading a data row for it.
        If e.RowIndex < 0 Then Exit Sub

        Dim SelSanitario As Integer = 0

        ' The hidden ID cell is converted to Integer on assignment. It is stored in SelectedID
        ' before the detail form is constructed and passed to OpenForm, so the value is already
        ' set when that form is created.
        SelSanitario = dgvSverminazioni.SelectedRows(0).Cells(0).Value
        SelectedID = SelSanitario
        OpenForm(New frmSanitariaDet, frmMDIHome, True)

    End Sub

    ''' <summary>
    ''' Same flow as the deworming grid: the row's Sanitaria ID goes into SelectedID and
    ''' frmSanitariaDet opens.
    ''' </summary>
    Private Sub dgvVaccinazioni_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvVaccinazioni.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Dim SelSanitario As Integer = 0

        SelSanitario = dgvVaccinazioni.SelectedRows(0).Cells(0).Value
        SelectedID = SelSanitario
        OpenForm(New frmSanitariaDet, frmMDIHome, True)

    End Sub

    ''' <summary>
    ''' The pairing grids carry an Accoppiamenti ID, so they open frmCucciolateDet instead of the
    ''' health-record form.
    ''' </summary>
    Private Sub dgvModA_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvModA.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Dim SelAccoppiamento As Integer = 0

        SelAccoppiamento = dgvModA.SelectedRows(0).Cells(0).Value
        SelectedID = SelAccoppiamento
        OpenForm(New frmCucciolateDet, frmMDIHome, True)

    End Sub

    ''' <summary>
    ''' Mirrors dgvModA_CellDoubleClick for the 90-day pairing list.
    ''' </summary>
    Private Sub dgvModB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvModB.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Dim SelAccoppiamento As Integer = 0

        SelAccoppiamento = dgvModB.SelectedRows(0).Cells(0).Value
        SelectedID = SelAccoppiamento
        OpenForm(New frmCucciolateDet, frmMDIHome, True)

    End Sub

    ''' <summary>
    ''' General reminders are Sanitaria rows as well, so they open frmSanitariaDet.
    ''' </summary>
    Private Sub dgvVarie_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvVarie.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Dim SelSanitario As Integer = 0

        SelSanitario = dgvVarie.SelectedRows(0).Cells(0).Value
        SelectedID = SelSanitario
        OpenForm(New frmSanitariaDet, frmMDIHome, True)

    End Sub

    ''' <summary>
    ''' Only administrators act; for anyone else the click does nothing. The row is loaded before
    ''' the question is asked, but nothing is written unless the answer is Yes, and No is the
    ''' default button. Item(1) is ModB because the SELECT lists ID and then ModB, so changing that
    ''' column list shifts the index. Setting ModB to True removes the pairing from the list,
    ''' because the grid query shows only rows where ModB is False.
    ''' </summary>
    Private Sub btnEliminaModB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaModB.Click

        If PermissionType = PermissionTypes.Amministratore Then

            Dim Sql As String = "SELECT ID, ModB FROM Accoppiamenti WHERE ID = {0}"

            ' Reads the selected row's hidden ID. For administrators, dgvModB_SelectionChanged
            ' keeps this button enabled only while at least one row is selected.
            Dim AccoppiamentoID As Integer = dgvModB.SelectedRows(0).Cells(0).Value
            Sql = String.Format(Sql, AccoppiamentoID)

            WorkingData = DataManagerFactory.GetDataManager(Sql)

            Dim answer As DialogResult
            answer = MessageBox.Show("Sei sicuro di voler disabilitare questo promemoria?", "Eliminazione Promemoria", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = Windows.Forms.DialogResult.No Then Exit Sub

            ' Rows(0) is the one row the ID query returned. Update writes the flag back before the
            ' grid is reloaded, so the reload no longer includes it.
            WorkingData.Table.Rows(0).Item(1) = True
            WorkingData.Update()

            ' Reruns the same query text used in frmHome_Load, then reapplies the same column
            ' layout.
            PopolaGrid(dgvModB, "SELECT Accoppiamenti.ID, Ucase(Soggetti.Nome) AS MADRE , UCase(Soggetti_1.Nome) AS PADRE, DateAdd(""d"",90, IIF(" & _
                         "Accoppiamenti.DataNascita > 0, (mid(Accoppiamenti.DataNascita, 7,2)+'/'+mid(Acco" & _
                         "ppiamenti.DataNascita, 5,2)+'/'+mid(Accoppiamenti.DataNascita, 1,4)), '')) AS SC" & _
                         "ADENZA FROM (Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina = Sogg" & _
                         "etti.ID) INNER JOIN Soggetti AS Soggetti_1 ON Accoppiamenti.IDMaschio = Soggetti" & _
                         "_1.ID WHERE Accoppiamenti.Abilitato = True AND Accoppiamenti.ModB = False AND Ac" & _
                         "coppiamenti.DataNascita > 0 AND Accoppiamenti.DataNascita < " & DataModB & " ORDER BY Accoppiamenti.DataNascita")
            dgvModB.Columns(0).Visible = False
            dgvModB.Columns(1).Width = 103
            dgvModB.Columns(2).Width = 104
            dgvModB.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End If

    End Sub

    ''' <summary>
    ''' Same sequence as btnEliminaModB_Click, applied to the ModA flag, which drops the pairing
    ''' from the 25-day list.
    ''' </summary>
    Private Sub btnEliminaModA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaModA.Click

        If PermissionType = PermissionTypes.Amministratore Then

            Dim Sql As String = "SELECT ID, ModA FROM Accoppiamenti WHERE ID = {0}"

            Dim AccoppiamentoID As Integer = dgvModA.SelectedRows(0).Cells(0).Value
            Sql = String.Format(Sql, AccoppiamentoID)

            WorkingData = DataManagerFactory.GetDataManager(Sql)

            Dim answer As DialogResult
            answer = MessageBox.Show("Sei sicuro di voler disabilitare questo promemoria?", "Eliminazione Promemoria", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = Windows.Forms.DialogResult.No Then Exit Sub

            ' Column 1 is ModA here, following the order of the SELECT above.
            WorkingData.Table.Rows(0).Item(1) = True
            WorkingData.Update()

            PopolaGrid(dgvModA, "SELECT Accoppiamenti.ID, Ucase(Soggetti.Nome) AS MADRE , UCase(Soggetti_1.Nome) AS PADRE, DateAdd(""d"",25, " & _
                        "IIF(Accoppiamenti.DataNascita > 0, (mid(Accoppiamenti.DataNascita, 7,2)+'/'+mid" & _
                        "(Accoppiamenti.DataNascita, 5,2)+'/'+mid(Accoppiamenti.DataNascita, 1,4)), '')) " & _
                        "AS SCADENZA FROM (Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina " & _
                        "= Soggetti.ID) INNER JOIN Soggetti AS Soggetti_1 ON Accoppiamenti.IDMaschio = So" & _
                        "ggetti_1.ID WHERE Accoppiamenti.Abilitato = True AND Accoppiamenti.ModA = False " & _
                        "AND Accoppiamenti.DataNascita > 0 AND Accoppiamenti.DataNascita < " & DataModA & " ORDER BY Accoppiamenti.DataNascita")
            dgvModA.Columns(0).Visible = False
            dgvModA.Columns(1).Width = 103
            dgvModA.Columns(2).Width = 104
            dgvModA.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End If

    End Sub

    ''' <summary>
    ''' Sets SverminazionePromemoria on the selected Sanitaria row, which takes the row out of the
    ''' deworming query's SverminazionePromemoria = False filter.
    ''' </summary>
    Private Sub btnEliminaSv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaSv.Click

        If PermissionType = PermissionTypes.Amministratore Then

            Dim Sql As String = "SELECT ID, SverminazionePromemoria FROM Sanitaria WHERE ID = {0}"

            Dim SanitariaID As Integer = dgvSverminazioni.SelectedRows(0).Cells(0).Value
            Sql = String.Format(Sql, SanitariaID)

            WorkingData = DataManagerFactory.GetDataManager(Sql)

            Dim answer As DialogResult
            answer = MessageBox.Show("Sei sicuro di voler disabilitare questo promemoria?", "Eliminazione Promemoria", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = Windows.Forms.DialogResult.No Then Exit Sub

            WorkingData.Table.Rows(0).Item(1) = True
            WorkingData.Update()

            ' Must match the deworming query in frmHome_Load, including the DataSv cutoff.
            PopolaGrid(dgvSverminazioni, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, DateAdd(""M"",1, " & _
                         "IIF(Soggetti.DataNascita > 0, (mid(Soggetti.DataNascita, 7,2)+'/'+mid(Soggetti.D" & _
                         "ataNascita, 5,2)+'/'+mid(Soggetti.DataNascita, 1,4)), '')) AS SCADENZA FROM (Sanitaria RIGHT OUTER JOIN Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) " & _
                         "INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID WHERE Soggetti.IDTipo = 2 AND So" & _
                         "ggetti.Abilitato = True AND Sanitaria.SverminazionePromemoria = False AND Sanitaria.Abilitato = True AND Soggett" & _
                         "i.DataNascita < " & DataSv & " ORDER BY Sanitaria.Data")
            dgvSverminazioni.Columns(0).Visible = False
            dgvSverminazioni.Columns(1).Width = 103
            dgvSverminazioni.Columns(2).Width = 104
            dgvSverminazioni.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End If

    End Sub

    ''' <summary>
    ''' Same sequence for VaccinazionePromemoria and the vaccination list.
    ''' </summary>
    Private Sub btnEliminaVac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaVac.Click

        If PermissionType = PermissionTypes.Amministratore Then

            Dim Sql As String = "SELECT ID, VaccinazionePromemoria FROM Sanitaria WHERE ID = {0}"

            Dim SanitariaID As Integer = dgvVaccinazioni.SelectedRows(0).Cells(0).Value
            Sql = String.Format(Sql, SanitariaID)

            WorkingData = DataManagerFactory.GetDataManager(Sql)

            Dim answer As DialogResult
            answer = MessageBox.Show("Sei sicuro di voler disabilitare questo promemoria?", "Eliminazione Promemoria", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = Windows.Forms.DialogResult.No Then Exit Sub

            WorkingData.Table.Rows(0).Item(1) = True
            WorkingData.Update()

            ' Must match the vaccination query in frmHome_Load, including the DataVac cutoff.
            PopolaGrid(dgvVaccinazioni, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, DateAdd(""d"",45, I" & _
                         "IF(Soggetti.DataNascita > 0, (mid(Soggetti.DataNascita, 7,2)+'/'+mid(Soggetti.Da" & _
                         "taNascita, 5,2)+'/'+mid(Soggetti.DataNascita, 1,4)), '')) AS SCADENZA FROM (Sani" & _
                         "taria RIGHT OUTER JOIN Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) INNER JOI" & _
                         "N Razze ON Soggetti.IDRazza = Razze.ID WHERE Soggetti.IDTipo = 2 AND Soggetti.Ab" & _
                         "ilitato = True AND Sanitaria.VaccinazionePromemoria = False AND Sanitaria.Abilitato = True AND Soggetti.DataNas" & _
                         "cita < " & DataVac & " ORDER BY Sanitaria.Data")
            dgvVaccinazioni.Columns(0).Visible = False
            dgvVaccinazioni.Columns(1).Width = 103
            dgvVaccinazioni.Columns(2).Width = 104
            dgvVaccinazioni.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End If

    End Sub

    ''' <summary>
    ''' Works in the opposite sense from the other delete buttons. The general list shows rows where
    ''' Promemoria is True, so this writes False to Promemoria (column 1) and 0 to Ripetizione
    ''' (column 2), following the three-column SELECT order.
    ''' </summary>
    Private Sub btnEliminaVarie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaVarie.Click

        If PermissionType = PermissionTypes.Amministratore Then

            Dim Sql As String = "SELECT ID, Promemoria, Ripetizione FROM Sanitaria WHERE ID = {0}"

            Dim SanitariaID As Integer = dgvVarie.SelectedRows(0).Cells(0).Value
            Sql = String.Format(Sql, SanitariaID)

            WorkingData = DataManagerFactory.GetDataManager(Sql)

            Dim answer As DialogResult
            answer = MessageBox.Show("Sei sicuro di voler disabilitare questo promemoria?", "Eliminazione Promemoria", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = Windows.Forms.DialogResult.No Then Exit Sub

            WorkingData.Table.Rows(0).Item(1) = False
            WorkingData.Table.Rows(0).Item(2) = 0
            WorkingData.Update()

            PopolaGrid(dgvVarie, "SELECT Sanitaria.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.Nome) AS NOME, Soggetti.Microchip AS MICROC" & _
                        "HIP, UCase(Sanitaria.Descrizione) AS DESCRIZIONE, DateAdd(""d"",Sanitaria.Ripetiz" & _
                        "ione, IIF(Sanitaria.Data > 0, (mid(Sanitaria.Data, 7,2)+'/'+mid(Sanitaria.Data," & _
                        " 5,2)+'/'+mid(Sanitaria.Data, 1,4)), '')) AS SCADENZA FROM (Sanitaria INNER JOIN" & _
                        " Soggetti ON Sanitaria.IDSoggetti = Soggetti.ID) INNER JOIN Razze ON Soggetti.ID" & _
                        "Razza = Razze.ID WHERE Soggetti.Abilitato = True AND Sanitaria.Abilitato = True " & _
                        "AND Sanitaria.Promemoria = True  ORDER BY Sanitaria.Data")

            ' Same six-column layout as in frmHome_Load, with the due date in column 5.
            dgvVarie.Columns(0).Visible = False
            dgvVarie.Columns(1).Width = 131
            dgvVarie.Columns(2).Width = 131
            dgvVarie.Columns(3).Width = 131
            dgvVarie.Columns(4).Width = 131
            dgvVarie.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End If

    End Sub

    ''' <summary>
    ''' For administrators, keeps the delete button's enabled state in step with the selection; for
    ''' other users this handler never touches the button. Any exception while reading the selection
    ''' leaves the button disabled.
    ''' </summary>
    Private Sub dgvModA_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvModA.SelectionChanged

        If PermissionType = PermissionTypes.Amministratore Then
            Try
                btnEliminaModA.Enabled = dgvModA.SelectedRows.Count > 0
            Catch ex As Exception
                btnEliminaModA.Enabled = False
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same rule for dgvModB and btnEliminaModB.
    ''' </summary>
    Private Sub dgvModB_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvModB.SelectionChanged

        If PermissionType = PermissionTypes.Amministratore Then
            Try
                btnEliminaModB.Enabled = dgvModB.SelectedRows.Count > 0
            Catch ex As Exception
                btnEliminaModB.Enabled = False
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the deworming grid and btnEliminaSv.
    ''' </summary>
    Private Sub dgvSverminazioni_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvSverminazioni.SelectionChanged

        If PermissionType = PermissionTypes.Amministratore Then
            Try
                btnEliminaSv.Enabled = dgvSverminazioni.SelectedRows.Count > 0
            Catch ex As Exception
                btnEliminaSv.Enabled = False
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the vaccination grid and btnEliminaVac.
    ''' </summary>
    Private Sub dgvVaccinazioni_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvVaccinazioni.SelectionChanged

        If PermissionType = PermissionTypes.Amministratore Then
            Try
                btnEliminaVac.Enabled = dgvVaccinazioni.SelectedRows.Count > 0
            Catch ex As Exception
                btnEliminaVac.Enabled = False
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the general reminder grid and btnEliminaVarie.
    ''' </summary>
    Private Sub dgvVarie_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvVarie.SelectionChanged

        If PermissionType = PermissionTypes.Amministratore Then
            Try
                btnEliminaVarie.Enabled = dgvVarie.SelectedRows.Count > 0
            Catch ex As Exception
                btnEliminaVarie.Enabled = False
            End Try
        End If

    End Sub

End Class
