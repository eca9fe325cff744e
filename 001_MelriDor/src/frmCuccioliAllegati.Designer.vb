<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCuccioliAllegati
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCuccioliAllegati))
        Me.dgvRicerca = New System.Windows.Forms.DataGridView()
        Me.lblTitAngolo = New System.Windows.Forms.Label()
        Me.lblTitScheda = New System.Windows.Forms.Label()
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox()
        Me.lblTitNome = New System.Windows.Forms.Label()
        Me.pbFoto = New System.Windows.Forms.PictureBox()
        Me.btnElimina = New System.Windows.Forms.Button()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.btnTorna = New System.Windows.Forms.Button()
        Me.lblDescrizione = New System.Windows.Forms.Label()
        Me.tbDescrizione = New System.Windows.Forms.TextBox()
        Me.ofdAllegato = New System.Windows.Forms.OpenFileDialog()
        CType(Me.dgvRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvRicerca
        '
        Me.dgvRicerca.AllowUserToAddRows = False
        Me.dgvRicerca.AllowUserToDeleteRows = False
        Me.dgvRicerca.AllowUserToResizeColumns = False
        Me.dgvRicerca.AllowUserToResizeRows = False
        Me.dgvRicerca.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvRicerca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvRicerca.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRicerca.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRicerca.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRicerca.Location = New System.Drawing.Point(42, 157)
        Me.dgvRicerca.Name = "dgvRicerca"
        Me.dgvRicerca.ReadOnly = True
        Me.dgvRicerca.RowHeadersVisible = False
        Me.dgvRicerca.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvRicerca.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRicerca.Size = New System.Drawing.Size(424, 245)
        Me.dgvRicerca.TabIndex = 100
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 59)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 240
        Me.lblTitAngolo.Text = "ALLEGATI"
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
        Me.lblTitScheda.TabIndex = 239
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
        Me.pbSfondoTab.TabIndex = 237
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
        Me.lblTitNome.TabIndex = 247
        '
        'pbFoto
        '
        Me.pbFoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pbFoto.Location = New System.Drawing.Point(505, 157)
        Me.pbFoto.Name = "pbFoto"
        Me.pbFoto.Size = New System.Drawing.Size(205, 245)
        Me.pbFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFoto.TabIndex = 249
        Me.pbFoto.TabStop = False
        '
        'btnElimina
        '
        Me.btnElimina.AutoSize = True
        Me.btnElimina.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnElimina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnElimina.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimina.Location = New System.Drawing.Point(42, 126)
        Me.btnElimina.Name = "btnElimina"
        Me.btnElimina.Size = New System.Drawing.Size(80, 25)
        Me.btnElimina.TabIndex = 103
        Me.btnElimina.Text = "ELIMINA"
        Me.btnElimina.UseVisualStyleBackColor = False
        '
        'btnAggiungi
        '
        Me.btnAggiungi.AutoSize = True
        Me.btnAggiungi.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnAggiungi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAggiungi.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggiungi.Location = New System.Drawing.Point(386, 126)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(80, 25)
        Me.btnAggiungi.TabIndex = 102
        Me.btnAggiungi.Text = "AGGIUNGI"
        Me.btnAggiungi.UseVisualStyleBackColor = False
        '
        'btnTorna
        '
        Me.btnTorna.AutoSize = True
        Me.btnTorna.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnTorna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTorna.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTorna.Location = New System.Drawing.Point(179, 126)
        Me.btnTorna.Name = "btnTorna"
        Me.btnTorna.Size = New System.Drawing.Size(150, 25)
        Me.btnTorna.TabIndex = 200
        Me.btnTorna.Text = "TORNA ALLA SCHEDA"
        Me.btnTorna.UseVisualStyleBackColor = False
        '
        'lblDescrizione
        '
        Me.lblDescrizione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDescrizione.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescrizione.Location = New System.Drawing.Point(42, 412)
        Me.lblDescrizione.Name = "lblDescrizione"
        Me.lblDescrizione.Size = New System.Drawing.Size(100, 15)
        Me.lblDescrizione.TabIndex = 171
        Me.lblDescrizione.Text = "DESCRIZIONE"
        '
        'tbDescrizione
        '
        Me.tbDescrizione.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescrizione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbDescrizione.Location = New System.Drawing.Point(42, 427)
        Me.tbDescrizione.Name = "tbDescrizione"
        Me.tbDescrizione.Size = New System.Drawing.Size(424, 24)
        Me.tbDescrizione.TabIndex = 101
        '
        'frmCuccioliAllegati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.tbDescrizione)
        Me.Controls.Add(Me.lblDescrizione)
        Me.Controls.Add(Me.btnTorna)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.btnElimina)
        Me.Controls.Add(Me.pbFoto)
        Me.Controls.Add(Me.lblTitNome)
        Me.Controls.Add(Me.dgvRicerca)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmCuccioliAllegati"
        CType(Me.dgvRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvRicerca As System.Windows.Forms.DataGridView
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitNome As System.Windows.Forms.Label
    Friend WithEvents pbFoto As System.Windows.Forms.PictureBox
    Friend WithEvents btnElimina As System.Windows.Forms.Button
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
    Friend WithEvents btnTorna As System.Windows.Forms.Button
    Friend WithEvents lblDescrizione As System.Windows.Forms.Label
    Friend WithEvents tbDescrizione As System.Windows.Forms.TextBox
    Friend WithEvents ofdAllegato As System.Windows.Forms.OpenFileDialog
End Class
