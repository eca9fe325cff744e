Imports System.Data.OleDb
Imports DataManager
''' <summary>
''' Checks a user's credentials and limits how many times an unactivated copy can be used before the
''' main window opens. OK_Click loads the active Utenti rows for the typed user id and keeps only
''' those that pass Shc.VerificaPassword. It copies the permission and full name from the first
''' remaining row into Shc. It then reads the counter row through WorkingData. While the product is
''' unactivated, the counter is raised and saved below 60, and at 60 or more frmActivation is shown.
''' </summary>
Public Class frmLogin

    Private WithEvents WorkingData As IDataManager
    Private nAccessi As Int16
    Private LocalSQL As String = "SELECT ID, nAccessi FROM nAccessi WHERE ID = 1"

    Private Sub OK_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles OK.Click
        ' Doubling single quotes keeps the typed name a literal inside the quoted SQL value.
        Dim UserLog As IDataManager = DataManagerFactory.GetDataManager _
            (String.Format("Select Nome, Cognome, IdPermesso, Pwd From Utenti Where UserId = '{0}' And Attivo = TRUE", _
                           Replace(UsernameTextBox.Text, "'", "''")))
        ' The password is matched against each user's stored hash; the users it does not match are dropped.
        For Each Row As DataRow In UserLog.Table.Select()
            If Not Shc.VerificaPassword(PasswordTextBox.Text, Row.Item(3).ToString) Then UserLog.Table.Rows.Remove(Row)
        Next

        If Not UserLog.IsEmpty Then
            Shc.PermissionType = CType(UserLog.Table.Rows(0).Item(2), Int16)
            Shc.UserName = UserLog.Table.Rows(0).Item(0) & " " & UserLog.Table.Rows(0).Item(1)
            WorkingData = DataManagerFactory.GetDataManager(LocalSQL)
            ' Rows(0) is read without a check, so the row with ID 1 must exist.
            nAccessi = CType(WorkingData.Table.Rows(0).Item(1), Int16)

            Dim dbdemo As New AbLL32
            ' Example: a stored count of 59 becomes 60 and the message reports 0 remaining; the
            ' next login takes the ElseIf branch.
            If dbdemo.DBCheckActivation() = False And nAccessi < 60 Then
                nAccessi = nAccessi + 1
                WorkingData.Table.Rows(0).Item(1) = nAccessi
                WorkingData.Update()
                Dim nAccessiRimanenti As Int16 = New Int16
                nAccessiRimanenti = 60 - nAccessi
                MessageBox.Show("ATTENZIONE: rimangono solamente altri " & nAccessiRimanenti & " accessi prima che scada la versione DEMO e sia necessario inserire il codice di attivazione." & vbNewLine & "Per ottenere un codice valido contattare il servizio di supporto del prodotto.", "Attivazione prodotto", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf dbdemo.DBCheckActivation() = False Then
                ' The DEMO has expired: the main window opens only once the product is activated.
                frmActivation.ShowDialog(Me)
                ' Activation is checked again after the dialog closes, so an unactivated copy
                ' leaves the login form open.
                If dbdemo.DBCheckActivation() = False Then Exit Sub
            End If

            frmMDIHome.Show()
            Me.Close()
        Else
            MessageBox.Show("Credenziali non accettate!")
            Me.PasswordTextBox.Text = ""
            Me.PasswordTextBox.Focus()
        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

End Class
