<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitAngolo = New System.Windows.Forms.Label()
        Me.lblTitScheda = New System.Windows.Forms.Label()
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox()
        Me.lblTitNome = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnEliminaVarie = New System.Windows.Forms.Button()
        Me.btnEliminaVac = New System.Windows.Forms.Button()
        Me.btnEliminaSv = New System.Windows.Forms.Button()
        Me.btnEliminaModA = New System.Windows.Forms.Button()
        Me.btnEliminaModB = New System.Windows.Forms.Button()
        Me.lblModB = New System.Windows.Forms.Label()
        Me.dgvModB = New System.Windows.Forms.DataGridView()
        Me.lblModA = New System.Windows.Forms.Label()
        Me.dgvModA = New System.Windows.Forms.DataGridView()
        Me.lblVarie = New System.Windows.Forms.Label()
        Me.dgvVarie = New System.Windows.Forms.DataGridView()
        Me.lblVaccinazioni = New System.Windows.Forms.Label()
        Me.dgvVaccinazioni = New System.Windows.Forms.DataGridView()
        Me.lblSverminazione = New System.Windows.Forms.Label()
        Me.dgvSverminazioni = New System.Windows.Forms.DataGridView()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvModB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvModA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvVarie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvVaccinazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSverminazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 232
        Me.lblTitAngolo.Text = "SCADENZE"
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
        Me.lblTitScheda.TabIndex = 231
        Me.lblTitScheda.Text = "HOME"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 505)
        Me.pbSfondoTab.TabIndex = 229
        Me.pbSfondoTab.TabStop = False
        '
        'lblTitNome
        '
        Me.lblTitNome.AutoSize = True
        Me.lblTitNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblTitNome.Font = New System.Drawing.Font("Perpetua Titling MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitNome.Location = New System.Drawing.Point(42, 67)
        Me.lblTitNome.Name = "lblTitNome"
        Me.lblTitNome.Size = New System.Drawing.Size(198, 20)
        Me.lblTitNome.TabIndex = 233
        Me.lblTitNome.Text = "RIEPILOGO SCADENZE"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnEliminaVarie)
        Me.Panel1.Controls.Add(Me.btnEliminaVac)
        Me.Panel1.Controls.Add(Me.btnEliminaSv)
        Me.Panel1.Controls.Add(Me.btnEliminaModA)
        Me.Panel1.Controls.Add(Me.btnEliminaModB)
        Me.Panel1.Controls.Add(Me.lblModB)
        Me.Panel1.Controls.Add(Me.dgvModB)
        Me.Panel1.Controls.Add(Me.lblModA)
        Me.Panel1.Controls.Add(Me.dgvModA)
        Me.Panel1.Controls.Add(Me.lblVarie)
        Me.Panel1.Controls.Add(Me.dgvVarie)
        Me.Panel1.Controls.Add(Me.lblVaccinazioni)
        Me.Panel1.Controls.Add(Me.dgvVaccinazioni)
        Me.Panel1.Controls.Add(Me.lblSverminazione)
        Me.Panel1.Controls.Add(Me.dgvSverminazioni)
        Me.Panel1.Location = New System.Drawing.Point(36, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 415)
        Me.Panel1.TabIndex = 234
        '
        'btnEliminaVarie
        '
        Me.btnEliminaVarie.AutoSize = True
        Me.btnEliminaVarie.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnEliminaVarie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminaVarie.Enabled = False
        Me.btnEliminaVarie.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminaVarie.Location = New System.Drawing.Point(576, 367)
        Me.btnEliminaVarie.Name = "btnEliminaVarie"
        Me.btnEliminaVarie.Size = New System.Drawing.Size(80, 25)
        Me.btnEliminaVarie.TabIndex = 272
        Me.btnEliminaVarie.Text = "ELIMINA"
        Me.btnEliminaVarie.UseVisualStyleBackColor = False
        '
        'btnEliminaVac
        '
        Me.btnEliminaVac.AutoSize = True
        Me.btnEliminaVac.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnEliminaVac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminaVac.Enabled = False
        Me.btnEliminaVac.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminaVac.Location = New System.Drawing.Point(574, 185)
        Me.btnEliminaVac.Name = "btnEliminaVac"
        Me.btnEliminaVac.Size = New System.Drawing.Size(80, 25)
        Me.btnEliminaVac.TabIndex = 271
        Me.btnEliminaVac.Text = "ELIMINA"
        Me.btnEliminaVac.UseVisualStyleBackColor = False
        '
        'btnEliminaSv
        '
        Me.btnEliminaSv.AutoSize = True
        Me.btnEliminaSv.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnEliminaSv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminaSv.Enabled = False
        Me.btnEliminaSv.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminaSv.Location = New System.Drawing.Point(240, 185)
        Me.btnEliminaSv.Name = "btnEliminaSv"
        Me.btnEliminaSv.Size = New System.Drawing.Size(80, 25)
        Me.btnEliminaSv.TabIndex = 270
        Me.btnEliminaSv.Text = "ELIMINA"
        Me.btnEliminaSv.UseVisualStyleBackColor = False
        '
        'btnEliminaModA
        '
        Me.btnEliminaModA.AutoSize = True
        Me.btnEliminaModA.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnEliminaModA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminaModA.Enabled = False
        Me.btnEliminaModA.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminaModA.Location = New System.Drawing.Point(240, 3)
        Me.btnEliminaModA.Name = "btnEliminaModA"
        Me.btnEliminaModA.Size = New System.Drawing.Size(80, 25)
        Me.btnEliminaModA.TabIndex = 269
        Me.btnEliminaModA.Text = "ELIMINA"
        Me.btnEliminaModA.UseVisualStyleBackColor = False
        '
        'btnEliminaModB
        '
        Me.btnEliminaModB.AutoSize = True
        Me.btnEliminaModB.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnEliminaModB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminaModB.Enabled = False
        Me.btnEliminaModB.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminaModB.Location = New System.Drawing.Point(574, 1)
        Me.btnEliminaModB.Name = "btnEliminaModB"
        Me.btnEliminaModB.Size = New System.Drawing.Size(80, 25)
        Me.btnEliminaModB.TabIndex = 268
        Me.btnEliminaModB.Text = "ELIMINA"
        Me.btnEliminaModB.UseVisualStyleBackColor = False
        '
        'lblModB
        '
        Me.lblModB.AutoSize = True
        Me.lblModB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblModB.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblModB.Location = New System.Drawing.Point(340, 8)
        Me.lblModB.Name = "lblModB"
        Me.lblModB.Size = New System.Drawing.Size(94, 18)
        Me.lblModB.TabIndex = 267
        Me.lblModB.Text = "MODELLI ""B"""
        '
        'dgvModB
        '
        Me.dgvModB.AllowUserToAddRows = False
        Me.dgvModB.AllowUserToDeleteRows = False
        Me.dgvModB.AllowUserToResizeColumns = False
        Me.dgvModB.AllowUserToResizeRows = False
        Me.dgvModB.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvModB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvModB.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvModB.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvModB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvModB.Location = New System.Drawing.Point(339, 29)
        Me.dgvModB.Name = "dgvModB"
        Me.dgvModB.ReadOnly = True
        Me.dgvModB.RowHeadersVisible = False
        Me.dgvModB.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvModB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvModB.Size = New System.Drawing.Size(315, 150)
        Me.dgvModB.TabIndex = 102
        '
        'lblModA
        '
        Me.lblModA.AutoSize = True
        Me.lblModA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblModA.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblModA.Location = New System.Drawing.Point(6, 8)
        Me.lblModA.Name = "lblModA"
        Me.lblModA.Size = New System.Drawing.Size(95, 18)
        Me.lblModA.TabIndex = 266
        Me.lblModA.Text = "MODELLI ""A"""
        '
        'dgvModA
        '
        Me.dgvModA.AllowUserToAddRows = False
        Me.dgvModA.AllowUserToDeleteRows = False
        Me.dgvModA.AllowUserToResizeColumns = False
        Me.dgvModA.AllowUserToResizeRows = False
        Me.dgvModA.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvModA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvModA.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvModA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvModA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvModA.Location = New System.Drawing.Point(5, 29)
        Me.dgvModA.Name = "dgvModA"
        Me.dgvModA.ReadOnly = True
        Me.dgvModA.RowHeadersVisible = False
        Me.dgvModA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvModA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvModA.Size = New System.Drawing.Size(315, 150)
        Me.dgvModA.TabIndex = 101
        '
        'lblVarie
        '
        Me.lblVarie.AutoSize = True
        Me.lblVarie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblVarie.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVarie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblVarie.Location = New System.Drawing.Point(6, 373)
        Me.lblVarie.Name = "lblVarie"
        Me.lblVarie.Size = New System.Drawing.Size(50, 18)
        Me.lblVarie.TabIndex = 263
        Me.lblVarie.Text = "VARIE"
        '
        'dgvVarie
        '
        Me.dgvVarie.AllowUserToAddRows = False
        Me.dgvVarie.AllowUserToDeleteRows = False
        Me.dgvVarie.AllowUserToResizeColumns = False
        Me.dgvVarie.AllowUserToResizeRows = False
        Me.dgvVarie.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvVarie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvVarie.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVarie.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvVarie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVarie.Location = New System.Drawing.Point(6, 393)
        Me.dgvVarie.Name = "dgvVarie"
        Me.dgvVarie.ReadOnly = True
        Me.dgvVarie.RowHeadersVisible = False
        Me.dgvVarie.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvVarie.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVarie.Size = New System.Drawing.Size(650, 150)
        Me.dgvVarie.TabIndex = 105
        '
        'lblVaccinazioni
        '
        Me.lblVaccinazioni.AutoSize = True
        Me.lblVaccinazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblVaccinazioni.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVaccinazioni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblVaccinazioni.Location = New System.Drawing.Point(340, 190)
        Me.lblVaccinazioni.Name = "lblVaccinazioni"
        Me.lblVaccinazioni.Size = New System.Drawing.Size(113, 18)
        Me.lblVaccinazioni.TabIndex = 262
        Me.lblVaccinazioni.Text = "VACCINAZIONI"
        '
        'dgvVaccinazioni
        '
        Me.dgvVaccinazioni.AllowUserToAddRows = False
        Me.dgvVaccinazioni.AllowUserToDeleteRows = False
        Me.dgvVaccinazioni.AllowUserToResizeColumns = False
        Me.dgvVaccinazioni.AllowUserToResizeRows = False
        Me.dgvVaccinazioni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvVaccinazioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvVaccinazioni.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVaccinazioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvVaccinazioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVaccinazioni.Location = New System.Drawing.Point(340, 211)
        Me.dgvVaccinazioni.Name = "dgvVaccinazioni"
        Me.dgvVaccinazioni.ReadOnly = True
        Me.dgvVaccinazioni.RowHeadersVisible = False
        Me.dgvVaccinazioni.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvVaccinazioni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVaccinazioni.Size = New System.Drawing.Size(315, 150)
        Me.dgvVaccinazioni.TabIndex = 104
        '
        'lblSverminazione
        '
        Me.lblSverminazione.AutoSize = True
        Me.lblSverminazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblSverminazione.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSverminazione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSverminazione.Location = New System.Drawing.Point(6, 190)
        Me.lblSverminazione.Name = "lblSverminazione"
        Me.lblSverminazione.Size = New System.Drawing.Size(123, 18)
        Me.lblSverminazione.TabIndex = 261
        Me.lblSverminazione.Text = "SVERMINAZIONI"
        '
        'dgvSverminazioni
        '
        Me.dgvSverminazioni.AllowUserToAddRows = False
        Me.dgvSverminazioni.AllowUserToDeleteRows = False
        Me.dgvSverminazioni.AllowUserToResizeColumns = False
        Me.dgvSverminazioni.AllowUserToResizeRows = False
        Me.dgvSverminazioni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvSverminazioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSverminazioni.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSverminazioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSverminazioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSverminazioni.Location = New System.Drawing.Point(6, 211)
        Me.dgvSverminazioni.Name = "dgvSverminazioni"
        Me.dgvSverminazioni.ReadOnly = True
        Me.dgvSverminazioni.RowHeadersVisible = False
        Me.dgvSverminazioni.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvSverminazioni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSverminazioni.Size = New System.Drawing.Size(315, 150)
        Me.dgvSverminazioni.TabIndex = 103
        '
        'frmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblTitNome)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmHome"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvModB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvModA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvVarie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvVaccinazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSverminazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitNome As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblVarie As System.Windows.Forms.Label
    Friend WithEvents dgvVarie As System.Windows.Forms.DataGridView
    Friend WithEvents lblVaccinazioni As System.Windows.Forms.Label
    Friend WithEvents dgvVaccinazioni As System.Windows.Forms.DataGridView
    Friend WithEvents lblSverminazione As System.Windows.Forms.Label
    Friend WithEvents dgvSverminazioni As System.Windows.Forms.DataGridView
    Friend WithEvents lblModB As System.Windows.Forms.Label
    Friend WithEvents dgvModB As System.Windows.Forms.DataGridView
    Friend WithEvents lblModA As System.Windows.Forms.Label
    Friend WithEvents dgvModA As System.Windows.Forms.DataGridView
    Friend WithEvents btnEliminaVarie As System.Windows.Forms.Button
    Friend WithEvents btnEliminaVac As System.Windows.Forms.Button
    Friend WithEvents btnEliminaSv As System.Windows.Forms.Button
    Friend WithEvents btnEliminaModA As System.Windows.Forms.Button
    Friend WithEvents btnEliminaModB As System.Windows.Forms.Button
End Class
