<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProprietariDet
    Inherits MelriDor.frmModello

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProprietariDet))
        Me.tbRagSoc = New System.Windows.Forms.TextBox
        Me.lblRagSoc = New System.Windows.Forms.Label
        Me.tbCognome = New System.Windows.Forms.TextBox
        Me.lblCognome = New System.Windows.Forms.Label
        Me.tbNome = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.tbCodFisc = New System.Windows.Forms.TextBox
        Me.lblCodFisc = New System.Windows.Forms.Label
        Me.tbIndirizzo = New System.Windows.Forms.TextBox
        Me.lblIndirizzo = New System.Windows.Forms.Label
        Me.tbCitta = New System.Windows.Forms.TextBox
        Me.lblCitta = New System.Windows.Forms.Label
        Me.cbProvincia = New System.Windows.Forms.ComboBox
        Me.lblProvincia = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.btnModifica = New System.Windows.Forms.Button
        Me.btnElimina = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnCuccioli = New System.Windows.Forms.Button
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbRagSoc
        '
        Me.tbRagSoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbRagSoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbRagSoc.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRagSoc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbRagSoc.Location = New System.Drawing.Point(42, 127)
        Me.tbRagSoc.Name = "tbRagSoc"
        Me.tbRagSoc.ReadOnly = True
        Me.tbRagSoc.Size = New System.Drawing.Size(424, 24)
        Me.tbRagSoc.TabIndex = 101
        '
        'lblRagSoc
        '
        Me.lblRagSoc.AutoSize = True
        Me.lblRagSoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRagSoc.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRagSoc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRagSoc.Location = New System.Drawing.Point(42, 112)
        Me.lblRagSoc.Name = "lblRagSoc"
        Me.lblRagSoc.TabIndex = 300
        Me.lblRagSoc.Text = "RAGIONE SOCIALE"
        '
        'tbCognome
        '
        Me.tbCognome.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbCognome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCognome.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCognome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbCognome.Location = New System.Drawing.Point(42, 172)
        Me.tbCognome.Name = "tbCognome"
        Me.tbCognome.ReadOnly = True
        Me.tbCognome.Size = New System.Drawing.Size(206, 24)
        Me.tbCognome.TabIndex = 102
        '
        'lblCognome
        '
        Me.lblCognome.AutoSize = True
        Me.lblCognome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCognome.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCognome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCognome.Location = New System.Drawing.Point(42, 157)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.TabIndex = 301
        Me.lblCognome.Text = "COGNOME"
        '
        'tbNome
        '
        Me.tbNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNome.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNome.Location = New System.Drawing.Point(260, 172)
        Me.tbNome.Name = "tbNome"
        Me.tbNome.ReadOnly = True
        Me.tbNome.Size = New System.Drawing.Size(206, 24)
        Me.tbNome.TabIndex = 103
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNome.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNome.Location = New System.Drawing.Point(260, 157)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.TabIndex = 302
        Me.lblNome.Text = "NOME"
        '
        'tbCodFisc
        '
        Me.tbCodFisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbCodFisc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCodFisc.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCodFisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbCodFisc.Location = New System.Drawing.Point(42, 217)
        Me.tbCodFisc.Name = "tbCodFisc"
        Me.tbCodFisc.ReadOnly = True
        Me.tbCodFisc.Size = New System.Drawing.Size(206, 24)
        Me.tbCodFisc.TabIndex = 104
        '
        'lblCodFisc
        '
        Me.lblCodFisc.AutoSize = True
        Me.lblCodFisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCodFisc.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodFisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCodFisc.Location = New System.Drawing.Point(42, 202)
        Me.lblCodFisc.Name = "lblCodFisc"
        Me.lblCodFisc.TabIndex = 303
        Me.lblCodFisc.Text = "CODICE FISCALE"
        '
        'tbIndirizzo
        '
        Me.tbIndirizzo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbIndirizzo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbIndirizzo.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIndirizzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbIndirizzo.Location = New System.Drawing.Point(42, 262)
        Me.tbIndirizzo.Name = "tbIndirizzo"
        Me.tbIndirizzo.ReadOnly = True
        Me.tbIndirizzo.Size = New System.Drawing.Size(424, 24)
        Me.tbIndirizzo.TabIndex = 105
        '
        'lblIndirizzo
        '
        Me.lblIndirizzo.AutoSize = True
        Me.lblIndirizzo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblIndirizzo.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndirizzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblIndirizzo.Location = New System.Drawing.Point(42, 247)
        Me.lblIndirizzo.Name = "lblIndirizzo"
        Me.lblIndirizzo.TabIndex = 304
        Me.lblIndirizzo.Text = "INDIRIZZO"
        '
        'tbCitta
        '
        Me.tbCitta.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbCitta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCitta.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCitta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbCitta.Location = New System.Drawing.Point(42, 307)
        Me.tbCitta.Name = "tbCitta"
        Me.tbCitta.ReadOnly = True
        Me.tbCitta.Size = New System.Drawing.Size(206, 24)
        Me.tbCitta.TabIndex = 106
        '
        'lblCitta
        '
        Me.lblCitta.AutoSize = True
        Me.lblCitta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCitta.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCitta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCitta.Location = New System.Drawing.Point(42, 292)
        Me.lblCitta.Name = "lblCitta"
        Me.lblCitta.TabIndex = 305
        Me.lblCitta.Text = "CITTA'"
        '
        'cbProvincia
        '
        Me.cbProvincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbProvincia.Enabled = False
        Me.cbProvincia.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProvincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbProvincia.FormattingEnabled = True
        Me.cbProvincia.Location = New System.Drawing.Point(260, 307)
        Me.cbProvincia.Name = "cbProvincia"
        Me.cbProvincia.Size = New System.Drawing.Size(206, 25)
        Me.cbProvincia.TabIndex = 107
        '
        'lblProvincia
        '
        Me.lblProvincia.AutoSize = True
        Me.lblProvincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblProvincia.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblProvincia.Location = New System.Drawing.Point(260, 292)
        Me.lblProvincia.Name = "lblProvincia"
        Me.lblProvincia.TabIndex = 306
        Me.lblProvincia.Text = "PROVINCIA"
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 307
        Me.lblTitAngolo.Text = "SCHEDA INDIVIDUALE"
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
        Me.lblTitScheda.TabIndex = 308
        Me.lblTitScheda.Text = "PROPRIETARI"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
        Me.pbSfondoTab.TabIndex = 309
        Me.pbSfondoTab.TabStop = False
        '
        'btnModifica
        '
        Me.btnModifica.AutoSize = True
        Me.btnModifica.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnModifica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModifica.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModifica.Location = New System.Drawing.Point(565, 312)
        Me.btnModifica.Name = "btnModifica"
        Me.btnModifica.Size = New System.Drawing.Size(80, 25)
        Me.btnModifica.TabIndex = 108
        Me.btnModifica.Text = "MODIFICA"
        Me.btnModifica.UseVisualStyleBackColor = False
        '
        'btnElimina
        '
        Me.btnElimina.AutoSize = True
        Me.btnElimina.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnElimina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnElimina.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimina.Location = New System.Drawing.Point(565, 343)
        Me.btnElimina.Name = "btnElimina"
        Me.btnElimina.Size = New System.Drawing.Size(80, 25)
        Me.btnElimina.TabIndex = 109
        Me.btnElimina.Text = "ELIMINA"
        Me.btnElimina.UseVisualStyleBackColor = False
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
        Me.btnSalva.TabIndex = 110
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        Me.btnSalva.Visible = False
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
        Me.btnAnnulla.TabIndex = 111
        Me.btnAnnulla.Text = "ANNULLA"
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
        '
        'btnCuccioli
        '
        Me.btnCuccioli.AutoSize = True
        Me.btnCuccioli.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnCuccioli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCuccioli.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCuccioli.Location = New System.Drawing.Point(550, 397)
        Me.btnCuccioli.Name = "btnCuccioli"
        Me.btnCuccioli.Size = New System.Drawing.Size(110, 30)
        Me.btnCuccioli.TabIndex = 112
        Me.btnCuccioli.Text = "CUCCIOLI"
        Me.btnCuccioli.UseVisualStyleBackColor = False
        '
        'frmProprietariDet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnCuccioli)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.btnElimina)
        Me.Controls.Add(Me.btnModifica)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblProvincia)
        Me.Controls.Add(Me.cbProvincia)
        Me.Controls.Add(Me.lblCitta)
        Me.Controls.Add(Me.tbCitta)
        Me.Controls.Add(Me.lblIndirizzo)
        Me.Controls.Add(Me.tbIndirizzo)
        Me.Controls.Add(Me.lblCodFisc)
        Me.Controls.Add(Me.tbCodFisc)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.tbNome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.tbCognome)
        Me.Controls.Add(Me.lblRagSoc)
        Me.Controls.Add(Me.tbRagSoc)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmProprietariDet"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbRagSoc As System.Windows.Forms.TextBox
    Friend WithEvents lblRagSoc As System.Windows.Forms.Label
    Friend WithEvents tbCognome As System.Windows.Forms.TextBox
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents tbNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents tbCodFisc As System.Windows.Forms.TextBox
    Friend WithEvents lblCodFisc As System.Windows.Forms.Label
    Friend WithEvents tbIndirizzo As System.Windows.Forms.TextBox
    Friend WithEvents lblIndirizzo As System.Windows.Forms.Label
    Friend WithEvents tbCitta As System.Windows.Forms.TextBox
    Friend WithEvents lblCitta As System.Windows.Forms.Label
    Friend WithEvents cbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents lblProvincia As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents btnModifica As System.Windows.Forms.Button
    Friend WithEvents btnElimina As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnCuccioli As System.Windows.Forms.Button
End Class
