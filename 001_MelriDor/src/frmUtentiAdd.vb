''' <summary>
''' Collects a new user's details, validates them and, only when every check passes, inserts one row
''' into Utenti and goes back to frmUtenti. On load, Save is disabled unless the current permission
''' type is Amministratore, and the permission combo is filled from Permessi sorted by description.
''' Validation gathers every failing rule into one warning instead of stopping at the first. The
''' data manager is built from LocalSQL only at save time, so the Insert arguments must follow that
''' query's column order.
''' </summary>
Public Class frmUtentiAdd
    Private WithEvents WorkingData As DataManager.IDataManager
    Private LocalSQL As String = "SELECT ID, Nome, Cognome, UserID, Pwd, " & _
        "IDPermesso, Annotazioni, DataInserimento, Attivo, Eliminato " & _
        "FROM Utenti WHERE ID = 0"

    ''' <summary>
    ''' Carica le impostazioni della form
    ''' </summary>
    Private Sub frmUtentiAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'controlli in base al permesso di accesso ai dati per risorsa
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then btnSalva.Enabled = False
        'popolamento combo
        Shc.PopolaCombo(cbPermesso, "SELECT ID, UCase(Descrizione) AS Descrizione " & _
        "FROM Permessi " & _
        "ORDER BY Descrizione", True)
    End Sub

    ''' <summary>
    ''' Cancelling discards the input and reopens the user list inside frmMDIHome.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        'carica la form
        Shc.OpenForm(New frmUtenti, frmMDIHome, True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        'elabora validazione ed eventualmente salva il record
        Dim Valid As String = ""
        'controlli validazione
        If Me.tbUserID.Text = "" Then Valid = "Il campo <USERID> deve essere compilato"
        If Me.tbPWD.Text = "" Then Valid += vbNewLine + "Il campo <PASSWORD> deve essere compilato"
        ' An empty password also fails this length check, so it reports two messages; the warning
        ' starts without a blank line only when UserID is empty.
        If Me.tbPWD.Text.Length < 6 Then Valid += vbNewLine + "Il campo <PASSWORD> deve essere almeno di 6 caratteri"
        If Me.tbPWD.Text.Length > 20 Then Valid += vbNewLine + "Il campo <PASSWORD> deve essere al massimo di 20 caratteri"
        If Me.cbPermesso.SelectedValue < 1 Then Valid += vbNewLine + "Il campo <ABILITAZIONE> deve essere compilato"
        'visualizzazione errori di validazione
        If Valid <> "" Then
            MessageBox.Show(Valid, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            'apre la sorgente dati
            WorkingData = DataManagerFactory.GetDataManager(LocalSQL)
            'inserisce il record
            Dim DataOggi As String = Format(Today, "dd/MM/yyyy")
            ' Arguments follow LocalSQL's column order: ID 0, hashed password, today's date as
            ' dd/MM/yyyy through Shc.SetData, Attivo True, Eliminato False.
            WorkingData.Insert( _
                0, _
                Me.tbNome.Text, _
                Me.tbCognome.Text, _
                Me.tbUserID.Text, _
                Shc.HashPassword(Me.tbPWD.Text), _
                Me.cbPermesso.SelectedValue, _
                Me.tbNote.Text, _
                Shc.SetData(DataOggi), _
                True, _
                False _
            )
            WorkingData.Update()
            'carica la form
            Shc.OpenForm(New frmUtenti, frmMDIHome, True)
        End If
    End Sub
End Class
