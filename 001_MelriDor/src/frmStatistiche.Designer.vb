<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatistiche
    Inherits frmModello

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatistiche))
        Me.lblNCucciolate = New System.Windows.Forms.Label
        Me.lblNCucciolRimasti = New System.Windows.Forms.Label
        Me.lblNCuccioliVenduti = New System.Windows.Forms.Label
        Me.lblNCuccioliTot = New System.Windows.Forms.Label
        Me.lblCucciolate = New System.Windows.Forms.Label
        Me.lblCucciolRimasti = New System.Windows.Forms.Label
        Me.lblCuccioliVenduti = New System.Windows.Forms.Label
        Me.lblCuccioliTot = New System.Windows.Forms.Label
        Me.tbDataF = New System.Windows.Forms.TextBox
        Me.btnCerca = New System.Windows.Forms.Button
        Me.tbDataI = New System.Windows.Forms.TextBox
        Me.lblDataF = New System.Windows.Forms.Label
        Me.lblDataI = New System.Windows.Forms.Label
        Me.cbRazza = New System.Windows.Forms.ComboBox
        Me.lblRazza = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.lblNRiproduzione = New System.Windows.Forms.Label
        Me.lblRiproduzione = New System.Windows.Forms.Label
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNCucciolate
        '
        Me.lblNCucciolate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNCucciolate.Font = New System.Drawing.Font("Perpetua Titling MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCucciolate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNCucciolate.Location = New System.Drawing.Point(42, 370)
        Me.lblNCucciolate.Name = "lblNCucciolate"
        Me.lblNCucciolate.Size = New System.Drawing.Size(148, 40)
        Me.lblNCucciolate.TabIndex = 261
        Me.lblNCucciolate.Text = "0"
        Me.lblNCucciolate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNCucciolRimasti
        '
        Me.lblNCucciolRimasti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNCucciolRimasti.Font = New System.Drawing.Font("Perpetua Titling MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCucciolRimasti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNCucciolRimasti.Location = New System.Drawing.Point(512, 270)
        Me.lblNCucciolRimasti.Name = "lblNCucciolRimasti"
        Me.lblNCucciolRimasti.Size = New System.Drawing.Size(118, 40)
        Me.lblNCucciolRimasti.TabIndex = 260
        Me.lblNCucciolRimasti.Text = "0"
        Me.lblNCucciolRimasti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNCuccioliVenduti
        '
        Me.lblNCuccioliVenduti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNCuccioliVenduti.Font = New System.Drawing.Font("Perpetua Titling MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCuccioliVenduti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNCuccioliVenduti.Location = New System.Drawing.Point(289, 270)
        Me.lblNCuccioliVenduti.Name = "lblNCuccioliVenduti"
        Me.lblNCuccioliVenduti.Size = New System.Drawing.Size(121, 40)
        Me.lblNCuccioliVenduti.TabIndex = 259
        Me.lblNCuccioliVenduti.Text = "0"
        Me.lblNCuccioliVenduti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNCuccioliTot
        '
        Me.lblNCuccioliTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNCuccioliTot.Font = New System.Drawing.Font("Perpetua Titling MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCuccioliTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNCuccioliTot.Location = New System.Drawing.Point(42, 270)
        Me.lblNCuccioliTot.Name = "lblNCuccioliTot"
        Me.lblNCuccioliTot.Size = New System.Drawing.Size(148, 40)
        Me.lblNCuccioliTot.TabIndex = 258
        Me.lblNCuccioliTot.Text = "0"
        Me.lblNCuccioliTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCucciolate
        '
        Me.lblCucciolate.AutoSize = True
        Me.lblCucciolate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCucciolate.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCucciolate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCucciolate.Location = New System.Drawing.Point(66, 350)
        Me.lblCucciolate.Name = "lblCucciolate"
        Me.lblCucciolate.Size = New System.Drawing.Size(99, 16)
        Me.lblCucciolate.TabIndex = 257
        Me.lblCucciolate.Text = "N. CUCCIOLATE"
        '
        'lblCucciolRimasti
        '
        Me.lblCucciolRimasti.AutoSize = True
        Me.lblCucciolRimasti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCucciolRimasti.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCucciolRimasti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCucciolRimasti.Location = New System.Drawing.Point(515, 250)
        Me.lblCucciolRimasti.Name = "lblCucciolRimasti"
        Me.lblCucciolRimasti.Size = New System.Drawing.Size(118, 16)
        Me.lblCucciolRimasti.TabIndex = 256
        Me.lblCucciolRimasti.Text = "CUCCIOLI RIMASTI"
        '
        'lblCuccioliVenduti
        '
        Me.lblCuccioliVenduti.AutoSize = True
        Me.lblCuccioliVenduti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCuccioliVenduti.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuccioliVenduti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCuccioliVenduti.Location = New System.Drawing.Point(292, 250)
        Me.lblCuccioliVenduti.Name = "lblCuccioliVenduti"
        Me.lblCuccioliVenduti.Size = New System.Drawing.Size(121, 16)
        Me.lblCuccioliVenduti.TabIndex = 255
        Me.lblCuccioliVenduti.Text = "CUCCIOLI VENDUTI"
        '
        'lblCuccioliTot
        '
        Me.lblCuccioliTot.AutoSize = True
        Me.lblCuccioliTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCuccioliTot.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuccioliTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCuccioliTot.Location = New System.Drawing.Point(42, 250)
        Me.lblCuccioliTot.Name = "lblCuccioliTot"
        Me.lblCuccioliTot.Size = New System.Drawing.Size(148, 16)
        Me.lblCuccioliTot.TabIndex = 254
        Me.lblCuccioliTot.Text = "TOTALE CUCCIOLI NATI"
        '
        'tbDataF
        '
        Me.tbDataF.BackColor = System.Drawing.Color.White
        Me.tbDataF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataF.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataF.Location = New System.Drawing.Point(174, 127)
        Me.tbDataF.Name = "tbDataF"
        Me.tbDataF.Size = New System.Drawing.Size(120, 24)
        Me.tbDataF.TabIndex = 102
        '
        'btnCerca
        '
        Me.btnCerca.AutoSize = True
        Me.btnCerca.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnCerca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerca.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerca.Location = New System.Drawing.Point(509, 126)
        Me.btnCerca.Name = "btnCerca"
        Me.btnCerca.Size = New System.Drawing.Size(75, 25)
        Me.btnCerca.TabIndex = 104
        Me.btnCerca.Text = "CERCA"
        Me.btnCerca.UseVisualStyleBackColor = False
        '
        'tbDataI
        '
        Me.tbDataI.BackColor = System.Drawing.Color.White
        Me.tbDataI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataI.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataI.Location = New System.Drawing.Point(42, 127)
        Me.tbDataI.Name = "tbDataI"
        Me.tbDataI.Size = New System.Drawing.Size(120, 24)
        Me.tbDataI.TabIndex = 101
        '
        'lblDataF
        '
        Me.lblDataF.AutoSize = True
        Me.lblDataF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataF.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataF.Location = New System.Drawing.Point(174, 112)
        Me.lblDataF.Name = "lblDataF"
        Me.lblDataF.Size = New System.Drawing.Size(72, 16)
        Me.lblDataF.TabIndex = 253
        Me.lblDataF.Text = "DATA FINE"
        '
        'lblDataI
        '
        Me.lblDataI.AutoSize = True
        Me.lblDataI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataI.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataI.Location = New System.Drawing.Point(42, 112)
        Me.lblDataI.Name = "lblDataI"
        Me.lblDataI.Size = New System.Drawing.Size(83, 16)
        Me.lblDataI.TabIndex = 252
        Me.lblDataI.Text = "DATA INIZIO"
        '
        'cbRazza
        '
        Me.cbRazza.BackColor = System.Drawing.Color.White
        Me.cbRazza.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRazza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbRazza.FormattingEnabled = True
        Me.cbRazza.Location = New System.Drawing.Point(306, 126)
        Me.cbRazza.Name = "cbRazza"
        Me.cbRazza.Size = New System.Drawing.Size(187, 25)
        Me.cbRazza.TabIndex = 103
        '
        'lblRazza
        '
        Me.lblRazza.AutoSize = True
        Me.lblRazza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRazza.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRazza.Location = New System.Drawing.Point(306, 112)
        Me.lblRazza.Name = "lblRazza"
        Me.lblRazza.Size = New System.Drawing.Size(48, 16)
        Me.lblRazza.TabIndex = 251
        Me.lblRazza.Text = "RAZZA"
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 250
        Me.lblTitAngolo.Text = "RICERCA"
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
        Me.lblTitScheda.TabIndex = 249
        Me.lblTitScheda.Text = "STATISTICHE"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
        Me.pbSfondoTab.TabIndex = 248
        Me.pbSfondoTab.TabStop = False
        '
        'lblNRiproduzione
        '
        Me.lblNRiproduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNRiproduzione.Font = New System.Drawing.Font("Perpetua Titling MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNRiproduzione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNRiproduzione.Location = New System.Drawing.Point(289, 370)
        Me.lblNRiproduzione.Name = "lblNRiproduzione"
        Me.lblNRiproduzione.Size = New System.Drawing.Size(121, 40)
        Me.lblNRiproduzione.TabIndex = 263
        Me.lblNRiproduzione.Text = "0"
        Me.lblNRiproduzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRiproduzione
        '
        Me.lblRiproduzione.AutoSize = True
        Me.lblRiproduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRiproduzione.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiproduzione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRiproduzione.Location = New System.Drawing.Point(244, 350)
        Me.lblRiproduzione.Name = "lblRiproduzione"
        Me.lblRiproduzione.Size = New System.Drawing.Size(212, 16)
        Me.lblRiproduzione.TabIndex = 262
        Me.lblRiproduzione.Text = "CUCCIOLI MESSI IN RIPRODUZIONE"
        '
        'frmStatistiche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.lblNRiproduzione)
        Me.Controls.Add(Me.lblRiproduzione)
        Me.Controls.Add(Me.lblNCucciolate)
        Me.Controls.Add(Me.lblNCucciolRimasti)
        Me.Controls.Add(Me.lblNCuccioliVenduti)
        Me.Controls.Add(Me.lblNCuccioliTot)
        Me.Controls.Add(Me.lblCucciolate)
        Me.Controls.Add(Me.lblCucciolRimasti)
        Me.Controls.Add(Me.lblCuccioliVenduti)
        Me.Controls.Add(Me.lblCuccioliTot)
        Me.Controls.Add(Me.tbDataF)
        Me.Controls.Add(Me.btnCerca)
        Me.Controls.Add(Me.tbDataI)
        Me.Controls.Add(Me.lblDataF)
        Me.Controls.Add(Me.lblDataI)
        Me.Controls.Add(Me.cbRazza)
        Me.Controls.Add(Me.lblRazza)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmStatistiche"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNCucciolate As System.Windows.Forms.Label
    Friend WithEvents lblNCucciolRimasti As System.Windows.Forms.Label
    Friend WithEvents lblNCuccioliVenduti As System.Windows.Forms.Label
    Friend WithEvents lblNCuccioliTot As System.Windows.Forms.Label
    Friend WithEvents lblCucciolate As System.Windows.Forms.Label
    Friend WithEvents lblCucciolRimasti As System.Windows.Forms.Label
    Friend WithEvents lblCuccioliVenduti As System.Windows.Forms.Label
    Friend WithEvents lblCuccioliTot As System.Windows.Forms.Label
    Friend WithEvents tbDataF As System.Windows.Forms.TextBox
    Friend WithEvents btnCerca As System.Windows.Forms.Button
    Friend WithEvents tbDataI As System.Windows.Forms.TextBox
    Friend WithEvents lblDataF As System.Windows.Forms.Label
    Friend WithEvents lblDataI As System.Windows.Forms.Label
    Friend WithEvents cbRazza As System.Windows.Forms.ComboBox
    Friend WithEvents lblRazza As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblNRiproduzione As System.Windows.Forms.Label
    Friend WithEvents lblRiproduzione As System.Windows.Forms.Label
End Class
