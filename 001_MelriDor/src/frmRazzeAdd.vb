''' <summary>
''' Form for adding one breed. Saving and cancelling both return to the breed list.
''' </summary>
Public Class frmRazzeAdd
    Inherits frmModello

    Private WithEvents WorkingData As DataManager.IDataManager
    Dim localID As Integer = 0


    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click

        'controllo dei campi obbligatori
        Dim ErrorMessage As String = ""
        If tbRazza.Text = "" Then ErrorMessage = "Il campo <RAZZA> deve essere compilato"
        ' An affix value below 1 means no affix was chosen. Both checks run before the message is
        ' shown, so the user sees every missing field at once.
        If cbAffisso.SelectedValue < 1 Then ErrorMessage &= vbCrLf & "Il campo <AFFISSO> deve essere compilato"
        'se c'e' qualche errore
        If ErrorMessage <> "" Then
            MessageBox.Show(ErrorMessage, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        'inserisco una riga nuova
        WorkingData.Insert(0, cbAffisso.SelectedValue, tbRazza.Text, tbNote.Text, True)
        WorkingData.Update()
        'torno alla maschera base
        Shc.OpenForm(New frmRazze, frmMDIHome, True)
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Shc.OpenForm(New frmRazze, frmMDIHome, True)
    End Sub

    Private Sub frmRazzeAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Other users can still open the form, but they cannot save.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnSalva.Enabled = False
        End If

        'seleziono innanzitutto la riga della razza

        'lavoro SQL
        Dim sql As String
        ' This set is where Insert adds the new breed; the new row is also given ID 0 when it is
        ' inserted.
        sql = "SELECT ID, IDAffisso, Descrizione as Descrizione, Nota as Nota, Abilitato FROM Razze WHERE ID = 0"

        sql = String.Format(sql, localID)
        'carico nella variabile workingdata l'istruzione
        Me.WorkingData = DataManagerFactory.GetDataManager(sql)
        'popolo la combo degli Affissi solo con quelli ATTIVI perche' le razze nascono sempre attive
        Shc.PopolaCombo(cbAffisso, "SELECT ID, UCASE(Descrizione) as Descrizione FROM Affissi WHERE Abilitato = true ORDER BY Descrizione", True)

    End Sub
End Class
