<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccoppiamentiDet
    Inherits frmModello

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccoppiamentiDet))
        Me.tbMorti = New System.Windows.Forms.TextBox
        Me.lblMorti = New System.Windows.Forms.Label
        Me.tbFemmine = New System.Windows.Forms.TextBox
        Me.tbMaschi = New System.Windows.Forms.TextBox
        Me.lblFemmine = New System.Windows.Forms.Label
        Me.lblMaschi = New System.Windows.Forms.Label
        Me.lblStallone = New System.Windows.Forms.Label
        Me.tbDataCaloreF = New System.Windows.Forms.TextBox
        Me.tbDataCaloreI = New System.Windows.Forms.TextBox
        Me.tbNote = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.lblDataCaloreF = New System.Windows.Forms.Label
        Me.lblDataCaloreI = New System.Windows.Forms.Label
        Me.lblTitNome = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.cbStallone = New System.Windows.Forms.ComboBox
        Me.tbDataAccoppiamentoF = New System.Windows.Forms.TextBox
        Me.tbDataAccoppiamentoI = New System.Windows.Forms.TextBox
        Me.lblDataAccoppiamentoF = New System.Windows.Forms.Label
        Me.lblDataAccoppiamentoI = New System.Windows.Forms.Label
        Me.cbEsito = New System.Windows.Forms.ComboBox
        Me.lblEsito = New System.Windows.Forms.Label
        Me.tbDataNascita = New System.Windows.Forms.TextBox
        Me.lblDataNascita = New System.Windows.Forms.Label
        Me.chkCesareo = New System.Windows.Forms.CheckBox
        Me.btnCuccioli = New System.Windows.Forms.Button
        Me.btnElimina = New System.Windows.Forms.Button
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnModifica = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbMorti
        '
        Me.tbMorti.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbMorti.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMorti.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMorti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMorti.Location = New System.Drawing.Point(42, 397)
        Me.tbMorti.Name = "tbMorti"
        Me.tbMorti.ReadOnly = True
        Me.tbMorti.Size = New System.Drawing.Size(206, 24)
        Me.tbMorti.TabIndex = 110
        '
        'lblMorti
        '
        Me.lblMorti.AutoSize = True
        Me.lblMorti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblMorti.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMorti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMorti.Location = New System.Drawing.Point(42, 382)
        Me.lblMorti.Name = "lblMorti"
        Me.lblMorti.Size = New System.Drawing.Size(48, 16)
        Me.lblMorti.TabIndex = 238
        Me.lblMorti.Text = "MORTI"
        '
        'tbFemmine
        '
        Me.tbFemmine.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbFemmine.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbFemmine.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFemmine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbFemmine.Location = New System.Drawing.Point(260, 352)
        Me.tbFemmine.Name = "tbFemmine"
        Me.tbFemmine.ReadOnly = True
        Me.tbFemmine.Size = New System.Drawing.Size(206, 24)
        Me.tbFemmine.TabIndex = 109
        '
        'tbMaschi
        '
        Me.tbMaschi.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbMaschi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbMaschi.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMaschi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbMaschi.Location = New System.Drawing.Point(42, 352)
        Me.tbMaschi.Name = "tbMaschi"
        Me.tbMaschi.ReadOnly = True
        Me.tbMaschi.Size = New System.Drawing.Size(206, 24)
        Me.tbMaschi.TabIndex = 108
        '
        'lblFemmine
        '
        Me.lblFemmine.AutoSize = True
        Me.lblFemmine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblFemmine.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFemmine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFemmine.Location = New System.Drawing.Point(260, 337)
        Me.lblFemmine.Name = "lblFemmine"
        Me.lblFemmine.Size = New System.Drawing.Size(63, 16)
        Me.lblFemmine.TabIndex = 237
        Me.lblFemmine.Text = "FEMMINE"
        '
        'lblMaschi
        '
        Me.lblMaschi.AutoSize = True
        Me.lblMaschi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblMaschi.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaschi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMaschi.Location = New System.Drawing.Point(42, 337)
        Me.lblMaschi.Name = "lblMaschi"
        Me.lblMaschi.Size = New System.Drawing.Size(56, 16)
        Me.lblMaschi.TabIndex = 236
        Me.lblMaschi.Text = "MASCHI"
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
        Me.lblStallone.TabIndex = 229
        Me.lblStallone.Text = "STALLONE"
        '
        'tbDataCaloreF
        '
        Me.tbDataCaloreF.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbDataCaloreF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataCaloreF.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataCaloreF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataCaloreF.Location = New System.Drawing.Point(260, 127)
        Me.tbDataCaloreF.Name = "tbDataCaloreF"
        Me.tbDataCaloreF.ReadOnly = True
        Me.tbDataCaloreF.Size = New System.Drawing.Size(206, 24)
        Me.tbDataCaloreF.TabIndex = 102
        '
        'tbDataCaloreI
        '
        Me.tbDataCaloreI.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbDataCaloreI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataCaloreI.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataCaloreI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataCaloreI.Location = New System.Drawing.Point(42, 127)
        Me.tbDataCaloreI.Name = "tbDataCaloreI"
        Me.tbDataCaloreI.ReadOnly = True
        Me.tbDataCaloreI.Size = New System.Drawing.Size(206, 24)
        Me.tbDataCaloreI.TabIndex = 101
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
        Me.tbNote.Size = New System.Drawing.Size(424, 48)
        Me.tbNote.TabIndex = 112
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
        Me.lblNote.TabIndex = 226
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
        Me.lblDataCaloreF.TabIndex = 225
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
        Me.lblDataCaloreI.TabIndex = 224
        Me.lblDataCaloreI.Text = "DATA INIZIO CALORE"
        '
        'lblTitNome
        '
        Me.lblTitNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTitNome.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitNome.Location = New System.Drawing.Point(42, 67)
        Me.lblTitNome.Name = "lblTitNome"
        Me.lblTitNome.Size = New System.Drawing.Size(360, 45)
        Me.lblTitNome.TabIndex = 223
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 222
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
        Me.pbSfondoTab.TabIndex = 220
        Me.pbSfondoTab.TabStop = False
        '
        'lblTitScheda
        '
        Me.lblTitScheda.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitScheda.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitScheda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitScheda.Location = New System.Drawing.Point(19, 22)
        Me.lblTitScheda.Name = "lblTitScheda"
        Me.lblTitScheda.Size = New System.Drawing.Size(205, 25)
        Me.lblTitScheda.TabIndex = 240
        Me.lblTitScheda.Text = "ACCOPPIAMENTI"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbStallone
        '
        Me.cbStallone.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbStallone.Enabled = False
        Me.cbStallone.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStallone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbStallone.FormattingEnabled = True
        Me.cbStallone.Location = New System.Drawing.Point(42, 172)
        Me.cbStallone.Name = "cbStallone"
        Me.cbStallone.Size = New System.Drawing.Size(424, 25)
        Me.cbStallone.TabIndex = 103
        '
        'tbDataAccoppiamentoF
        '
        Me.tbDataAccoppiamentoF.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbDataAccoppiamentoF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataAccoppiamentoF.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataAccoppiamentoF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataAccoppiamentoF.Location = New System.Drawing.Point(260, 217)
        Me.tbDataAccoppiamentoF.Name = "tbDataAccoppiamentoF"
        Me.tbDataAccoppiamentoF.ReadOnly = True
        Me.tbDataAccoppiamentoF.Size = New System.Drawing.Size(206, 24)
        Me.tbDataAccoppiamentoF.TabIndex = 105
        '
        'tbDataAccoppiamentoI
        '
        Me.tbDataAccoppiamentoI.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbDataAccoppiamentoI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataAccoppiamentoI.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataAccoppiamentoI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataAccoppiamentoI.Location = New System.Drawing.Point(42, 217)
        Me.tbDataAccoppiamentoI.Name = "tbDataAccoppiamentoI"
        Me.tbDataAccoppiamentoI.ReadOnly = True
        Me.tbDataAccoppiamentoI.Size = New System.Drawing.Size(206, 24)
        Me.tbDataAccoppiamentoI.TabIndex = 104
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
        Me.lblDataAccoppiamentoF.TabIndex = 245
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
        Me.lblDataAccoppiamentoI.TabIndex = 244
        Me.lblDataAccoppiamentoI.Text = "DATA PRIMA MONTA"
        '
        'cbEsito
        '
        Me.cbEsito.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.cbEsito.Enabled = False
        Me.cbEsito.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEsito.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbEsito.FormattingEnabled = True
        Me.cbEsito.Location = New System.Drawing.Point(42, 262)
        Me.cbEsito.Name = "cbEsito"
        Me.cbEsito.Size = New System.Drawing.Size(206, 25)
        Me.cbEsito.TabIndex = 106
        '
        'lblEsito
        '
        Me.lblEsito.AutoSize = True
        Me.lblEsito.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblEsito.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsito.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEsito.Location = New System.Drawing.Point(42, 247)
        Me.lblEsito.Name = "lblEsito"
        Me.lblEsito.Size = New System.Drawing.Size(43, 16)
        Me.lblEsito.TabIndex = 247
        Me.lblEsito.Text = "ESITO"
        '
        'tbDataNascita
        '
        Me.tbDataNascita.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.tbDataNascita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbDataNascita.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDataNascita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDataNascita.Location = New System.Drawing.Point(42, 307)
        Me.tbDataNascita.Name = "tbDataNascita"
        Me.tbDataNascita.ReadOnly = True
        Me.tbDataNascita.Size = New System.Drawing.Size(206, 24)
        Me.tbDataNascita.TabIndex = 107
        '
        'lblDataNascita
        '
        Me.lblDataNascita.AutoSize = True
        Me.lblDataNascita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDataNascita.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataNascita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDataNascita.Location = New System.Drawing.Point(42, 292)
        Me.lblDataNascita.Name = "lblDataNascita"
        Me.lblDataNascita.Size = New System.Drawing.Size(116, 16)
        Me.lblDataNascita.TabIndex = 250
        Me.lblDataNascita.Text = "DATA DI NASCITA"
        '
        'chkCesareo
        '
        Me.chkCesareo.AutoSize = True
        Me.chkCesareo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.chkCesareo.Enabled = False
        Me.chkCesareo.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCesareo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCesareo.Location = New System.Drawing.Point(260, 397)
        Me.chkCesareo.Name = "chkCesareo"
        Me.chkCesareo.Size = New System.Drawing.Size(127, 20)
        Me.chkCesareo.TabIndex = 111
        Me.chkCesareo.Text = "PARTO CESAREO"
        Me.chkCesareo.UseVisualStyleBackColor = False
        '
        'btnCuccioli
        '
        Me.btnCuccioli.AutoSize = True
        Me.btnCuccioli.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnCuccioli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCuccioli.Enabled = False
        Me.btnCuccioli.Font = New System.Drawing.Font("Perpetua Titling MT", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCuccioli.Location = New System.Drawing.Point(550, 397)
        Me.btnCuccioli.Name = "btnCuccioli"
        Me.btnCuccioli.Size = New System.Drawing.Size(110, 30)
        Me.btnCuccioli.TabIndex = 117
        Me.btnCuccioli.Text = "CUCCIOLI"
        Me.btnCuccioli.UseVisualStyleBackColor = False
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
        Me.btnElimina.TabIndex = 114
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
        Me.btnAnnulla.TabIndex = 116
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
        Me.btnModifica.TabIndex = 113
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
        Me.btnSalva.TabIndex = 115
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        Me.btnSalva.Visible = False
        '
        'frmAccoppiamentiDet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnCuccioli)
        Me.Controls.Add(Me.btnElimina)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnModifica)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.chkCesareo)
        Me.Controls.Add(Me.tbDataNascita)
        Me.Controls.Add(Me.lblDataNascita)
        Me.Controls.Add(Me.cbEsito)
        Me.Controls.Add(Me.lblEsito)
        Me.Controls.Add(Me.tbDataAccoppiamentoF)
        Me.Controls.Add(Me.tbDataAccoppiamentoI)
        Me.Controls.Add(Me.lblDataAccoppiamentoF)
        Me.Controls.Add(Me.lblDataAccoppiamentoI)
        Me.Controls.Add(Me.cbStallone)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.tbMorti)
        Me.Controls.Add(Me.lblMorti)
        Me.Controls.Add(Me.tbFemmine)
        Me.Controls.Add(Me.tbMaschi)
        Me.Controls.Add(Me.lblFemmine)
        Me.Controls.Add(Me.lblMaschi)
        Me.Controls.Add(Me.lblStallone)
        Me.Controls.Add(Me.tbDataCaloreF)
        Me.Controls.Add(Me.tbDataCaloreI)
        Me.Controls.Add(Me.tbNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblDataCaloreF)
        Me.Controls.Add(Me.lblDataCaloreI)
        Me.Controls.Add(Me.lblTitNome)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmAccoppiamentiDet"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbMorti As System.Windows.Forms.TextBox
    Friend WithEvents lblMorti As System.Windows.Forms.Label
    Friend WithEvents tbFemmine As System.Windows.Forms.TextBox
    Friend WithEvents tbMaschi As System.Windows.Forms.TextBox
    Friend WithEvents lblFemmine As System.Windows.Forms.Label
    Friend WithEvents lblMaschi As System.Windows.Forms.Label
    Friend WithEvents lblStallone As System.Windows.Forms.Label
    Friend WithEvents tbDataCaloreF As System.Windows.Forms.TextBox
    Friend WithEvents tbDataCaloreI As System.Windows.Forms.TextBox
    Friend WithEvents tbNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblDataCaloreF As System.Windows.Forms.Label
    Friend WithEvents lblDataCaloreI As System.Windows.Forms.Label
    Friend WithEvents lblTitNome As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents cbStallone As System.Windows.Forms.ComboBox
    Friend WithEvents tbDataAccoppiamentoF As System.Windows.Forms.TextBox
    Friend WithEvents tbDataAccoppiamentoI As System.Windows.Forms.TextBox
    Friend WithEvents lblDataAccoppiamentoF As System.Windows.Forms.Label
    Friend WithEvents lblDataAccoppiamentoI As System.Windows.Forms.Label
    Friend WithEvents cbEsito As System.Windows.Forms.ComboBox
    Friend WithEvents lblEsito As System.Windows.Forms.Label
    Friend WithEvents tbDataNascita As System.Windows.Forms.TextBox
    Friend WithEvents lblDataNascita As System.Windows.Forms.Label
    Friend WithEvents chkCesareo As System.Windows.Forms.CheckBox
    Friend WithEvents btnCuccioli As System.Windows.Forms.Button
    Friend WithEvents btnElimina As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnModifica As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
End Class
