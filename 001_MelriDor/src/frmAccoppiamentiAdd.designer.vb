<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccoppiamentiAdd
    Inherits MelriDor.frmModello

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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccoppiamentiAdd))
        Me.tbDataAccoppiamentoF = New System.Windows.Forms.TextBox
        Me.tbDataAccoppiamentoI = New System.Windows.Forms.TextBox
        Me.lblDataAccoppiamentoF = New System.Windows.Forms.Label
        Me.lblDataAccoppiamentoI = New System.Windows.Forms.Label
        Me.cbStallone = New System.Windows.Forms.ComboBox
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.lblStallone = New System.Windows.Forms.Label
        Me.tbDataCaloreF = New System.Windows.Forms.TextBox
        Me.tbDataCaloreI = New System.Windows.Forms.TextBox
        Me.tbNote = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.lblDataCaloreF = New System.Windows.Forms.Label
        Me.lblDataCaloreI = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.cbFattrice = New System.Windows.Forms.ComboBox
        Me.lblFattrice = New System.Windows.Forms.Label
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbDataAccoppiamentoF
        '
        Me.tbDataAccoppiamentoF.BackColor = System.Drawing.Color.White
        Me.tbDataAccoppiamentoF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataAccoppiamentoF.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataAccoppiamentoF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataAccoppiamentoF.Location = New System.Drawing.Point(260, 217)
        Me.tbDataAccoppiamentoF.Name = "tbDataAccoppiamentoF"
        Me.tbDataAccoppiamentoF.Size = New System.Drawing.Size(206, 24)
        Me.tbDataAccoppiamentoF.TabIndex = 106
        '
        'tbDataAccoppiamentoI
        '
        Me.tbDataAccoppiamentoI.BackColor = System.Drawing.Color.White
        Me.tbDataAccoppiamentoI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataAccoppiamentoI.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataAccoppiamentoI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataAccoppiamentoI.Location = New System.Drawing.Point(42, 217)
        Me.tbDataAccoppiamentoI.Name = "tbDataAccoppiamentoI"
        Me.tbDataAccoppiamentoI.Size = New System.Drawing.Size(206, 24)
        Me.tbDataAccoppiamentoI.TabIndex = 105
        '
        'lblDataAccoppiamentoF
        '
        Me.lblDataAccoppiamentoF.AutoSize = True
        Me.lblDataAccoppiamentoF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataAccoppiamentoF.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataAccoppiamentoF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataAccoppiamentoF.Location = New System.Drawing.Point(260, 202)
        Me.lblDataAccoppiamentoF.Name = "lblDataAccoppiamentoF"
        Me.lblDataAccoppiamentoF.Size = New System.Drawing.Size(142, 16)
        Me.lblDataAccoppiamentoF.TabIndex = 281
        Me.lblDataAccoppiamentoF.Text = "DATA ULTIMA MONTA"
        '
        'lblDataAccoppiamentoI
        '
        Me.lblDataAccoppiamentoI.AutoSize = True
        Me.lblDataAccoppiamentoI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataAccoppiamentoI.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataAccoppiamentoI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataAccoppiamentoI.Location = New System.Drawing.Point(42, 202)
        Me.lblDataAccoppiamentoI.Name = "lblDataAccoppiamentoI"
        Me.lblDataAccoppiamentoI.Size = New System.Drawing.Size(135, 16)
        Me.lblDataAccoppiamentoI.TabIndex = 280
        Me.lblDataAccoppiamentoI.Text = "DATA PRIMA MONTA"
        '
        'cbStallone
        '
        Me.cbStallone.BackColor = System.Drawing.Color.White
        Me.cbStallone.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStallone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbStallone.FormattingEnabled = True
        Me.cbStallone.Location = New System.Drawing.Point(42, 172)
        Me.cbStallone.Name = "cbStallone"
        Me.cbStallone.Size = New System.Drawing.Size(424, 25)
        Me.cbStallone.TabIndex = 104
        '
        'lblTitScheda
        '
        Me.lblTitScheda.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitScheda.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitScheda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitScheda.Location = New System.Drawing.Point(19, 22)
        Me.lblTitScheda.Name = "lblTitScheda"
        Me.lblTitScheda.Size = New System.Drawing.Size(205, 25)
        Me.lblTitScheda.TabIndex = 279
        Me.lblTitScheda.Text = "ACCOPPIAMENTI"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStallone
        '
        Me.lblStallone.AutoSize = True
        Me.lblStallone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblStallone.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStallone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblStallone.Location = New System.Drawing.Point(42, 157)
        Me.lblStallone.Name = "lblStallone"
        Me.lblStallone.Size = New System.Drawing.Size(71, 16)
        Me.lblStallone.TabIndex = 275
        Me.lblStallone.Text = "STALLONE"
        '
        'tbDataCaloreF
        '
        Me.tbDataCaloreF.BackColor = System.Drawing.Color.White
        Me.tbDataCaloreF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataCaloreF.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataCaloreF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataCaloreF.Location = New System.Drawing.Point(260, 127)
        Me.tbDataCaloreF.Name = "tbDataCaloreF"
        Me.tbDataCaloreF.Size = New System.Drawing.Size(206, 24)
        Me.tbDataCaloreF.TabIndex = 103
        '
        'tbDataCaloreI
        '
        Me.tbDataCaloreI.BackColor = System.Drawing.Color.White
        Me.tbDataCaloreI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataCaloreI.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataCaloreI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataCaloreI.Location = New System.Drawing.Point(42, 127)
        Me.tbDataCaloreI.Name = "tbDataCaloreI"
        Me.tbDataCaloreI.Size = New System.Drawing.Size(206, 24)
        Me.tbDataCaloreI.TabIndex = 102
        '
        'tbNote
        '
        Me.tbNote.BackColor = System.Drawing.Color.White
        Me.tbNote.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNote.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNote.Location = New System.Drawing.Point(42, 262)
        Me.tbNote.Multiline = True
        Me.tbNote.Name = "tbNote"
        Me.tbNote.Size = New System.Drawing.Size(424, 48)
        Me.tbNote.TabIndex = 107
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNote.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNote.Location = New System.Drawing.Point(42, 247)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(41, 16)
        Me.lblNote.TabIndex = 274
        Me.lblNote.Text = "NOTE"
        '
        'lblDataCaloreF
        '
        Me.lblDataCaloreF.AutoSize = True
        Me.lblDataCaloreF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataCaloreF.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCaloreF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataCaloreF.Location = New System.Drawing.Point(260, 112)
        Me.lblDataCaloreF.Name = "lblDataCaloreF"
        Me.lblDataCaloreF.Size = New System.Drawing.Size(123, 16)
        Me.lblDataCaloreF.TabIndex = 273
        Me.lblDataCaloreF.Text = "DATA FINE CALORE"
        '
        'lblDataCaloreI
        '
        Me.lblDataCaloreI.AutoSize = True
        Me.lblDataCaloreI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataCaloreI.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCaloreI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataCaloreI.Location = New System.Drawing.Point(42, 112)
        Me.lblDataCaloreI.Name = "lblDataCaloreI"
        Me.lblDataCaloreI.Size = New System.Drawing.Size(134, 16)
        Me.lblDataCaloreI.TabIndex = 272
        Me.lblDataCaloreI.Text = "DATA INIZIO CALORE"
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 270
        Me.lblTitAngolo.Text = "SCHEDA INDIVIDUALE"
        Me.lblTitAngolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
        Me.pbSfondoTab.TabIndex = 268
        Me.pbSfondoTab.TabStop = False
        '
        'cbFattrice
        '
        Me.cbFattrice.BackColor = System.Drawing.Color.White
        Me.cbFattrice.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFattrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbFattrice.FormattingEnabled = True
        Me.cbFattrice.Location = New System.Drawing.Point(42, 82)
        Me.cbFattrice.Name = "cbFattrice"
        Me.cbFattrice.Size = New System.Drawing.Size(424, 25)
        Me.cbFattrice.TabIndex = 101
        '
        'lblFattrice
        '
        Me.lblFattrice.AutoSize = True
        Me.lblFattrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblFattrice.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFattrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFattrice.Location = New System.Drawing.Point(42, 67)
        Me.lblFattrice.Name = "lblFattrice"
        Me.lblFattrice.Size = New System.Drawing.Size(66, 16)
        Me.lblFattrice.TabIndex = 285
        Me.lblFattrice.Text = "FATTRICE"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.AutoSize = True
        Me.btnAnnulla.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnAnnulla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAnnulla.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.Location = New System.Drawing.Point(565, 343)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(80, 25)
        Me.btnAnnulla.TabIndex = 109
        Me.btnAnnulla.Text = "ANNULLA"
        Me.btnAnnulla.UseVisualStyleBackColor = False
        '
        'btnSalva
        '
        Me.btnSalva.AutoSize = True
        Me.btnSalva.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnSalva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalva.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalva.Location = New System.Drawing.Point(565, 312)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(80, 25)
        Me.btnSalva.TabIndex = 108
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        '
        'frmAccoppiamentiAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.cbFattrice)
        Me.Controls.Add(Me.lblFattrice)
        Me.Controls.Add(Me.tbDataAccoppiamentoF)
        Me.Controls.Add(Me.tbDataAccoppiamentoI)
        Me.Controls.Add(Me.lblDataAccoppiamentoF)
        Me.Controls.Add(Me.lblDataAccoppiamentoI)
        Me.Controls.Add(Me.cbStallone)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.lblStallone)
        Me.Controls.Add(Me.tbDataCaloreF)
        Me.Controls.Add(Me.tbDataCaloreI)
        Me.Controls.Add(Me.tbNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblDataCaloreF)
        Me.Controls.Add(Me.lblDataCaloreI)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmAccoppiamentiAdd"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbDataAccoppiamentoF As System.Windows.Forms.TextBox
    Friend WithEvents tbDataAccoppiamentoI As System.Windows.Forms.TextBox
    Friend WithEvents lblDataAccoppiamentoF As System.Windows.Forms.Label
    Friend WithEvents lblDataAccoppiamentoI As System.Windows.Forms.Label
    Friend WithEvents cbStallone As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents lblStallone As System.Windows.Forms.Label
    Friend WithEvents tbDataCaloreF As System.Windows.Forms.TextBox
    Friend WithEvents tbDataCaloreI As System.Windows.Forms.TextBox
    Friend WithEvents tbNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblDataCaloreF As System.Windows.Forms.Label
    Friend WithEvents lblDataCaloreI As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents cbFattrice As System.Windows.Forms.ComboBox
    Friend WithEvents lblFattrice As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
End Class
