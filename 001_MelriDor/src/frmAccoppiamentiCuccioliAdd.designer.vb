<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccoppiamentiCuccioliAdd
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccoppiamentiCuccioliAdd))
        Me.tbNome = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.tbIscrittoN = New System.Windows.Forms.TextBox
        Me.tbTatuaggio = New System.Windows.Forms.TextBox
        Me.tbNote = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.tbMicrochip = New System.Windows.Forms.TextBox
        Me.lblTatuaggio = New System.Windows.Forms.Label
        Me.lblMicrochip = New System.Windows.Forms.Label
        Me.lblIscrittoN = New System.Windows.Forms.Label
        Me.cbIscritto = New System.Windows.Forms.ComboBox
        Me.lblIscritto = New System.Windows.Forms.Label
        Me.tbMorte = New System.Windows.Forms.TextBox
        Me.lblMorte = New System.Windows.Forms.Label
        Me.tbNascita = New System.Windows.Forms.TextBox
        Me.lblNascita = New System.Windows.Forms.Label
        Me.tbColore = New System.Windows.Forms.TextBox
        Me.lblColore = New System.Windows.Forms.Label
        Me.cbSesso = New System.Windows.Forms.ComboBox
        Me.lblSesso = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.lblTitNome = New System.Windows.Forms.Label
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbNome
        '
        Me.tbNome.BackColor = System.Drawing.Color.White
        Me.tbNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNome.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNome.Location = New System.Drawing.Point(42, 127)
        Me.tbNome.Name = "tbNome"
        Me.tbNome.Size = New System.Drawing.Size(424, 24)
        Me.tbNome.TabIndex = 101
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNome.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNome.Location = New System.Drawing.Point(42, 112)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(56, 15)
        Me.lblNome.TabIndex = 206
        Me.lblNome.Text = "NOME"
        '
        'tbIscrittoN
        '
        Me.tbIscrittoN.BackColor = System.Drawing.Color.White
        Me.tbIscrittoN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbIscrittoN.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIscrittoN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbIscrittoN.Location = New System.Drawing.Point(260, 262)
        Me.tbIscrittoN.Name = "tbIscrittoN"
        Me.tbIscrittoN.Size = New System.Drawing.Size(206, 24)
        Me.tbIscrittoN.TabIndex = 107
        '
        'tbTatuaggio
        '
        Me.tbTatuaggio.BackColor = System.Drawing.Color.White
        Me.tbTatuaggio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbTatuaggio.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTatuaggio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbTatuaggio.Location = New System.Drawing.Point(260, 307)
        Me.tbTatuaggio.Name = "tbTatuaggio"
        Me.tbTatuaggio.Size = New System.Drawing.Size(206, 24)
        Me.tbTatuaggio.TabIndex = 109
        '
        'tbNote
        '
        Me.tbNote.BackColor = System.Drawing.Color.White
        Me.tbNote.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNote.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNote.Location = New System.Drawing.Point(42, 352)
        Me.tbNote.Multiline = True
        Me.tbNote.Name = "tbNote"
        Me.tbNote.Size = New System.Drawing.Size(424, 48)
        Me.tbNote.TabIndex = 110
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNote.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNote.Location = New System.Drawing.Point(42, 337)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(41, 16)
        Me.lblNote.TabIndex = 205
        Me.lblNote.Text = "NOTE"
        '
        'tbMicrochip
        '
        Me.tbMicrochip.BackColor = System.Drawing.Color.White
        Me.tbMicrochip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMicrochip.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMicrochip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMicrochip.Location = New System.Drawing.Point(42, 307)
        Me.tbMicrochip.Name = "tbMicrochip"
        Me.tbMicrochip.Size = New System.Drawing.Size(206, 24)
        Me.tbMicrochip.TabIndex = 108
        '
        'lblTatuaggio
        '
        Me.lblTatuaggio.AutoSize = True
        Me.lblTatuaggio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTatuaggio.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTatuaggio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTatuaggio.Location = New System.Drawing.Point(260, 292)
        Me.lblTatuaggio.Name = "lblTatuaggio"
        Me.lblTatuaggio.Size = New System.Drawing.Size(81, 16)
        Me.lblTatuaggio.TabIndex = 204
        Me.lblTatuaggio.Text = "TATUAGGIO"
        '
        'lblMicrochip
        '
        Me.lblMicrochip.AutoSize = True
        Me.lblMicrochip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblMicrochip.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicrochip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMicrochip.Location = New System.Drawing.Point(42, 292)
        Me.lblMicrochip.Name = "lblMicrochip"
        Me.lblMicrochip.Size = New System.Drawing.Size(77, 16)
        Me.lblMicrochip.TabIndex = 203
        Me.lblMicrochip.Text = "MICROCHIP"
        '
        'lblIscrittoN
        '
        Me.lblIscrittoN.AutoSize = True
        Me.lblIscrittoN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblIscrittoN.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIscrittoN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblIscrittoN.Location = New System.Drawing.Point(260, 247)
        Me.lblIscrittoN.Name = "lblIscrittoN"
        Me.lblIscrittoN.Size = New System.Drawing.Size(60, 16)
        Me.lblIscrittoN.TabIndex = 202
        Me.lblIscrittoN.Text = "NUMERO"
        '
        'cbIscritto
        '
        Me.cbIscritto.BackColor = System.Drawing.Color.White
        Me.cbIscritto.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIscritto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbIscritto.FormattingEnabled = True
        Me.cbIscritto.Location = New System.Drawing.Point(42, 262)
        Me.cbIscritto.Name = "cbIscritto"
        Me.cbIscritto.Size = New System.Drawing.Size(206, 25)
        Me.cbIscritto.TabIndex = 106
        '
        'lblIscritto
        '
        Me.lblIscritto.AutoSize = True
        Me.lblIscritto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblIscritto.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIscritto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblIscritto.Location = New System.Drawing.Point(42, 247)
        Me.lblIscritto.Name = "lblIscritto"
        Me.lblIscritto.Size = New System.Drawing.Size(83, 16)
        Me.lblIscritto.TabIndex = 201
        Me.lblIscritto.Text = "ISCRITTO AL"
        '
        'tbMorte
        '
        Me.tbMorte.BackColor = System.Drawing.Color.White
        Me.tbMorte.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMorte.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMorte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMorte.Location = New System.Drawing.Point(151, 217)
        Me.tbMorte.Name = "tbMorte"
        Me.tbMorte.Size = New System.Drawing.Size(97, 24)
        Me.tbMorte.TabIndex = 105
        '
        'lblMorte
        '
        Me.lblMorte.AutoSize = True
        Me.lblMorte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblMorte.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMorte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMorte.Location = New System.Drawing.Point(151, 202)
        Me.lblMorte.Name = "lblMorte"
        Me.lblMorte.Size = New System.Drawing.Size(51, 16)
        Me.lblMorte.TabIndex = 198
        Me.lblMorte.Text = "MORTE"
        '
        'tbNascita
        '
        Me.tbNascita.BackColor = System.Drawing.Color.White
        Me.tbNascita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNascita.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNascita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNascita.Location = New System.Drawing.Point(42, 217)
        Me.tbNascita.Name = "tbNascita"
        Me.tbNascita.Size = New System.Drawing.Size(97, 24)
        Me.tbNascita.TabIndex = 104
        '
        'lblNascita
        '
        Me.lblNascita.AutoSize = True
        Me.lblNascita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNascita.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNascita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNascita.Location = New System.Drawing.Point(42, 202)
        Me.lblNascita.Name = "lblNascita"
        Me.lblNascita.Size = New System.Drawing.Size(62, 16)
        Me.lblNascita.TabIndex = 197
        Me.lblNascita.Text = "NASCITA"
        '
        'tbColore
        '
        Me.tbColore.BackColor = System.Drawing.Color.White
        Me.tbColore.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbColore.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbColore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbColore.Location = New System.Drawing.Point(104, 172)
        Me.tbColore.Name = "tbColore"
        Me.tbColore.Size = New System.Drawing.Size(362, 24)
        Me.tbColore.TabIndex = 103
        '
        'lblColore
        '
        Me.lblColore.AutoSize = True
        Me.lblColore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblColore.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblColore.Location = New System.Drawing.Point(104, 157)
        Me.lblColore.Name = "lblColore"
        Me.lblColore.Size = New System.Drawing.Size(56, 16)
        Me.lblColore.TabIndex = 196
        Me.lblColore.Text = "COLORE"
        '
        'cbSesso
        '
        Me.cbSesso.BackColor = System.Drawing.Color.White
        Me.cbSesso.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSesso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbSesso.FormattingEnabled = True
        Me.cbSesso.Location = New System.Drawing.Point(42, 172)
        Me.cbSesso.Name = "cbSesso"
        Me.cbSesso.Size = New System.Drawing.Size(50, 25)
        Me.cbSesso.TabIndex = 102
        '
        'lblSesso
        '
        Me.lblSesso.AutoSize = True
        Me.lblSesso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblSesso.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSesso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSesso.Location = New System.Drawing.Point(42, 157)
        Me.lblSesso.Name = "lblSesso"
        Me.lblSesso.Size = New System.Drawing.Size(45, 16)
        Me.lblSesso.TabIndex = 195
        Me.lblSesso.Text = "SESSO"
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 192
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
        Me.lblTitScheda.TabIndex = 191
        Me.lblTitScheda.Text = "CUCCIOLI"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
        Me.pbSfondoTab.TabIndex = 189
        Me.pbSfondoTab.TabStop = False
        '
        'lblTitNome
        '
        Me.lblTitNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTitNome.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitNome.Location = New System.Drawing.Point(42, 67)
        Me.lblTitNome.Name = "lblTitNome"
        Me.lblTitNome.Size = New System.Drawing.Size(360, 45)
        Me.lblTitNome.TabIndex = 207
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
        Me.btnAnnulla.TabIndex = 209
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
        Me.btnSalva.TabIndex = 208
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        '
        'frmAccoppiamentiCuccioliAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.lblTitNome)
        Me.Controls.Add(Me.tbNome)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.tbIscrittoN)
        Me.Controls.Add(Me.tbTatuaggio)
        Me.Controls.Add(Me.tbNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.tbMicrochip)
        Me.Controls.Add(Me.lblTatuaggio)
        Me.Controls.Add(Me.lblMicrochip)
        Me.Controls.Add(Me.lblIscrittoN)
        Me.Controls.Add(Me.cbIscritto)
        Me.Controls.Add(Me.lblIscritto)
        Me.Controls.Add(Me.tbMorte)
        Me.Controls.Add(Me.lblMorte)
        Me.Controls.Add(Me.tbNascita)
        Me.Controls.Add(Me.lblNascita)
        Me.Controls.Add(Me.tbColore)
        Me.Controls.Add(Me.lblColore)
        Me.Controls.Add(Me.cbSesso)
        Me.Controls.Add(Me.lblSesso)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmAccoppiamentiCuccioliAdd"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents tbIscrittoN As System.Windows.Forms.TextBox
    Friend WithEvents tbTatuaggio As System.Windows.Forms.TextBox
    Friend WithEvents tbNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents tbMicrochip As System.Windows.Forms.TextBox
    Friend WithEvents lblTatuaggio As System.Windows.Forms.Label
    Friend WithEvents lblMicrochip As System.Windows.Forms.Label
    Friend WithEvents lblIscrittoN As System.Windows.Forms.Label
    Friend WithEvents cbIscritto As System.Windows.Forms.ComboBox
    Friend WithEvents lblIscritto As System.Windows.Forms.Label
    Friend WithEvents tbMorte As System.Windows.Forms.TextBox
    Friend WithEvents lblMorte As System.Windows.Forms.Label
    Friend WithEvents tbNascita As System.Windows.Forms.TextBox
    Friend WithEvents lblNascita As System.Windows.Forms.Label
    Friend WithEvents tbColore As System.Windows.Forms.TextBox
    Friend WithEvents lblColore As System.Windows.Forms.Label
    Friend WithEvents cbSesso As System.Windows.Forms.ComboBox
    Friend WithEvents lblSesso As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitNome As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
End Class
