<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIHome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RiproduttoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CuccioliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccoppiamentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProprietariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RazzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AffissiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SanitariaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatisticheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UtentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AttivazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UscitaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomeToolStripMenuItem, Me.RiproduttoriToolStripMenuItem, Me.CuccioliToolStripMenuItem, Me.AccoppiamentiToolStripMenuItem, Me.ProprietariToolStripMenuItem, Me.RazzeToolStripMenuItem, Me.AffissiToolStripMenuItem, Me.SanitariaToolStripMenuItem, Me.StatisticheToolStripMenuItem, Me.UtentiToolStripMenuItem, Me.AttivazioneToolStripMenuItem, Me.UscitaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Text = "HOME"
        '
        'RiproduttoriToolStripMenuItem
        '
        Me.RiproduttoriToolStripMenuItem.Name = "RiproduttoriToolStripMenuItem"
        Me.RiproduttoriToolStripMenuItem.Text = "RIPRODUTTORI"
        '
        'CuccioliToolStripMenuItem
        '
        Me.CuccioliToolStripMenuItem.Name = "CuccioliToolStripMenuItem"
        Me.CuccioliToolStripMenuItem.Text = "CUCCIOLI"
        '
        'AccoppiamentiToolStripMenuItem
        '
        Me.AccoppiamentiToolStripMenuItem.Name = "AccoppiamentiToolStripMenuItem"
        Me.AccoppiamentiToolStripMenuItem.Text = "ACCOPPIAMENTI"
        '
        'ProprietariToolStripMenuItem
        '
        Me.ProprietariToolStripMenuItem.Name = "ProprietariToolStripMenuItem"
        Me.ProprietariToolStripMenuItem.Text = "PROPRIETARI"
        '
        'RazzeToolStripMenuItem
        '
        Me.RazzeToolStripMenuItem.Name = "RazzeToolStripMenuItem"
        Me.RazzeToolStripMenuItem.Text = "RAZZE"
        '
        'AffissiToolStripMenuItem
        '
        Me.AffissiToolStripMenuItem.Name = "AffissiToolStripMenuItem"
        Me.AffissiToolStripMenuItem.Text = "AFFISSI"
        '
        'SanitariaToolStripMenuItem
        '
        Me.SanitariaToolStripMenuItem.Name = "SanitariaToolStripMenuItem"
        Me.SanitariaToolStripMenuItem.Text = "SANITARIA"
        '
        'StatisticheToolStripMenuItem
        '
        Me.StatisticheToolStripMenuItem.Name = "StatisticheToolStripMenuItem"
        Me.StatisticheToolStripMenuItem.Text = "STATISTICHE"
        '
        'UtentiToolStripMenuItem
        '
        Me.UtentiToolStripMenuItem.Name = "UtentiToolStripMenuItem"
        Me.UtentiToolStripMenuItem.Text = "UTENTI"
        '
        'AttivazioneToolStripMenuItem
        '
        Me.AttivazioneToolStripMenuItem.Name = "AttivazioneToolStripMenuItem"
        Me.AttivazioneToolStripMenuItem.Text = "ATTIVAZIONE"
        '
        'UscitaToolStripMenuItem
        '
        Me.UscitaToolStripMenuItem.Name = "UscitaToolStripMenuItem"
        Me.UscitaToolStripMenuItem.Text = "USCITA"
        '
        'frmMDIHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMDIHome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MelriDor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RiproduttoriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuccioliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccoppiamentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProprietariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RazzeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffissiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SanitariaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatisticheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttivazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UscitaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
