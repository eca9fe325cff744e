' Provides a form for entering a new breeding subject into the Soggetti table. On load it leaves
' saving to administrators only, opens a data manager over the Soggetti columns and fills the
' breed, sex and registration combos. Saving checks required fields and dates, then rejects a
' microchip already used by an enabled subject. Otherwise it inserts and persists one row and
' returns to frmRiproduttori. Cancel returns there without saving.
Imports DataManager

Public Class frmRiproduttoriAdd

    Inherits frmModello

    Dim localID As Int32 = 0

    ''' <summary>
    ''' Created in Load and reused by the save handler, so saving relies on Load having run first.
    ''' </summary>
    Private WithEvents WorkingData As IDataManager
    Private Sub frmRiproduttoriAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Non-administrators can still fill in the form, but the save button stays disabled.
        If (Shc.PermissionType <> Shc.PermissionTypes.Amministratore) Then
            btnSalva.Enabled = False

        End If

        Dim SQL As String = "SELECT ID, IDRazza, Nome, Sesso, Colore, Taglia, DataNascita, DataMorte, DataAcquisto, DataCessione, TipoIscrizione, NumIscrizione, Tatuaggio, Microchip, InAllevamento, Nota, Abilitato, IDTipo, IDStato FROM Soggetti WHERE ID = 0"

        SQL = String.Format(SQL, Me.localID)

        WorkingData = DataManagerFactory.GetDataManager(SQL)

        Shc.PopolaCombo(cbRazza, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Razze WHERE Abilitato = true ORDER BY Descrizione", True)

        Shc.PopolaComboStatica(cbSesso, {"", "F", "M"})

        Shc.PopolaComboStatica(cbIscritto, {"", "ROI", "RSR", "NON ISCRITTO"})

    End Sub


    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click

        Dim msg As String = ""
        Dim ChkSN As String = ""
        Dim ChkSC As String = "SELECT Count(*) as CONTA FROM Soggetti WHERE Microchip = '{0}' AND Abilitato = True"
        Dim conta As Int16

        conta = 0
        ' All errors are gathered into one message, each on its own CRLF line, and shown together
        ' before the save is abandoned.
        If (tbNome.Text = "") Then
            msg = "Il campo <NOME> deve essere compilato"
        End If
        If (cbRazza.SelectedValue < 1) Then
            msg &= Chr(13) & Chr(10) & "Il campo <RAZZA> deve essere compilato"
        End If
        ' An empty date is accepted, and a non-empty one must pass IsDate.
        If (tbNascita.Text <> "" And Not IsDate(tbNascita.Text)) Then
            msg &= Chr(13) & Chr(10) & "Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)"
        End If
        If (tbMorte.Text <> "" And Not IsDate(tbMorte.Text)) Then
            msg &= Chr(13) & Chr(10) & "Il campo <DATA MORTE> deve essere una data (gg/mm/aaaa)"
        End If
        If (tbAcquistato.Text <> "" And Not IsDate(tbAcquistato.Text)) Then
            msg &= Chr(13) & Chr(10) & "Il campo <DATA ACQUISTO> deve essere una data (gg/mm/aaaa)"
        End If
        If (tbCeduto.Text <> "" And Not IsDate(tbCeduto.Text)) Then
            msg &= Chr(13) & Chr(10) & "Il campo <DATA CESSIONE> deve essere una data (gg/mm/aaaa)"
        End If
        If (msg <> "") Then
            MessageBox.Show(msg, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ChkSN = tbMicrochip.Text
        ' With an empty microchip the count query still runs, using this placeholder as the value
        ' to match.
        If ChkSN = "" Then
            ChkSN = "abcdefgh"
        End If
        ' Doubling single quotes keeps the microchip text inside the SQL string literal.
        ChkSC = String.Format(ChkSC, ChkSN.Replace("'", "''"))


        Dim mdm As IDataManager = DataManagerFactory.GetDataManager(ChkSC)
        ' The count query returns one row, and its first cell holds the number of matches.
        conta = CShort(mdm.Table.Rows(0).Item(0))
        If conta > 0 Then
            MessageBox.Show("ATTENZIONE: il proprietario che si vuole inserire è già presente", "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        ' Arguments follow the column order of the Load query, starting with ID 0. InAllevamento
        ' and Abilitato are both True, and IDTipo and IDStato are 2 and 1.
        WorkingData.Insert(0, cbRazza.SelectedValue, tbNome.Text, cbSesso.Text, tbColore.Text, tbTaglia.Text, Shc.SetData(tbNascita.Text), Shc.SetData(tbMorte.Text), Shc.SetData(tbAcquistato.Text), Shc.SetData(tbCeduto.Text), cbIscritto.Text, tbIscrittoN.Text, tbTatuaggio.Text, tbMicrochip.Text, True, tbNote.Text, True, 2, 1)

        ' Insert only stages the row, and Update writes it to the database.
        WorkingData.Update()

        Shc.OpenForm(New frmRiproduttori, MelriDor.frmMDIHome, True)

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        Shc.OpenForm(New frmRiproduttori, MelriDor.frmMDIHome, True)

    End Sub


End Class
