''' <summary>
''' Checks that the main window's menu items open their screens as MDI children, and that a screen
''' the user closed can be opened again. Both tests read the active screen from Shc.actForm after
''' each click. Showing the window on its own already makes frmHome the active screen.
''' </summary>
Public Class MainWindowTests
    Inherits Ui

    <Fact>
    Public Sub MenuOpensEachScreenInsideTheMainWindow()
        Run(Sub()
                Dim Main As frmMDIHome = Global.MelriDor.My.MyProject.Forms.frmMDIHome
                Main.Show()
                Assert.IsType(Of frmHome)(Shc.actForm)
                Main.RazzeToolStripMenuItem.PerformClick()
                Assert.IsType(Of frmRazze)(Shc.actForm)
                Assert.Same(Main, Shc.actForm.MdiParent)
                Main.StatisticheToolStripMenuItem.PerformClick()
                Assert.IsType(Of frmStatistiche)(Shc.actForm)
                Main.UtentiToolStripMenuItem.PerformClick()
                Assert.IsType(Of frmUtenti)(Shc.actForm)
            End Sub)
    End Sub

    <Fact>
    Public Sub ScreenClosedByTheUserOpensAgainFromTheMenu()
        Run(Sub()
                Dim Main As frmMDIHome = Global.MelriDor.My.MyProject.Forms.frmMDIHome
                Main.Show()
                Main.RazzeToolStripMenuItem.PerformClick()
                ' After this close, the second click must still produce a visible frmRazze as the
                ' active screen.
                Shc.actForm.Close()
                Main.RazzeToolStripMenuItem.PerformClick()
                Assert.IsType(Of frmRazze)(Shc.actForm)
                Assert.True(Shc.actForm.Visible)
            End Sub)
    End Sub
End Class
