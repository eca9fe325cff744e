<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivation
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblCode = New System.Windows.Forms.TextBox
        Me.txtSblocco1 = New System.Windows.Forms.TextBox
        Me.txtSblocco2 = New System.Windows.Forms.TextBox
        Me.txtSblocco3 = New System.Windows.Forms.TextBox
        Me.txtSblocco4 = New System.Windows.Forms.TextBox
        Me.txtSblocco5 = New System.Windows.Forms.TextBox
        Me.cmdSblocca = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.NavajoWhite
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Location = New System.Drawing.Point(513, 245)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Annulla"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(108, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(283, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Contattare l'amministratore per ottenere il codice di sblocco"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(111, 25)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(409, 35)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "Comunicare il codice sotto riportato (sono tutte maiuscole) ed immettere il codice" & _
            " di sblocco fornito nelle caselle sottostanti"
        '
        'lblCode
        '
        Me.lblCode.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCode.Font = New System.Drawing.Font("Franklin Gothic Heavy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode.ForeColor = System.Drawing.Color.Black
        Me.lblCode.Location = New System.Drawing.Point(111, 79)
        Me.lblCode.Multiline = True
        Me.lblCode.Name = "lblCode"
        Me.lblCode.ReadOnly = True
        Me.lblCode.Size = New System.Drawing.Size(409, 35)
        Me.lblCode.TabIndex = 5
        Me.lblCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSblocco1
        '
        Me.txtSblocco1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSblocco1.Location = New System.Drawing.Point(111, 129)
        Me.txtSblocco1.MaxLength = 5
        Me.txtSblocco1.Name = "txtSblocco1"
        Me.txtSblocco1.Size = New System.Drawing.Size(77, 20)
        Me.txtSblocco1.TabIndex = 1
        Me.txtSblocco1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSblocco2
        '
        Me.txtSblocco2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSblocco2.Location = New System.Drawing.Point(194, 129)
        Me.txtSblocco2.MaxLength = 5
        Me.txtSblocco2.Name = "txtSblocco2"
        Me.txtSblocco2.Size = New System.Drawing.Size(77, 20)
        Me.txtSblocco2.TabIndex = 2
        Me.txtSblocco2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSblocco3
        '
        Me.txtSblocco3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSblocco3.Location = New System.Drawing.Point(277, 129)
        Me.txtSblocco3.MaxLength = 5
        Me.txtSblocco3.Name = "txtSblocco3"
        Me.txtSblocco3.Size = New System.Drawing.Size(77, 20)
        Me.txtSblocco3.TabIndex = 3
        Me.txtSblocco3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSblocco4
        '
        Me.txtSblocco4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSblocco4.Location = New System.Drawing.Point(360, 129)
        Me.txtSblocco4.MaxLength = 5
        Me.txtSblocco4.Name = "txtSblocco4"
        Me.txtSblocco4.Size = New System.Drawing.Size(77, 20)
        Me.txtSblocco4.TabIndex = 4
        Me.txtSblocco4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSblocco5
        '
        Me.txtSblocco5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSblocco5.Location = New System.Drawing.Point(443, 129)
        Me.txtSblocco5.MaxLength = 5
        Me.txtSblocco5.Name = "txtSblocco5"
        Me.txtSblocco5.Size = New System.Drawing.Size(77, 20)
        Me.txtSblocco5.TabIndex = 5
        Me.txtSblocco5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSblocca
        '
        Me.cmdSblocca.BackColor = System.Drawing.Color.NavajoWhite
        Me.cmdSblocca.Enabled = False
        Me.cmdSblocca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSblocca.ForeColor = System.Drawing.Color.Black
        Me.cmdSblocca.Location = New System.Drawing.Point(111, 155)
        Me.cmdSblocca.Name = "cmdSblocca"
        Me.cmdSblocca.Size = New System.Drawing.Size(160, 22)
        Me.cmdSblocca.TabIndex = 6
        Me.cmdSblocca.Text = "Attiva"
        Me.cmdSblocca.UseVisualStyleBackColor = False
        '
        'frmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(607, 281)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSblocca)
        Me.Controls.Add(Me.txtSblocco5)
        Me.Controls.Add(Me.txtSblocco4)
        Me.Controls.Add(Me.txtSblocco3)
        Me.Controls.Add(Me.txtSblocco2)
        Me.Controls.Add(Me.txtSblocco1)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCancel)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Name = "frmActivation"
        Me.Text = "Attivazione"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSblocco1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSblocco2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSblocco3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSblocco4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSblocco5 As System.Windows.Forms.TextBox
    Friend WithEvents cmdSblocca As System.Windows.Forms.Button
End Class
