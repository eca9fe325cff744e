<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAffissiAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAffissiAdd))
        Me.tbPIva = New System.Windows.Forms.TextBox
        Me.lblPIva = New System.Windows.Forms.Label
        Me.tbCodFisc = New System.Windows.Forms.TextBox
        Me.lblCodFisc = New System.Windows.Forms.Label
        Me.tbAffisso = New System.Windows.Forms.TextBox
        Me.lblAffisso = New System.Windows.Forms.Label
        Me.lblTitAngolo = New System.Windows.Forms.Label
        Me.lblTitScheda = New System.Windows.Forms.Label
        Me.pbSfondoTab = New System.Windows.Forms.PictureBox
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnSalva = New System.Windows.Forms.Button
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbPIva
        '
        Me.tbPIva.BackColor = System.Drawing.Color.White
        Me.tbPIva.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbPIva.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbPIva.Location = New System.Drawing.Point(42, 217)
        Me.tbPIva.MaxLength = 11
        Me.tbPIva.Name = "tbPIva"
        Me.tbPIva.Size = New System.Drawing.Size(186, 24)
        Me.tbPIva.TabIndex = 103
        '
        'lblPIva
        '
        Me.lblPIva.AutoSize = True
        Me.lblPIva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblPIva.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPIva.Location = New System.Drawing.Point(42, 202)
        Me.lblPIva.Name = "lblPIva"
        Me.lblPIva.Size = New System.Drawing.Size(41, 16)
        Me.lblPIva.TabIndex = 312
        Me.lblPIva.Text = "P. IVA"
        '
        'tbCodFisc
        '
        Me.tbCodFisc.BackColor = System.Drawing.Color.White
        Me.tbCodFisc.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCodFisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbCodFisc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbCodFisc.MaxLength = 16
        Me.tbCodFisc.Location = New System.Drawing.Point(42, 172)
        Me.tbCodFisc.Name = "tbCodFisc"
        Me.tbCodFisc.Size = New System.Drawing.Size(186, 24)
        Me.tbCodFisc.TabIndex = 102
        '
        'lblCodFisc
        '
        Me.lblCodFisc.AutoSize = True
        Me.lblCodFisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblCodFisc.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodFisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCodFisc.Location = New System.Drawing.Point(42, 157)
        Me.lblCodFisc.Name = "lblCodFisc"
        Me.lblCodFisc.Size = New System.Drawing.Size(56, 16)
        Me.lblCodFisc.TabIndex = 306
        Me.lblCodFisc.Text = "COD. FISCALE"
        '
        'tbAffisso
        '
        Me.tbAffisso.BackColor = System.Drawing.Color.White
        Me.tbAffisso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbAffisso.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAffisso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tbAffisso.Location = New System.Drawing.Point(42, 127)
        Me.tbAffisso.Name = "tbAffisso"
        Me.tbAffisso.Size = New System.Drawing.Size(424, 24)
        Me.tbAffisso.TabIndex = 101
        '
        'lblAffisso
        '
        Me.lblAffisso.AutoSize = True
        Me.lblAffisso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblAffisso.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAffisso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAffisso.Location = New System.Drawing.Point(42, 112)
        Me.lblAffisso.Name = "lblAffisso"
        Me.lblAffisso.Size = New System.Drawing.Size(48, 16)
        Me.lblAffisso.TabIndex = 299
        Me.lblAffisso.Text = "AFFISSO"
        '
        'lblTitAngolo
        '
        Me.lblTitAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblTitAngolo.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitAngolo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitAngolo.Location = New System.Drawing.Point(505, 62)
        Me.lblTitAngolo.Name = "lblTitAngolo"
        Me.lblTitAngolo.Size = New System.Drawing.Size(205, 25)
        Me.lblTitAngolo.TabIndex = 298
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
        Me.lblTitScheda.TabIndex = 297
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
        Me.pbSfondoTab.TabIndex = 295
        Me.pbSfondoTab.TabStop = False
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
        Me.btnAnnulla.TabIndex = 105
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
        Me.btnSalva.TabIndex = 104
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        '
        'frmAffissiAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.tbPIva)
        Me.Controls.Add(Me.lblPIva)
        Me.Controls.Add(Me.tbCodFisc)
        Me.Controls.Add(Me.lblCodFisc)
        Me.Controls.Add(Me.tbAffisso)
        Me.Controls.Add(Me.lblAffisso)
        Me.Controls.Add(Me.lblTitAngolo)
        Me.Controls.Add(Me.lblTitScheda)
        Me.Controls.Add(Me.pbSfondoTab)
        Me.Name = "frmAffissiAdd"
        CType(Me.pbSfondoTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbPIva As System.Windows.Forms.TextBox
    Friend WithEvents lblPIva As System.Windows.Forms.Label
    Friend WithEvents tbCodFisc As System.Windows.Forms.TextBox
    Friend WithEvents lblCodFisc As System.Windows.Forms.Label
    Friend WithEvents tbAffisso As System.Windows.Forms.TextBox
    Friend WithEvents lblAffisso As System.Windows.Forms.Label
    Friend WithEvents lblTitAngolo As System.Windows.Forms.Label
    Friend WithEvents lblTitScheda As System.Windows.Forms.Label
    Friend WithEvents pbSfondoTab As System.Windows.Forms.PictureBox

    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
End Class
