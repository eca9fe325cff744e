' Adds a new Soggetti row linked to one Accoppiamenti record. Load takes the record ID from the
' shared SelectedID, reads the female's name and breed, the male's name and the configured birth
' date to build the title, then opens an empty Soggetti data set that the save handler inserts
' into. Save and cancel both restore SelectedID and SelectedID2 before reopening the list form, so
' Load must have run first.
Imports DataManager
Public Class frmAccoppiamentiCuccioliAdd

    Private Sub frmAccoppiamentiCuccioliAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Users who are not administrators can still open the form, but they cannot save.
        If PermissionType <> PermissionTypes.Amministratore Then
            btnSalva.Enabled = False
        End If

        Dim SQLString, Femmina, Maschio As String
        Femmina = ""
        Maschio = ""
        Dim DataNascita As String = ""
        ' The shared IDs are copied and reset to 0. Cancel and save copy them back, so the list
        ' form reopens on the same record.
        localID = SelectedID
        SelectedID = 0
        localID2 = SelectedID2
        SelectedID2 = 0


        SQLString = "SELECT Soggetti.ID, UCase(Soggetti.Nome) as NomeFemmina, Soggetti.IDRazza FROM Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDFemmina = Soggetti.ID WHERE Accoppiamenti.ID = " & localID

        WorkingData = DataManagerFactory.GetDataManager(SQLString)

        ' The record must exist and must join to a female, because Rows(0) raises an error on an
        ' empty result. The female's breed becomes the new row's breed.
        Femmina = WorkingData.Table.Rows(0).Item(1)
        IDRazza = WorkingData.Table.Rows(0).Item(2)

        SQLString = "SELECT Soggetti.ID, UCase(Soggetti.Nome) as NomeMaschio FROM Accoppiamenti INNER JOIN Soggetti ON Accoppiamenti.IDMaschio = Soggetti.ID WHERE Accoppiamenti.ID = " & localID

        WorkingData = DataManagerFactory.GetDataManager(SQLString)

        Maschio = WorkingData.Table.Rows(0).Item(1)

        ' The birth-date column or expression is read from ConfigData rather than being fixed in
        ' the query.
        SQLString = "SELECT ID, " & ConfigData("DataNascita") & " FROM Accoppiamenti WHERE ID = " & localID

        WorkingData = DataManagerFactory.GetDataManager(SQLString)

        DataNascita = WorkingData.Table.Rows(0).Item(1)
        lblTitNome.Text = Femmina & " x " & Maschio
        ' The date is appended only when it is non-empty, which gives a title like "NAME1 x NAME2
        ' - date".
        If DataNascita <> "" Then
            lblTitNome.Text = Femmina & " x " & Maschio & " - " & DataNascita
        End If

        PopolaComboStatica(cbSesso, {"", "F", "M"})
        PopolaComboStatica(cbIscritto, {"", "ROI", "RSR", "NON ISCRITTO"})

        ' The column order here must match the positional arguments of Insert in btnSalva_Click.
        SQLString = "SELECT ID, " _
        & "IDRazza, " _
        & "IDAccoppiamento, " _
        & "Nome, " _
        & "Sesso, " _
        & "Colore, " _
        & "DataNascita, " _
        & "DataMorte, " _
        & "DataAcquisto, " _
        & "DataCessione, " _
        & "TipoIscrizione, " _
        & "NumIscrizione, " _
        & "Tatuaggio, " _
        & "Microchip, " _
        & "IDAllevatore, " _
        & "IDProprietario, " _
        & "InAllevamento, " _
        & "Nota, " _
        & "Abilitato, " _
        & "IDTipo, " _
        & "IDStato " _
        & "FROM Soggetti WHERE ID = 0"

        ' WHERE ID = 0 loads an empty table with this schema, and it stays in WorkingData for the
        ' later insert.
        WorkingData = DataManagerFactory.GetDataManager(SQLString)
        tbNascita.Text = DataNascita
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        SelectedID = localID
        SelectedID2 = localID2
        OpenForm(New frmAccoppiamentiCuccioli, frmMDIHome, True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalva.Click

        Dim strErrore As String = ""
        If tbNome.Text = "" Then
            strErrore = "Il campo <NOME> deve essere compilato"
        End If
        ' Dates are optional and are checked only when filled in. Messages accumulate with line
        ' breaks, so every error shows in one box.
        If tbNascita.Text <> "" And Not IsDate(tbNascita.Text) Then
            strErrore = strErrore & vbCrLf & "Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)"
        End If
        If tbMorte.Text <> "" And Not IsDate(tbMorte.Text) Then
            strErrore = strErrore & vbCrLf & "Il campo <DATA MORTE> deve essere una data (gg/mm/aaaa)"
        End If

        If strErrore <> "" Then
            MessageBox.Show(strErrore, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' ID 0 lets the store assign the key. The row links to the pairing through localID, puts
        ' "0" in the acquisition, cession, breeder and owner fields, and sets the type and state
        ' IDs to 1.
        WorkingData.Insert(0, _
        IDRazza, _
        localID, _
        tbNome.Text, _
        cbSesso.Text, _
        tbColore.Text, _
        SetData(tbNascita.Text), _
        SetData(tbMorte.Text), _
        "0", _
        "0", _
        cbIscritto.Text, _
        tbIscrittoN.Text, _
        tbTatuaggio.Text, _
        tbMicrochip.Text, _
        "0", _
        "0", _
        True, _
        tbNote.Text, _
        True, _
        1, _
        1)
        ' The new row is written only here.
        WorkingData.Update()
        SelectedID = localID
        SelectedID2 = localID2
        OpenForm(New frmAccoppiamentiCuccioli, frmMDIHome, True)
    End Sub

#Region "Declarations"

    Dim localID As Integer = 0
    Dim localID2 As Integer = 0
    ''' <summary>
    ''' This holds the female's breed, which Load sets and save reuses.
    ''' </summary>
    Dim IDRazza As Short = 0

#End Region

#Region "Properties"

    Private WithEvents WorkingData As IDataManager

#End Region

End Class
