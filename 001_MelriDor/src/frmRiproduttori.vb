''' <summary>
''' Lists enabled subjects of type 2 in a grid, with filters for breed, name, sex, microchip and
''' breeding status. On load the combos are filled and the grid shows only subjects in breeding,
''' which matches the preselected breeding filter. The search button rebuilds the query from
''' whichever filters are set. Double-clicking a row passes its ID through Shc.SelectedID to a
''' detail form, and Add opens a creation form that only administrators can use.
''' </summary>
Public Class frmRiproduttori

    Private Sub frmRiproduttori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnAggiungi.Enabled = False
        End If
        Shc.PopolaCombo(cbRazza, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Razze WHERE Abilitato = true ORDER BY Descrizione", True)
        Shc.PopolaComboStatica(cbSesso, {"", "F", "M"})
        Shc.ComboSelection(cbSesso, "q")
        Shc.PopolaComboStatica(cbAllevamento, {"", "IN ALLEVAMENTO", "NON IN ALLEVAMENTO"})
        Shc.ComboSelectionStatica(cbAllevamento, "IN ALLEVAMENTO")
        ' DATANASCITA is rebuilt from year-month-day digit positions into day/month/year, for
        ' example 20190315 becomes 15/03/2019, and a value not above 0 shows as empty.
        Shc.PopolaGrid(dgvRicerca, "SELECT Soggetti.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.NOME) AS NOME, UCase(Soggetti.SESSO) AS SESSO, IIF(Soggetti.DATANASCITA > 0, (mid(Soggetti.DATANASCITA, 7,2)+'/'+mid(Soggetti.DATANASCITA, 5,2)+'/'+mid(Soggetti.DATANASCITA, 1,4)), '') AS DATANASCITA, MICROCHIP FROM Stati INNER JOIN (Tipi INNER JOIN (Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza) ON Tipi.ID = Soggetti.IDTipo) ON Stati.ID = Soggetti.IDStato WHERE (((Soggetti.Abilitato)=True) AND ((Soggetti.IDTipo)=2) AND ((Soggetti.InAllevamento)=True));")
        ' Column indexes follow the SELECT order: the ID in column 0 stays hidden but is still
        ' read on double-click.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 171
        dgvRicerca.Columns(2).Width = 191
        dgvRicerca.Columns(3).Width = 51
        dgvRicerca.Columns(4).Width = 111
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(4).HeaderText = "DATA NASCITA"
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        ' Each filter appends its own fragment starting with " AND ", so they join onto the fixed
        ' WHERE conditions in any combination.
        Dim where As String = ""
        ' A breed value of 0 adds no breed filter.
        If cbRazza.SelectedValue <> 0 Then
            where = where & " AND Soggetti.IDRazza = " & cbRazza.SelectedValue
        End If
        If tbNome.Text <> "" Then
            where &= " AND Soggetti.Nome LIKE '%" & tbNome.Text.Replace("'", "''") & "%'"
        End If
        If cbSesso.Text <> "" Then
            where &= " AND Soggetti.Sesso = '" & cbSesso.Text.Replace("'", "''") & "'"
        End If
        If tbMicrochip.Text <> "" Then
            where &= " AND Soggetti.Microchip LIKE '%" & tbMicrochip.Text.Replace("'", "''") & "%'"
        End If
        Select Case cbAllevamento.Text
            ' An empty choice leaves the breeding status unfiltered.
            Case ""
                where = where
            Case "IN ALLEVAMENTO"
                where &= " AND Soggetti.InAllevamento = True"
            Case "NON IN ALLEVAMENTO"
                where &= " AND Soggetti.InAllevamento = False"
        End Select
        ' The grid layout is reapplied after this fill, the same as on load.
        Shc.PopolaGrid(dgvRicerca, "SELECT Soggetti.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.NOME) AS NOME, UCase(Soggetti.SESSO) AS SESSO, IIF(Soggetti.DATANASCITA > 0, (mid(Soggetti.DATANASCITA, 7,2)+'/'+mid(Soggetti.DATANASCITA, 5,2)+'/'+mid(Soggetti.DATANASCITA, 1,4)), '') AS DATANASCITA, MICROCHIP FROM Stati INNER JOIN (Tipi INNER JOIN (Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza) ON Tipi.ID = Soggetti.IDTipo) ON Stati.ID = Soggetti.IDStato WHERE Soggetti.Abilitato=True AND Soggetti.IDTipo=2" & where)
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 171
        dgvRicerca.Columns(2).Width = 191
        dgvRicerca.Columns(3).Width = 51
        dgvRicerca.Columns(4).Width = 111
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(4).HeaderText = "DATA NASCITA"
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        ' The shared SelectedID is reset to 0 here, whereas a double-click stores the row's ID
        ' before a form opens.
        Shc.SelectedID = 0
        Shc.OpenForm(New frmRiproduttoriAdd, frmMDIHome, True)
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' A header click has a RowIndex below 0, so it is ignored, as is a click when no row is
        ' selected.
        If e.RowIndex < 0 Or dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        Shc.SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

End Class
