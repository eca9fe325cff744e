<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCucciolateDet
    Inherits frmModello

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lnkPadre As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lnkMadre As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPadre As System.Windows.Forms.Label
    Friend WithEvents lblMadre As System.Windows.Forms.Label
    Friend WithEvents lblCuccioli As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata nella finestra di progettazione.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCucciolateDet))
		Me.lnkPadre = New System.Windows.Forms.LinkLabel
		Me.lblTitAngolo = New System.Windows.Forms.Label
		Me.lblTitScheda = New System.Windows.Forms.Label
		Me.pbSfondoTab = New System.Windows.Forms.PictureBox
		Me.lnkMadre = New System.Windows.Forms.LinkLabel
		Me.lblPadre = New System.Windows.Forms.Label
		Me.lblMadre = New System.Windows.Forms.Label
		Me.lblCuccioli = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lnkPadre
		'
		Me.lnkPadre.AutoSize = True
		Me.lnkPadre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.lnkPadre.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lnkPadre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lnkPadre.LinkColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lnkPadre.Location = New System.Drawing.Point(120, 105)
		Me.lnkPadre.Name = "lnkPadre"
		Me.lnkPadre.Size = New System.Drawing.Size(57, 17)
		Me.lnkPadre.TabIndex = 233
		Me.lnkPadre.TabStop = True
		Me.lnkPadre.Text = "PADRE :"
		'
		'lblTitAngolo
		'
		Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
		Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
		Me.lblTitAngolo.Name = "lblTitAngolo"
		Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
		Me.lblTitAngolo.TabIndex = 236
		Me.lblTitAngolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblTitScheda
		'
		Me.lblTitScheda.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
		Me.lblTitScheda.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitScheda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lblTitScheda.Location = New System.Drawing.Point(19, 22)
		Me.lblTitScheda.Name = "lblTitScheda"
		Me.lblTitScheda.Size = New System.Drawing.Size(205, 25)
		Me.lblTitScheda.TabIndex = 235
		Me.lblTitScheda.Text = "CUCCIOLATE"
		Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbSfondoTab
		'
		Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
		Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
		Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
		Me.pbSfondoTab.Name = "pbSfondoTab"
		Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
		Me.pbSfondoTab.TabIndex = 234
		Me.pbSfondoTab.TabStop = False
		'
		'lnkMadre
		'
		Me.lnkMadre.AutoSize = True
		Me.lnkMadre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.lnkMadre.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lnkMadre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lnkMadre.LinkColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.lnkMadre.Location = New System.Drawing.Point(120, 135)
		Me.lnkMadre.Name = "lnkMadre"
		Me.lnkMadre.Size = New System.Drawing.Size(61, 17)
		Me.lnkMadre.TabIndex = 237
		Me.lnkMadre.TabStop = True
		Me.lnkMadre.Text = "MADRE :"
		'
		'lblPadre
		'
		Me.lblPadre.AutoSize = True
		Me.lblPadre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.lblPadre.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPadre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblPadre.Location = New System.Drawing.Point(42, 105)
		Me.lblPadre.Name = "lblPadre"
		Me.lblPadre.Size = New System.Drawing.Size(73, 18)
		Me.lblPadre.TabIndex = 267
		Me.lblPadre.Text = "PADRE :"
		'
		'lblMadre
		'
		Me.lblMadre.AutoSize = True
		Me.lblMadre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.lblMadre.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMadre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblMadre.Location = New System.Drawing.Point(42, 135)
		Me.lblMadre.Name = "lblMadre"
		Me.lblMadre.Size = New System.Drawing.Size(78, 18)
		Me.lblMadre.TabIndex = 268
		Me.lblMadre.Text = "MADRE :"
		'
		'lblCuccioli
		'
		Me.lblCuccioli.AutoSize = True
		Me.lblCuccioli.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.lblCuccioli.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCuccioli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblCuccioli.Location = New System.Drawing.Point(42, 170)
		Me.lblCuccioli.Name = "lblCuccioli"
		Me.lblCuccioli.Size = New System.Drawing.Size(94, 18)
		Me.lblCuccioli.TabIndex = 269
		Me.lblCuccioli.Text = "CUCCIOLI :"
		'
		'Panel1
		'
		Me.Panel1.AutoScroll = True
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
		Me.Panel1.Location = New System.Drawing.Point(42, 191)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(668, 310)
		Me.Panel1.TabIndex = 270
		'
		'frmCucciolateDet
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.ClientSize = New System.Drawing.Size(734, 523)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.lblCuccioli)
		Me.Controls.Add(Me.lblMadre)
		Me.Controls.Add(Me.lblPadre)
		Me.Controls.Add(Me.lnkMadre)
		Me.Controls.Add(Me.lnkPadre)
		Me.Controls.Add(Me.lblTitAngolo)
		Me.Controls.Add(Me.lblTitScheda)
		Me.Controls.Add(Me.pbSfondoTab)
		Me.Name = "frmCucciolateDet"
		CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
