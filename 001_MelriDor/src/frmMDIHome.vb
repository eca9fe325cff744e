''' <summary>
''' The main window: every screen opens inside it through Shc.OpenForm, from its menu or from another screen.
''' </summary>
Public Class frmMDIHome

    Private Sub frmMDIHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title carries Shc.UserName, and the home screen then opens as the first screen
        ' inside this window.
        Me.Text = "MelriDor - " & Shc.UserName
        Shc.OpenForm(New frmHome, Me, True)
    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        ' Each menu handler creates a fresh form and passes it to Shc.OpenForm with this window as
        ' the container.
        Shc.OpenForm(New frmHome, Me, True)
    End Sub

    Private Sub RiproduttoriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiproduttoriToolStripMenuItem.Click
        Shc.OpenForm(New frmRiproduttori, Me, True)
    End Sub

    Private Sub CuccioliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuccioliToolStripMenuItem.Click
        Shc.OpenForm(New frmCuccioli, Me, True)
    End Sub

    Private Sub AccoppiamentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccoppiamentiToolStripMenuItem.Click
        Shc.OpenForm(New frmAccoppiamenti, Me, True)
    End Sub

    Private Sub ProprietariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProprietariToolStripMenuItem.Click
        Shc.OpenForm(New frmProprietari, Me, True)
    End Sub

    Private Sub RazzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RazzeToolStripMenuItem.Click
        Shc.OpenForm(New frmRazze, Me, True)
    End Sub

    Private Sub AffissiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffissiToolStripMenuItem.Click
        Shc.OpenForm(New frmAffissi, Me, True)
    End Sub

    Private Sub SanitariaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SanitariaToolStripMenuItem.Click
        ' One animal's list is a frmSanitaria too: it is closed, so that the list of all records opens.
        If TypeOf Shc.actForm Is frmSanitaria Then Shc.actForm.Close()
        Shc.OpenForm(New frmSanitaria, Me, True)
    End Sub

    Private Sub StatisticheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatisticheToolStripMenuItem.Click
        Shc.OpenForm(New frmStatistiche, Me, True)
    End Sub

    Private Sub UtentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtentiToolStripMenuItem.Click
        ' The users tests open the list by calling PerformClick on this item.
        Shc.OpenForm(New frmUtenti, Me, True)
    End Sub

    Private Sub AttivazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttivazioneToolStripMenuItem.Click
        ' Activation is the only screen shown as a modal dialog owned by this window, instead of
        ' going through Shc.OpenForm.
        Dim Activation As New frmActivation
        Activation.ShowDialog(Me)
    End Sub

    Private Sub UscitaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UscitaToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
