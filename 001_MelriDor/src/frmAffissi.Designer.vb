<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAffissi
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAffissi))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgvRicerca = New System.Windows.Forms.DataGridView
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.dgvRazze = New System.Windows.Forms.DataGridView
        Me.lblRazza = New System.Windows.Forms.Label
        Me.btnAggiungi = New System.Windows.Forms.Button
        CType(Me.dgvRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRazze, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.dgvRicerca.Location = New System.Drawing.Point(42, 127)
        Me.dgvRicerca.Name = "dgvRicerca"
        Me.dgvRicerca.ReadOnly = True
        Me.dgvRicerca.RowHeadersVisible = False
        Me.dgvRicerca.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvRicerca.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRicerca.Size = New System.Drawing.Size(660, 150)
        Me.dgvRicerca.TabIndex = 100
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 230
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
        Me.lblTitScheda.TabIndex = 229
        Me.lblTitScheda.Text = "AFFISSI"
        Me.lblTitScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSfondoTab
        '
        Me.pbSfondoTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pbSfondoTab.BackgroundImage = CType(resources.GetObject("pbSfondoTab.BackgroundImage"), System.Drawing.Image)
        Me.pbSfondoTab.Location = New System.Drawing.Point(15, 15)
        Me.pbSfondoTab.Name = "pbSfondoTab"
        Me.pbSfondoTab.Size = New System.Drawing.Size(715, 504)
        Me.pbSfondoTab.TabIndex = 227
        Me.pbSfondoTab.TabStop = False
        '
        'dgvRazze
        '
        Me.dgvRazze.AllowUserToAddRows = False
        Me.dgvRazze.AllowUserToDeleteRows = False
        Me.dgvRazze.AllowUserToResizeColumns = False
        Me.dgvRazze.AllowUserToResizeRows = False
        Me.dgvRazze.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.dgvRazze.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvRazze.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRazze.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRazze.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRazze.Location = New System.Drawing.Point(42, 347)
        Me.dgvRazze.Name = "dgvRazze"
        Me.dgvRazze.ReadOnly = True
        Me.dgvRazze.RowHeadersVisible = False
        Me.dgvRazze.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvRazze.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRazze.Size = New System.Drawing.Size(660, 150)
        Me.dgvRazze.TabIndex = 102
        '
        'lblRazza
        '
        Me.lblRazza.AutoSize = True
        Me.lblRazza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblRazza.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRazza.Location = New System.Drawing.Point(42, 327)
        Me.lblRazza.Name = "lblRazza"
        Me.lblRazza.Size = New System.Drawing.Size(208, 18)
        Me.lblRazza.TabIndex = 233
        Me.lblRazza.Text = "RAZZE CON QUESTO AFFISSO"
        '
        'btnAggiungi
        '
        Me.btnAggiungi.AutoSize = True
        Me.btnAggiungi.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnAggiungi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAggiungi.Font = New System.Drawing.Font("Perpetua Titling MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggiungi.Location = New System.Drawing.Point(617, 96)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(85, 25)
        Me.btnAggiungi.TabIndex = 101
        Me.btnAggiungi.Text = "AGGIUNGI"
        Me.btnAggiungi.UseVisualStyleBackColor = False
        '
        'frmAffissi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.lblRazza)
        Me.Controls.Add(Me.dgvRazze)
        Me.Controls.Add(Me.dgvRicerca)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmAffissi"
        CType(Me.dgvRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRazze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvRicerca As System.Windows.Forms.DataGridView
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox
    Friend WithEvents dgvRazze As System.Windows.Forms.DataGridView
    Friend WithEvents lblRazza As System.Windows.Forms.Label
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
End Class
