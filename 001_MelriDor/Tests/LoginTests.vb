''' <summary>
''' Drives frmLogin with the admin account and checks the access counter kept in the nAccessi table.
''' A correct login is expected to raise the counter from 0 to 1, report the remaining accesses and
''' open the main window on frmHome. A wrong password leaves the counter at 0. When the counter
''' already stands at 60, pressing OK opens the activation window through ActivationTests.WhileShown
''' instead, and a wrong code there leaves the login window visible.
''' </summary>
Public Class LoginTests
    Inherits Ui

    <Fact>
    Public Sub AdministratorLogsInCountsOneAccessAndReachesTheMainWindow()
        Run(Sub()
                Dim Login As New frmLogin
                Login.Show()
                Login.UsernameTextBox.Text = "admin"
                Login.PasswordTextBox.Text = "admin1"
                Login.OK.PerformClick()
                Assert.True(Global.MelriDor.My.MyProject.Forms.frmMDIHome.Visible)
            End Sub)
        ' After one access the message reports 59 left, so 60 accesses are allowed in all. That is
        ' the value the last test starts from.
        Assert.Contains("rimangono solamente altri 59 accessi", Messages.Single())
        Assert.Equal(1, CInt(Scalar("SELECT nAccessi FROM nAccessi WHERE ID = 1")))
        Assert.IsType(Of frmHome)(Shc.actForm)
        ' An administrator login sets PermissionType 1, the level other tests lower to 2.
        Assert.Equal(1, Shc.PermissionType)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Run(Sub()
                Dim Login As New frmLogin
                Login.Show()
                Login.UsernameTextBox.Text = "admin"
                Login.PasswordTextBox.Text = "sbagliata"
                Login.OK.PerformClick()
            End Sub)
        Assert.Equal({"Credenziali non accettate!"}, Messages.ToArray())
        Assert.Equal(0, CInt(Scalar("SELECT nAccessi FROM nAccessi WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub ExpiredDemoOpensTheActivationAndNotTheMainWindow()
        Scalar("UPDATE nAccessi SET nAccessi = 60 WHERE ID = 1")
        Run(Sub()
                Dim Login As New frmLogin
                Login.Show()
                Login.UsernameTextBox.Text = "admin"
                Login.PasswordTextBox.Text = "admin1"
                ActivationTests.WhileShown(Sub() Login.OK.PerformClick(),
                                           Sub(Window)
                                               Assert.False(Global.MelriDor.My.MyProject.Forms.frmMDIHome.Visible)
                                               ActivationTests.TypeCode(Window, "ABCDEFGHIJKLMNOPQRSTUVWXY")
                                               Window.cmdSblocca.PerformClick()
                                           End Sub)
                Assert.False(Global.MelriDor.My.MyProject.Forms.frmMDIHome.Visible)
                Assert.True(Login.Visible)
            End Sub)
        Assert.Equal({"Attivazione fallita. Controllare il codice immesso."}, Messages.ToArray())
        Assert.Equal(60, CInt(Scalar("SELECT nAccessi FROM nAccessi WHERE ID = 1")))
    End Sub
End Class
