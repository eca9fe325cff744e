''' <summary>
''' Lists matings and lets the user search them, open one, add one, or open the litter form for the
''' selected row. On load the grid shows only rows from the last 180 days, matched through the
''' female. A search rebuilds the query from the filters and matches through the male when the sex
''' box reads "M". Every handler that opens a form first sets Shc.SelectedID: 0 for adding, or the
''' hidden ID from column 0 of the selected row.
''' </summary>
Public Class frmAccoppiamenti
    ''' <summary>
    ''' The cutoff is built once, when the form is created, as a yyyyMMdd number, so numeric order
    ''' matches date order. It stays fixed while the form is open.
    ''' </summary>
    Dim Giorno As String = " AND Accoppiamenti.DataAccoppiamentoI > " & Format(DateAdd("d", -180, Today), "yyyyMMdd")

    Private Sub frmAccoppiamenti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the Amministratore permission type keeps the add button enabled.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            Me.btnAggiungi.Enabled = False
        End If
        Shc.PopolaCombo(Me.cbRazza, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Razze WHERE Abilitato = true ORDER BY Descrizione", True)
        Shc.PopolaComboStatica(Me.cbSesso, "", "F", "M")
        Shc.ComboSelection(Me.cbSesso, "q")
        ' The Mid calls rearrange the stored yyyyMMdd value into dd/MM/yyyy, and a value of 0
        ' shows as empty. Unlike a search, this first load always applies the Giorno cutoff.
        Shc.PopolaGrid(Me.dgvRicerca, "SELECT Accoppiamenti.ID, UCase(Soggetti.Nome) AS NOME, UCase(Razze.Descrizione) AS RAZZA, Soggetti.Microchip AS MICROCHIP, IIF(Accoppiamenti.DataAccoppiamentoI > 0, (mid(Accoppiamenti.DataAccoppiamentoI, 7,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 5,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 1,4)), '') AS DATA, UCase(Accoppiamenti.ESITO) AS ESITO FROM Accoppiamenti INNER JOIN (Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza) ON Accoppiamenti.IDFemmina = Soggetti.ID WHERE Accoppiamenti.Abilitato=True AND Soggetti.Abilitato=True AND Razze.Abilitato=True" & Giorno & " ORDER BY Accoppiamenti.DataAccoppiamentoI DESC")
        ' The column setup is repeated after every refill of the grid. Column 0 holds the ID that
        ' the other handlers read, so it stays hidden.
        Me.dgvRicerca.Columns(0).Visible() = False
        Me.dgvRicerca.Columns(1).Width = 160
        Me.dgvRicerca.Columns(2).Width = 160
        Me.dgvRicerca.Columns(3).Width = 125
        Me.dgvRicerca.Columns(4).Width = 110
        Me.dgvRicerca.Columns(5).AutoSizeMode() = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        Dim q As String = ""
        ' A razza value of 0 means no breed filter.
        If Me.cbRazza.SelectedValue <> 0 Then
            q &= " AND Razze.ID = " & Me.cbRazza.SelectedValue
        End If
        If Me.tbNome.Text <> "" Then
            ' Single quotes are doubled so a name containing an apostrophe stays inside the SQL
            ' literal. The same is done for the microchip below.
            q &= " AND Soggetti.Nome LIKE '%" & Replace(Me.tbNome.Text, "'", "''") & "%'"
        End If
        If Me.cbSesso.SelectedValue <> "" Then
            q &= " AND Soggetti.Sesso = '" & Me.cbSesso.SelectedValue & "'"
        End If
        If Me.tbMicrochip.Text <> "" Then
            q &= " AND Soggetti.Microchip LIKE '%" & Replace(Me.tbMicrochip.Text, "'", "''") & "%'"
        End If
        ' Here the 180-day cutoff applies only when the box is checked, unlike on load.
        If Me.chkGiorno.Checked() Then
            q &= Giorno
        End If
        ' The sex choice also picks the join column: "M" joins on IDMaschio, and anything else,
        ' including empty, joins on IDFemmina.
        If Me.cbSesso.Text = "M" Then
            Shc.PopolaGrid(Me.dgvRicerca, "SELECT Accoppiamenti.ID, UCase(Soggetti.Nome) AS NOME, UCase(Razze.Descrizione) AS RAZZA, Soggetti.Microchip AS MICROCHIP, IIF(Accoppiamenti.DataAccoppiamentoI > 0, (mid(Accoppiamenti.DataAccoppiamentoI, 7,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 5,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 1,4)), '') AS DATA, UCase(Accoppiamenti.ESITO) AS ESITO FROM Accoppiamenti INNER JOIN (Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza) ON Accoppiamenti.IDMaschio = Soggetti.ID WHERE (((Accoppiamenti.Abilitato)=True) AND ((Soggetti.Abilitato)=True) AND ((Razze.Abilitato)=True)) " & q & " ORDER BY Accoppiamenti.DataAccoppiamentoI DESC")
        Else
            Shc.PopolaGrid(Me.dgvRicerca, "SELECT Accoppiamenti.ID, UCase(Soggetti.Nome) AS NOME, UCase(Razze.Descrizione) AS RAZZA, Soggetti.Microchip AS MICROCHIP, IIF(Accoppiamenti.DataAccoppiamentoI > 0, (mid(Accoppiamenti.DataAccoppiamentoI, 7,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 5,2)+'/'+mid(Accoppiamenti.DataAccoppiamentoI, 1,4)), '') AS DATA, UCase(Accoppiamenti.ESITO) AS ESITO FROM Accoppiamenti INNER JOIN (Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza) ON Accoppiamenti.IDFemmina = Soggetti.ID WHERE (((Accoppiamenti.Abilitato)=True) AND ((Soggetti.Abilitato)=True) AND ((Razze.Abilitato)=True)) " & q & " ORDER BY Accoppiamenti.DataAccoppiamentoI DESC")
        End If
        Me.dgvRicerca.Columns(0).Visible() = False
        Me.dgvRicerca.Columns(1).Width = 160
        Me.dgvRicerca.Columns(2).Width = 160
        Me.dgvRicerca.Columns(3).Width = 125
        Me.dgvRicerca.Columns(4).Width = 110
        Me.dgvRicerca.Columns(5).AutoSizeMode() = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Shc.SelectedID = 0
        Call Shc.OpenForm(New frmAccoppiamentiAdd, My.Forms.frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' Clicks on the header row (row index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Shc.SelectedID = CInt(Me.dgvRicerca.SelectedRows(0).Cells(0).Value)
        Call Shc.OpenForm(New frmAccoppiamentiDet, My.Forms.frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRicerca.SelectionChanged
        Try
            ' Any exception while reading the selection leaves the report button disabled.
            Me.btnReport.Enabled = Me.dgvRicerca.SelectedRows.Count > 0
        Catch ex As Exception
            Me.btnReport.Enabled = False
        End Try
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim mySelection As Integer = 0
        ' The report form receives the mating ID from the hidden column 0.
        mySelection = CInt(Me.dgvRicerca.SelectedRows.Item(0).Cells(0).Value)
        Shc.SelectedID = mySelection
        Call Shc.OpenForm(New frmCucciolateDet, My.Forms.frmMDIHome, True)
    End Sub
End Class
