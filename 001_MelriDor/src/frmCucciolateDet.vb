' Loads the mating whose ID is read from Shc.SelectedID and shows its parents and enabled puppies.
' It first reads the mating row to get the female and male IDs, then fills the father and mother
' link texts from Soggetti. It then lists the puppies with their owner details as stacked labels
' in Panel1.
Imports DataManager
Partial Public Class frmCucciolateDet
    Inherits frmModello

    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' Mating ID read at load; the mating query and the puppy query both use it.
    ''' </summary>
    Dim localID As Integer = 0
    Dim LocalSQL As String = ""

    Private Sub frmCucciolateDet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'PRENDO L'ID DELL'ACCOPPIAMENTO APERTO
        localID = Shc.SelectedID
        ' SelectedID is set back to 0 right after it is read, so it does not keep holding this
        ' mating's ID.
        Shc.SelectedID = 0

        'CERCO LE INFORMAZIONI PER LA TABELLA SOPRA
        LocalSQL = "SELECT ID, IDFemmina, IDMaschio FROM Accoppiamenti WHERE ID = {0}"
        LocalSQL = String.Format(LocalSQL, localID)
        ' WorkingData is replaced by every query below, so each read uses only the latest result.
        WorkingData = DataManagerFactory.GetDataManager(LocalSQL)

        ' Item(1) and Item(2) follow the SELECT column order: IDFemmina and IDMaschio.
        Dim idFemmina As Integer = WorkingData.Table.Rows(0).Item(1)
        Dim idMaschio As Integer = WorkingData.Table.Rows(0).Item(2)

        LocalSQL = "SELECT ID, Nome, Microchip, TipoIscrizione, NumIscrizione FROM Soggetti WHERE ID = {0}"
        LocalSQL = String.Format(LocalSQL, idMaschio)
        WorkingData = DataManagerFactory.GetDataManager(LocalSQL)
        ' The indexes follow the SELECT order: Nome, Microchip, TipoIscrizione and NumIscrizione.
        ' ID at index 0 is not shown.
        lnkPadre.Text = WorkingData.Table.Rows(0).Item(1) & " - MICROCHIP: " & WorkingData.Table.Rows(0).Item(2) & " - " & WorkingData.Table.Rows(0).Item(3) & ": " & WorkingData.Table.Rows(0).Item(4)

        LocalSQL = "SELECT ID, Nome, Microchip, TipoIscrizione, NumIscrizione FROM Soggetti WHERE ID = {0}"
        LocalSQL = String.Format(LocalSQL, idFemmina)
        WorkingData = DataManagerFactory.GetDataManager(LocalSQL)
        lnkMadre.Text = WorkingData.Table.Rows(0).Item(1) & " - MICROCHIP: " & WorkingData.Table.Rows(0).Item(2) & " - " & WorkingData.Table.Rows(0).Item(3) & ": " & WorkingData.Table.Rows(0).Item(4)

        'CERCO LE INFORMAZIONI PER LA TABELLA SOTTO
        LocalSQL = "SELECT Soggetti.ID, Soggetti.NOME, Soggetti.SESSO, Soggetti.DataNascita, Soggetti.MICROCHIP, (Proprietari.Cognome+' '+Proprietari.Nome) as PROPRIETARIO, Proprietari.CodFisc, Proprietari.Indirizzo, Proprietari.Citta, Province.Descrizione FROM (Soggetti LEFT OUTER JOIN Proprietari ON Soggetti.IDProprietario = Proprietari.ID)LEFT JOIN Province ON Proprietari.Provincia = Province.ID "
        ' Keeps only enabled subjects whose IDAccoppiamento equals this mating's ID, sorted by
        ' name.
        LocalSQL = LocalSQL + " WHERE Soggetti.Abilitato = True AND Soggetti.IDAccoppiamento = " & localID & " ORDER BY Soggetti.Nome"
        WorkingData = DataManagerFactory.GetDataManager(LocalSQL)

        Dim cont As Short
        Dim Y As Short
        If Not WorkingData.IsEmpty Then
            cont = 0
            Y = 0
            ' One label per record; cont is both the row index and the suffix of the label name.
            While cont <> WorkingData.RecordCount
                Dim newEtichetta As New System.Windows.Forms.Label
                newEtichetta.Name = "Label" & cont
                newEtichetta.AutoSize = True
                ' Three text lines: name, sex, birth date via GetData and microchip; then owner
                ' and CF; then address, city and province.
                newEtichetta.Text = WorkingData.Table.Rows(cont).Item(1) & " - " & WorkingData.Table.Rows(cont).Item(2) & " - Nato: " & GetData(WorkingData.Table.Rows(cont).Item(3)) & " - Microchip: " & WorkingData.Table.Rows(cont).Item(4) & vbCrLf & _
                              "  ---> " & WorkingData.Table.Rows(cont).Item(5) & " - CF: " & WorkingData.Table.Rows(cont).Item(6) & vbCrLf & _
                              "       " & WorkingData.Table.Rows(cont).Item(7) & " - " & WorkingData.Table.Rows(cont).Item(8) & " (" & WorkingData.Table.Rows(cont).Item(9) & ")"
                Dim nomeFont As String = "Palatino Linotype"
                Dim dimFont As Short = 9

                newEtichetta.Location = New System.Drawing.Point(10, Y)
                newEtichetta.ForeColor = Color.FromArgb(71, 71, 60)
                newEtichetta.Font = New System.Drawing.Font(nomeFont, dimFont, FontStyle.Bold)
                newEtichetta.BackColor = Color.FromArgb(255, 240, 210)

                Panel1.Controls.Add(newEtichetta)

                ' Each label sits 65 pixels below the previous one, so the third label is at Y =
                ' 130.
                Y = Y + 65
                cont = cont + 1
            End While
        Else
            ' With no puppies, a single placeholder label is placed at (42, 247).
            Dim contVuoto As Short = 0
            Dim p As Short = 247
            Dim newEtichetta As New System.Windows.Forms.Label
            newEtichetta.Name = "Label" & contVuoto
            newEtichetta.AutoSize = True
            newEtichetta.Text = "Non ci sono cuccioli inseriti."
            newEtichetta.Location = New System.Drawing.Point(42, p)
            Panel1.Controls.Add(newEtichetta)
        End If

    End Sub
End Class
