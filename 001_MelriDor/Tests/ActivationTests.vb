Public Class ActivationTests
    Inherits Ui

    ''' <summary>Opens the activation window from the main window's menu and runs Step on it while it is shown.</summary>
    Private Sub WhileOpen(ByVal [Step] As Action(Of frmActivation))
        Run(Sub() WhileShown(Sub()
                                 Dim Main As frmMDIHome = Global.MelriDor.My.MyProject.Forms.frmMDIHome
                                 Main.Show()
                                 Main.AttivazioneToolStripMenuItem.PerformClick()
                             End Sub, [Step]))
    End Sub

    ''' <summary>On the UI thread: runs Open, which shows the activation window as a dialog, and Step on that window; then its Annulla.</summary>
    Friend Shared Sub WhileShown(ByVal Open As Action, ByVal [Step] As Action(Of frmActivation))
        Dim T As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               T.Stop()
                               Dim Window As frmActivation = Application.OpenForms.OfType(Of frmActivation)().Single()
                               [Step](Window)
                               Window.cmdCancel.PerformClick()
                           End Sub
        T.Start()
        Open()
        T.Dispose()
    End Sub

    ''' <summary>Types a 25-character code into the five boxes.</summary>
    Friend Shared Sub TypeCode(ByVal Window As frmActivation, ByVal Code As String)
        Window.txtSblocco1.Text = Code.Substring(0, 5)
        Window.txtSblocco2.Text = Code.Substring(5, 5)
        Window.txtSblocco3.Text = Code.Substring(10, 5)
        Window.txtSblocco4.Text = Code.Substring(15, 5)
        Window.txtSblocco5.Text = Code.Substring(20, 5)
    End Sub

    <Fact>
    Public Sub MenuOpensTheWindowWithTheMachineCode()
        Dim Code As String = Nothing
        WhileOpen(Sub(Window) Code = Window.lblCode.Text)
        Assert.NotEmpty(Code.Trim())
    End Sub

    <Fact>
    Public Sub WrongUnlockCodeIsRefused()
        Dim Enabled As New List(Of Boolean)
        WhileOpen(Sub(Window)
                      ' Ending in letters or in digits, a wrong code is refused.
                      For Each Code As String In {"ABCDEFGHIJKLMNOPQRSTUVWXY", "ABCDEFGHIJKLMNOPQRSTUVW07"}
                          TypeCode(Window, Code)
                          Enabled.Add(Window.cmdSblocca.Enabled)
                          Window.cmdSblocca.PerformClick()
                          Enabled.Add(Window.cmdSblocca.Enabled)
                      Next
                  End Sub)
        Assert.Equal({True, False, True, False}, Enabled)
        Assert.Equal(Enumerable.Repeat("Attivazione fallita. Controllare il codice immesso.", 2), Messages)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Act")))
    End Sub
End Class
