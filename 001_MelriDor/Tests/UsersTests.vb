
''' <summary>
''' Tests for the users screens that drive the real forms: rows are seeded straight into Utenti
''' through AddUser, the list is opened by clicking the main window's Utenti menu item, and each
''' screen opened in turn is read from Shc.actForm. The UI steps run inside Run from the Ui base
''' class. Assertions on the database, or on forms kept in outer variables, follow after Run
''' returns. Utenti holds one row before each test, as the count of 1 in the second test shows, so
''' the first user a test adds is read back as ID 2.
''' </summary>
Public Class UsersTests
    Inherits Ui

    Private Shared Sub AddUser(ByVal Cognome As String, ByVal Nome As String, ByVal IDPermesso As Integer)
        ' The ID = 0 query gives the manager the Utenti column layout that Insert follows. The
        ' arguments come surname first, but the row is filled Nome then Cognome, and UserID is the
        ' two joined: Rossi, Mario gives MarioRossi.
        Dim Users As IDataManager = DataManagerFactory.GetDataManager("SELECT ID, Nome, Cognome, UserID, Pwd, IDPermesso FROM Utenti WHERE ID = 0")
        Users.Insert(0, Nome, Cognome, Nome & Cognome, "segreto", IDPermesso)
        Users.Update()
    End Sub

    Private Shared Function OpenUsers() As frmUtenti
        Dim Main As frmMDIHome = Global.MelriDor.My.MyProject.Forms.frmMDIHome
        Main.Show()
        Main.UtentiToolStripMenuItem.PerformClick()
        ' The result is whatever Shc.actForm holds after the menu click, which must be the
        ' frmUtenti opened by frmMDIHome's Utenti handler for the cast to hold.
        Return Shc.actForm
    End Function

    ''' <summary>Double-clicks the list's row as a user would; the detail screen opened is returned.</summary>
    Private Shared Function OpenRow(ByVal List As frmUtenti, ByVal Row As Integer) As frmUtentiDet
        DoubleClickRow(List.dgvRicerca, Row)
        Return Shc.actForm
    End Function

    Private Shared Function Names(ByVal List As frmUtenti) As String()
        ' The grid's NOME column holds surname and name together in upper case, so
        ' AddUser("Rossi", "Mario", 2) reads back as ROSSI MARIO.
        Return CType(List.dgvRicerca.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NOME"))).ToArray()
    End Function

    <Fact>
    Public Sub ListShowsTheUsersAndCercaFiltersBySurnameAndName()
        AddUser("Rossi", "Mario", 2)
        AddUser("Rossi", "Luca", 2)
        AddUser("Bianchi", "Marta", 1)
        Run(Sub()
                Dim List As frmUtenti = OpenUsers()
                ' Rows come sorted by surname, then name, and the row already in Utenti is not
                ' among them.
                Assert.Equal({"BIANCHI MARTA", "ROSSI LUCA", "ROSSI MARIO"}, Names(List))
                ' Lower-case partial text in both fields still matches. With ross and mar, Rossi
                ' Mario stays, Rossi Luca fails on the name and Bianchi Marta fails on the
                ' surname.
                List.tbCognome.Text = "ross"
                List.tbNome.Text = "mar"
                List.btnCerca.PerformClick()
                Assert.Equal({"ROSSI MARIO"}, Names(List))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddRequiresUserIdPasswordOf6To20AndPermission()
        Run(Sub()
                OpenUsers().btnAggiungi.PerformClick()
                Dim Add As frmUtentiAdd = Shc.actForm
                ' The first save has every field empty and gives one four-line message. The second
                ' has a 21-character password, one over the limit of 20, and its message begins
                ' with a line break.
                Add.btnSalva.PerformClick()
                Add.tbUserID.Text = "MROSSI"
                Add.tbPWD.Text = New String("X"c, 21)
                Add.cbPermesso.SelectedValue = 2
                Add.btnSalva.PerformClick()
            End Sub)
        Assert.Equal({"Il campo <USERID> deve essere compilato" & vbNewLine & "Il campo <PASSWORD> deve essere compilato" & vbNewLine &
                      "Il campo <PASSWORD> deve essere almeno di 6 caratteri" & vbNewLine & "Il campo <ABILITAZIONE> deve essere compilato",
                      vbNewLine & "Il campo <PASSWORD> deve essere al massimo di 20 caratteri"}, Messages.ToArray())
        ' Neither save went through, so only the row present before the test remains.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Utenti")))
    End Sub

    <Fact>
    Public Sub AddedUserLogsInWithThePermissionGivenAndFindsAddChangeAndDeleteDisabled()
        Dim List As frmUtenti = Nothing, Det As frmUtentiDet = Nothing
        Run(Sub()
                OpenUsers().btnAggiungi.PerformClick()
                Dim Add As frmUtentiAdd = Shc.actForm
                Add.tbCognome.Text = "ROSSI"
                Add.tbNome.Text = "MARIO"
                ' UserID is stored upper case with a backslash, and the login below types both it
                ' and the password in lower case.
                Add.tbUserID.Text = "UFFICIO\MROSSI"
                Add.tbPWD.Text = "SEGRETO"
                Add.cbPermesso.SelectedValue = 2
                Add.btnSalva.PerformClick()
                ' Back home, so that the users list opens anew after the login.
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.HomeToolStripMenuItem.PerformClick()
                Dim Login As New frmLogin
                Login.Show()
                Login.UsernameTextBox.Text = "ufficio\mrossi"
                Login.PasswordTextBox.Text = "segreto"
                Login.OK.PerformClick()
                List = OpenUsers()
                Det = OpenRow(List, 0)
            End Sub)
        ' DataInserimento is stored as today's date in yyyyMMdd text.
        Assert.Equal(Format(Today, "yyyyMMdd"), CStr(Scalar("SELECT DataInserimento FROM Utenti WHERE UserID = 'UFFICIO\MROSSI'")))
        ' The stored password differs from the text typed, so it is not kept as entered.
        Assert.NotEqual("SEGRETO", Scalar("SELECT Pwd FROM Utenti WHERE ID = 2"))
        ' The login took permission 2 from the new user. Under it, the list's AGGIUNGI and the
        ' detail's MODIFICA and ELIMINA are disabled.
        Assert.Equal(2, Shc.PermissionType)
        ' As in the first test, the list holds only the added user.
        Assert.Equal({"ROSSI MARIO"}, Names(List))
        Assert.False(List.btnAggiungi.Enabled)
        Assert.False(Det.btnModifica.Enabled)
        Assert.False(Det.btnElimina.Enabled)
    End Sub

    <Fact>
    Public Sub DetailChangesAndDeletesTheUser()
        AddUser("ROSSI", "MARIO", 2)
        Run(Sub()
                Dim Det As frmUtentiDet = OpenRow(OpenUsers(), 0)
                Det.btnModifica.PerformClick()
                Det.tbNome.Text = "MARCO"
                Det.cbPermesso.SelectedValue = 1
                Det.tbPWD.Text = "NUOVA1"
                Det.btnSalva.PerformClick()
                Assert.Equal("MARCO", CStr(Scalar("SELECT Nome FROM Utenti WHERE ID = 2")))
                ' The stored password is checked through Shc.VerificaPassword rather than compared
                ' as text, and a lower-case nuova1 is accepted for the NUOVA1 typed.
                Assert.True(Shc.VerificaPassword("nuova1", Scalar("SELECT Pwd FROM Utenti WHERE ID = 2")))
                Assert.Equal(1, CInt(Scalar("SELECT IDPermesso FROM Utenti WHERE ID = 2")))
                ' This test passes DialogResult.Yes to Run. Afterwards the row is no longer
                ' active, and the active form is the users list, now empty.
                Det.btnElimina.PerformClick()
            End Sub, DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Utenti WHERE Attivo = TRUE AND ID = 2")))
        Assert.Empty(Names(Shc.actForm))
    End Sub

    <Fact>
    Public Sub AnnullaAfterASaveAndARefusedDeleteShowsAndKeepsTheStoredValues()
        AddUser("ROSSI", "MARIO", 2)
        Run(Sub()
                Dim Det As frmUtentiDet = OpenRow(OpenUsers(), 0)
                Det.btnModifica.PerformClick()
                ' The AffixesTests helpers Type and Click are used here in place of setting Text
                ' and calling PerformClick.
                AffixesTests.Type(Det.tbNome, "MARCO")
                AffixesTests.Click(Det.btnSalva)
                ' This test passes DialogResult.No to Run, and this ELIMINA leaves the row active,
                ' which the final query checks through Attivo.
                Det.btnElimina.PerformClick()
                Det.btnModifica.PerformClick()
                AffixesTests.Type(Det.tbCognome, "BIANCHI")
                ' ANNULLA must bring back the stored values: the typed surname is dropped, while
                ' the name saved before stays MARCO.
                AffixesTests.Click(Det.btnAnnulla)
                Assert.Equal("ROSSI MARCO", Det.tbCognome.Text & " " & Det.tbNome.Text)
                Det.btnModifica.PerformClick()
                AffixesTests.Click(Det.btnSalva)
            End Sub, DialogResult.No)
        ' CONCAT_WS joins surname, name and Attivo with spaces, so a row still active with the
        ' saved name reads ROSSI MARCO 1.
        Assert.Equal("ROSSI MARCO 1", Scalar("SELECT CONCAT_WS(' ', Cognome, Nome, Attivo) FROM Utenti WHERE ID = 2"))
    End Sub
End Class
