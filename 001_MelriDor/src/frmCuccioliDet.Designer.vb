<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuccioliDet
    Inherits MelriDor.frmModello

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Form Windows
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Form Windows
    'Può essere modificata in Progettazione Form Windows.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCuccioliDet))
        Me.tbNome = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.chkPresente = New System.Windows.Forms.CheckBox
        Me.tbIscrittoN = New System.Windows.Forms.TextBox
        Me.tbTatuaggio = New System.Windows.Forms.TextBox
        Me.tbNote = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.tbProprietario = New System.Windows.Forms.TextBox
        Me.lblProprietario = New System.Windows.Forms.Label
        Me.tbMicrochip = New System.Windows.Forms.TextBox
        Me.lblTatuaggio = New System.Windows.Forms.Label
        Me.lblMicrochip = New System.Windows.Forms.Label
        Me.lblIscrittoN = New System.Windows.Forms.Label
        Me.cbIscritto = New System.Windows.Forms.ComboBox
        Me.lblIscritto = New System.Windows.Forms.Label
        Me.tbCeduto = New System.Windows.Forms.TextBox
        Me.lblCeduto = New System.Windows.Forms.Label
        Me.tbAcquistato = New System.Windows.Forms.TextBox
        Me.lblAcquistato = New System.Windows.Forms.Label
        Me.tbMorte = New System.Windows.Forms.TextBox
        Me.lblMorte = New System.Windows.Forms.Label
        Me.tbNascita = New System.Windows.Forms.TextBox
        Me.lblNascita = New System.Windows.Forms.Label
        Me.tbColore = New System.Windows.Forms.TextBox
        Me.lblColore = New System.Windows.Forms.Label
        Me.cbSesso = New System.Windows.Forms.ComboBox
        Me.lblSesso = New System.Windows.Forms.Label
        Me.lblTaglia = New System.Windows.Forms.Label
        Me.cbRazza = New System.Windows.Forms.ComboBox
        Me.lblRazza = New System.Windows.Forms.Label
        Me.pbFoto = New System.Windows.Forms.PictureBox
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.lblAssociaProprietario = New System.Windows.Forms.Label
        Me.lblRiproduzione = New System.Windows.Forms.Label
        Me.btnCartella = New System.Windows.Forms.Button
        Me.btnAllegati = New System.Windows.Forms.Button
        Me.btnElimina = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnModifica = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        Me.tbTaglia = New System.Windows.Forms.TextBox
        Me.cbStato = New System.Windows.Forms.ComboBox
        Me.lblStato = New System.Windows.Forms.Label
        Me.cbPedigree = New System.Windows.Forms.ComboBox
        Me.lblPedigree = New System.Windows.Forms.Label
        CType(Me.pbFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbNome
        '
        Me.tbNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNome.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNome.Location = New System.Drawing.Point(42, 82)
        Me.tbNome.Multiline = True
        Me.tbNome.Name = "tbNome"
        Me.tbNome.ReadOnly = True
        Me.tbNome.Size = New System.Drawing.Size(424, 24)
        Me.tbNome.TabIndex = 101
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNome.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNome.Location = New System.Drawing.Point(42, 67)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(56, 15)
        Me.lblNome.TabIndex = 171
        Me.lblNome.Text = "NOME"
        '
        'chkPresente
        '
        Me.chkPresente.AutoSize = True
        Me.chkPresente.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.chkPresente.Enabled = False
        Me.chkPresente.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPresente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPresente.Location = New System.Drawing.Point(538, 266)
        Me.chkPresente.Name = "chkPresente"
        Me.chkPresente.Size = New System.Drawing.Size(135, 20)
        Me.chkPresente.TabIndex = 120
        Me.chkPresente.Text = "IN ALLEVAMENTO"
        Me.chkPresente.UseVisualStyleBackColor = False
        '
        'tbIscrittoN
        '
        Me.tbIscrittoN.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbIscrittoN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbIscrittoN.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIscrittoN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbIscrittoN.Location = New System.Drawing.Point(260, 262)
        Me.tbIscrittoN.Multiline = True
        Me.tbIscrittoN.Name = "tbIscrittoN"
        Me.tbIscrittoN.ReadOnly = True
        Me.tbIscrittoN.Size = New System.Drawing.Size(206, 24)
        Me.tbIscrittoN.TabIndex = 111
        '
        'tbTatuaggio
        '
        Me.tbTatuaggio.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbTatuaggio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbTatuaggio.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTatuaggio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbTatuaggio.Location = New System.Drawing.Point(260, 307)
        Me.tbTatuaggio.Multiline = True
        Me.tbTatuaggio.Name = "tbTatuaggio"
        Me.tbTatuaggio.ReadOnly = True
        Me.tbTatuaggio.Size = New System.Drawing.Size(206, 24)
        Me.tbTatuaggio.TabIndex = 113
        '
        'tbNote
        '
        Me.tbNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbNote.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNote.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNote.Location = New System.Drawing.Point(42, 442)
        Me.tbNote.Multiline = True
        Me.tbNote.Name = "tbNote"
        Me.tbNote.ReadOnly = True
        Me.tbNote.Size = New System.Drawing.Size(424, 40)
        Me.tbNote.TabIndex = 117
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblNote.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNote.Location = New System.Drawing.Point(42, 427)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(41, 16)
        Me.lblNote.TabIndex = 147
        Me.lblNote.Text = "NOTE"
        '
        'tbProprietario
        '
        Me.tbProprietario.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbProprietario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbProprietario.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbProprietario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbProprietario.Location = New System.Drawing.Point(42, 352)
        Me.tbProprietario.Multiline = True
        Me.tbProprietario.Name = "tbProprietario"
        Me.tbProprietario.ReadOnly = True
        Me.tbProprietario.Size = New System.Drawing.Size(424, 24)
        Me.tbProprietario.TabIndex = 114
        '
        'lblProprietario
        '
        Me.lblProprietario.AutoSize = True
        Me.lblProprietario.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblProprietario.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProprietario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblProprietario.Location = New System.Drawing.Point(42, 337)
        Me.lblProprietario.Name = "lblProprietario"
        Me.lblProprietario.Size = New System.Drawing.Size(98, 16)
        Me.lblProprietario.TabIndex = 146
        Me.lblProprietario.Text = "PROPRIETARIO"
        '
        'tbMicrochip
        '
        Me.tbMicrochip.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbMicrochip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMicrochip.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMicrochip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMicrochip.Location = New System.Drawing.Point(42, 307)
        Me.tbMicrochip.Multiline = True
        Me.tbMicrochip.Name = "tbMicrochip"
        Me.tbMicrochip.ReadOnly = True
        Me.tbMicrochip.Size = New System.Drawing.Size(206, 24)
        Me.tbMicrochip.TabIndex = 112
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
        Me.lblTatuaggio.TabIndex = 144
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
        Me.lblMicrochip.TabIndex = 143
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
        Me.lblIscrittoN.TabIndex = 142
        Me.lblIscrittoN.Text = "NUMERO"
        '
        'cbIscritto
        '
        Me.cbIscritto.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbIscritto.Enabled = False
        Me.cbIscritto.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIscritto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbIscritto.FormattingEnabled = True
        Me.cbIscritto.Location = New System.Drawing.Point(42, 262)
        Me.cbIscritto.Name = "cbIscritto"
        Me.cbIscritto.Size = New System.Drawing.Size(206, 25)
        Me.cbIscritto.TabIndex = 110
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
        Me.lblIscritto.TabIndex = 141
        Me.lblIscritto.Text = "ISCRITTO AL"
        '
        'tbCeduto
        '
        Me.tbCeduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbCeduto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCeduto.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCeduto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbCeduto.Location = New System.Drawing.Point(369, 217)
        Me.tbCeduto.Multiline = True
        Me.tbCeduto.Name = "tbCeduto"
        Me.tbCeduto.ReadOnly = True
        Me.tbCeduto.Size = New System.Drawing.Size(97, 24)
        Me.tbCeduto.TabIndex = 109
        '
        'lblCeduto
        '
        Me.lblCeduto.AutoSize = True
        Me.lblCeduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCeduto.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCeduto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCeduto.Location = New System.Drawing.Point(369, 202)
        Me.lblCeduto.Name = "lblCeduto"
        Me.lblCeduto.Size = New System.Drawing.Size(57, 16)
        Me.lblCeduto.TabIndex = 140
        Me.lblCeduto.Text = "CEDUTO"
        '
        'tbAcquistato
        '
        Me.tbAcquistato.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbAcquistato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbAcquistato.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAcquistato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbAcquistato.Location = New System.Drawing.Point(260, 217)
        Me.tbAcquistato.Multiline = True
        Me.tbAcquistato.Name = "tbAcquistato"
        Me.tbAcquistato.ReadOnly = True
        Me.tbAcquistato.Size = New System.Drawing.Size(97, 24)
        Me.tbAcquistato.TabIndex = 108
        '
        'lblAcquistato
        '
        Me.lblAcquistato.AutoSize = True
        Me.lblAcquistato.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblAcquistato.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcquistato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAcquistato.Location = New System.Drawing.Point(260, 202)
        Me.lblAcquistato.Name = "lblAcquistato"
        Me.lblAcquistato.Size = New System.Drawing.Size(87, 16)
        Me.lblAcquistato.TabIndex = 139
        Me.lblAcquistato.Text = "ACQUISTATO"
        '
        'tbMorte
        '
        Me.tbMorte.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbMorte.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMorte.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMorte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMorte.Location = New System.Drawing.Point(151, 217)
        Me.tbMorte.Multiline = True
        Me.tbMorte.Name = "tbMorte"
        Me.tbMorte.ReadOnly = True
        Me.tbMorte.Size = New System.Drawing.Size(97, 24)
        Me.tbMorte.TabIndex = 107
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
        Me.lblMorte.TabIndex = 138
        Me.lblMorte.Text = "MORTE"
        '
        'tbNascita
        '
        Me.tbNascita.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbNascita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbNascita.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNascita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbNascita.Location = New System.Drawing.Point(42, 217)
        Me.tbNascita.Multiline = True
        Me.tbNascita.Name = "tbNascita"
        Me.tbNascita.ReadOnly = True
        Me.tbNascita.Size = New System.Drawing.Size(97, 24)
        Me.tbNascita.TabIndex = 106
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
        Me.lblNascita.TabIndex = 137
        Me.lblNascita.Text = "NASCITA"
        '
        'tbColore
        '
        Me.tbColore.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbColore.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbColore.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbColore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbColore.Location = New System.Drawing.Point(104, 172)
        Me.tbColore.Multiline = True
        Me.tbColore.Name = "tbColore"
        Me.tbColore.ReadOnly = True
        Me.tbColore.Size = New System.Drawing.Size(362, 24)
        Me.tbColore.TabIndex = 105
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
        Me.lblColore.TabIndex = 136
        Me.lblColore.Text = "COLORE"
        '
        'cbSesso
        '
        Me.cbSesso.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbSesso.Enabled = False
        Me.cbSesso.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSesso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbSesso.FormattingEnabled = True
        Me.cbSesso.Location = New System.Drawing.Point(42, 172)
        Me.cbSesso.Name = "cbSesso"
        Me.cbSesso.Size = New System.Drawing.Size(50, 25)
        Me.cbSesso.TabIndex = 104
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
        Me.lblSesso.TabIndex = 135
        Me.lblSesso.Text = "SESSO"
        '
        'lblTaglia
        '
        Me.lblTaglia.AutoSize = True
        Me.lblTaglia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTaglia.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaglia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTaglia.Location = New System.Drawing.Point(260, 112)
        Me.lblTaglia.Name = "lblTaglia"
        Me.lblTaglia.Size = New System.Drawing.Size(54, 16)
        Me.lblTaglia.TabIndex = 134
        Me.lblTaglia.Text = "TAGLIA"
        '
        'cbRazza
        '
        Me.cbRazza.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbRazza.Enabled = False
        Me.cbRazza.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRazza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbRazza.FormattingEnabled = True
        Me.cbRazza.Location = New System.Drawing.Point(42, 127)
        Me.cbRazza.Name = "cbRazza"
        Me.cbRazza.Size = New System.Drawing.Size(206, 25)
        Me.cbRazza.TabIndex = 102
        '
        'lblRazza
        '
        Me.lblRazza.AutoSize = True
        Me.lblRazza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRazza.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRazza.Location = New System.Drawing.Point(42, 112)
        Me.lblRazza.Name = "lblRazza"
        Me.lblRazza.Size = New System.Drawing.Size(48, 16)
        Me.lblRazza.TabIndex = 133
        Me.lblRazza.Text = "RAZZA"
        '
        'pbFoto
        '
        Me.pbFoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pbFoto.Location = New System.Drawing.Point(520, 120)
        Me.pbFoto.Name = "pbFoto"
        Me.pbFoto.Size = New System.Drawing.Size(171, 120)
        Me.pbFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFoto.TabIndex = 131
        Me.pbFoto.TabStop = False
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 129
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
        Me.lblTitScheda.TabIndex = 128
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
        Me.pbSfondoTab.TabIndex = 126
        Me.pbSfondoTab.TabStop = False
        '
        'lblAssociaProprietario
        '
        Me.lblAssociaProprietario.AutoSize = True
        Me.lblAssociaProprietario.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblAssociaProprietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAssociaProprietario.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssociaProprietario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAssociaProprietario.Location = New System.Drawing.Point(42, 491)
        Me.lblAssociaProprietario.Name = "lblAssociaProprietario"
        Me.lblAssociaProprietario.Size = New System.Drawing.Size(154, 16)
        Me.lblAssociaProprietario.TabIndex = 118
        Me.lblAssociaProprietario.Text = "ASSOCIA PROPRIETARIO"
        '
        'lblRiproduzione
        '
        Me.lblRiproduzione.AutoSize = True
        Me.lblRiproduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRiproduzione.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRiproduzione.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiproduzione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRiproduzione.Location = New System.Drawing.Point(252, 491)
        Me.lblRiproduzione.Name = "lblRiproduzione"
        Me.lblRiproduzione.Size = New System.Drawing.Size(175, 16)
        Me.lblRiproduzione.TabIndex = 119
        Me.lblRiproduzione.Text = "INSERISCI IN RIPRODUZIONE"
        '
        'btnCartella
        '
        Me.btnCartella.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnCartella.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCartella.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCartella.Location = New System.Drawing.Point(550, 435)
        Me.btnCartella.Name = "btnCartella"
        Me.btnCartella.Size = New System.Drawing.Size(110, 55)
        Me.btnCartella.TabIndex = 126
        Me.btnCartella.Text = "CARTELLA SANITARIA"
        Me.btnCartella.UseVisualStyleBackColor = False
        '
        'btnAllegati
        '
        Me.btnAllegati.AutoSize = True
        Me.btnAllegati.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnAllegati.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAllegati.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllegati.Location = New System.Drawing.Point(550, 397)
        Me.btnAllegati.Name = "btnAllegati"
        Me.btnAllegati.Size = New System.Drawing.Size(110, 30)
        Me.btnAllegati.TabIndex = 125
        Me.btnAllegati.Text = "ALLEGATI"
        Me.btnAllegati.UseVisualStyleBackColor = False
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
        Me.btnElimina.TabIndex = 122
        Me.btnElimina.Text = "ELIMINA"
        Me.btnElimina.UseVisualStyleBackColor = False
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
        Me.btnAnnulla.TabIndex = 124
        Me.btnAnnulla.Text = "ANNULLA"
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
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
        Me.btnModifica.TabIndex = 121
        Me.btnModifica.Text = "MODIFICA"
        Me.btnModifica.UseVisualStyleBackColor = False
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
        Me.btnSalva.TabIndex = 123
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        Me.btnSalva.Visible = False
        '
        'tbTaglia
        '
        Me.tbTaglia.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbTaglia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbTaglia.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTaglia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbTaglia.Location = New System.Drawing.Point(260, 127)
        Me.tbTaglia.Name = "tbTaglia"
        Me.tbTaglia.ReadOnly = True
        Me.tbTaglia.Size = New System.Drawing.Size(206, 24)
        Me.tbTaglia.TabIndex = 1115
        '
        'cbStato
        '
        Me.cbStato.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbStato.Enabled = False
        Me.cbStato.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbStato.FormattingEnabled = True
        Me.cbStato.Location = New System.Drawing.Point(42, 397)
        Me.cbStato.Name = "cbStato"
        Me.cbStato.Size = New System.Drawing.Size(206, 25)
        Me.cbStato.TabIndex = 115
        '
        'lblStato
        '
        Me.lblStato.AutoSize = True
        Me.lblStato.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblStato.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblStato.Location = New System.Drawing.Point(42, 382)
        Me.lblStato.Name = "lblStato"
        Me.lblStato.Size = New System.Drawing.Size(49, 16)
        Me.lblStato.TabIndex = 1117
        Me.lblStato.Text = "STATO"
        '
        'cbPedigree
        '
        Me.cbPedigree.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbPedigree.Enabled = False
        Me.cbPedigree.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPedigree.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbPedigree.FormattingEnabled = True
        Me.cbPedigree.Location = New System.Drawing.Point(260, 397)
        Me.cbPedigree.Name = "cbPedigree"
        Me.cbPedigree.Size = New System.Drawing.Size(206, 25)
        Me.cbPedigree.TabIndex = 116
        '
        'lblPedigree
        '
        Me.lblPedigree.AutoSize = True
        Me.lblPedigree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblPedigree.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPedigree.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPedigree.Location = New System.Drawing.Point(260, 382)
        Me.lblPedigree.Name = "lblPedigree"
        Me.lblPedigree.Size = New System.Drawing.Size(67, 16)
        Me.lblPedigree.TabIndex = 1119
        Me.lblPedigree.Text = "PEDIGREE"
        '
        'frmCuccioliDet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.cbPedigree)
        Me.Controls.Add(Me.lblPedigree)
        Me.Controls.Add(Me.cbStato)
        Me.Controls.Add(Me.lblStato)
        Me.Controls.Add(Me.tbTaglia)
        Me.Controls.Add(Me.btnCartella)
        Me.Controls.Add(Me.btnAllegati)
        Me.Controls.Add(Me.btnElimina)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnModifica)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.lblRiproduzione)
        Me.Controls.Add(Me.lblAssociaProprietario)
        Me.Controls.Add(Me.tbNome)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.chkPresente)
        Me.Controls.Add(Me.tbIscrittoN)
        Me.Controls.Add(Me.tbTatuaggio)
        Me.Controls.Add(Me.tbNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.tbProprietario)
        Me.Controls.Add(Me.lblProprietario)
        Me.Controls.Add(Me.tbMicrochip)
        Me.Controls.Add(Me.lblTatuaggio)
        Me.Controls.Add(Me.lblMicrochip)
        Me.Controls.Add(Me.lblIscrittoN)
        Me.Controls.Add(Me.cbIscritto)
        Me.Controls.Add(Me.lblIscritto)
        Me.Controls.Add(Me.tbCeduto)
        Me.Controls.Add(Me.lblCeduto)
        Me.Controls.Add(Me.tbAcquistato)
        Me.Controls.Add(Me.lblAcquistato)
        Me.Controls.Add(Me.tbMorte)
        Me.Controls.Add(Me.lblMorte)
        Me.Controls.Add(Me.tbNascita)
        Me.Controls.Add(Me.lblNascita)
        Me.Controls.Add(Me.tbColore)
        Me.Controls.Add(Me.lblColore)
        Me.Controls.Add(Me.cbSesso)
        Me.Controls.Add(Me.lblSesso)
        Me.Controls.Add(Me.lblTaglia)
        Me.Controls.Add(Me.cbRazza)
        Me.Controls.Add(Me.lblRazza)
        Me.Controls.Add(Me.pbFoto)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmCuccioliDet"
        CType(Me.pbFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents chkPresente As System.Windows.Forms.CheckBox
    Friend WithEvents tbIscrittoN As System.Windows.Forms.TextBox
    Friend WithEvents tbTatuaggio As System.Windows.Forms.TextBox
    Friend WithEvents tbNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents tbProprietario As System.Windows.Forms.TextBox
    Friend WithEvents lblProprietario As System.Windows.Forms.Label
    Friend WithEvents tbMicrochip As System.Windows.Forms.TextBox
    Friend WithEvents lblTatuaggio As System.Windows.Forms.Label
    Friend WithEvents lblMicrochip As System.Windows.Forms.Label
    Friend WithEvents lblIscrittoN As System.Windows.Forms.Label
    Friend WithEvents cbIscritto As System.Windows.Forms.ComboBox
    Friend WithEvents lblIscritto As System.Windows.Forms.Label
    Friend WithEvents tbCeduto As System.Windows.Forms.TextBox
    Friend WithEvents lblCeduto As System.Windows.Forms.Label
    Friend WithEvents tbAcquistato As System.Windows.Forms.TextBox
    Friend WithEvents lblAcquistato As System.Windows.Forms.Label
    Friend WithEvents tbMorte As System.Windows.Forms.TextBox
    Friend WithEvents lblMorte As System.Windows.Forms.Label
    Friend WithEvents tbNascita As System.Windows.Forms.TextBox
    Friend WithEvents lblNascita As System.Windows.Forms.Label
    Friend WithEvents tbColore As System.Windows.Forms.TextBox
    Friend WithEvents lblColore As System.Windows.Forms.Label
    Friend WithEvents cbSesso As System.Windows.Forms.ComboBox
    Friend WithEvents lblSesso As System.Windows.Forms.Label
    Friend WithEvents lblTaglia As System.Windows.Forms.Label
    Friend WithEvents cbRazza As System.Windows.Forms.ComboBox
    Friend WithEvents lblRazza As System.Windows.Forms.Label
    Friend WithEvents pbFoto As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblAssociaProprietario As System.Windows.Forms.Label
    Friend WithEvents lblRiproduzione As System.Windows.Forms.Label
    Friend WithEvents btnCartella As System.Windows.Forms.Button
    Friend WithEvents btnAllegati As System.Windows.Forms.Button
    Friend WithEvents btnElimina As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnModifica As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents tbTaglia As System.Windows.Forms.TextBox
    Friend WithEvents cbStato As System.Windows.Forms.ComboBox
    Friend WithEvents lblStato As System.Windows.Forms.Label
    Friend WithEvents cbPedigree As System.Windows.Forms.ComboBox
    Friend WithEvents lblPedigree As System.Windows.Forms.Label
End Class
