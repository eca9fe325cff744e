''' <summary>
''' Lists the enabled animals with IDTipo 1 and opens the detail screen of the row double-clicked,
''' handing its ID over through Shc.SelectedID.
''' </summary>
Public Class frmCuccioli

    Private Sub frmCuccioli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enabled puppies (IDTipo 1); puppies are added to a litter, so there is no add button here.
        Shc.PopolaGrid(dgvRicerca, "SELECT Soggetti.ID, UCase(Razze.Descrizione) AS RAZZA, UCase(Soggetti.NOME) AS NOME, UCase(Soggetti.SESSO) AS SESSO, " & Shc.ConfigData("DATANASCITA") & ", MICROCHIP FROM Razze INNER JOIN Soggetti ON Razze.ID = Soggetti.IDRazza WHERE Soggetti.Abilitato = True AND Soggetti.IDTipo = 1")
        ' Column 0 is the hidden ID that the double-click reads. Column 4 is the birth-date
        ' expression from Shc.ConfigData, which gets a readable header.
        dgvRicerca.Columns(0).Visible = False
        dgvRicerca.Columns(1).Width = 171
        dgvRicerca.Columns(2).Width = 191
        dgvRicerca.Columns(3).Width = 51
        dgvRicerca.Columns(4).Width = 111
        dgvRicerca.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        dgvRicerca.Columns(4).HeaderText = "DATA NASCITA"
    End Sub

    Private Sub dgvRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRicerca.CellDoubleClick
        ' A double-click on the header row (RowIndex -1), or with no row selected, is ignored.
        If e.RowIndex < 0 Or dgvRicerca.SelectedRows.Count = 0 Then Exit Sub
        Shc.SelectedID = CInt(dgvRicerca.SelectedRows(0).Cells(0).Value)
        Shc.OpenForm(New frmCuccioliDet, frmMDIHome, True)
    End Sub

End Class
