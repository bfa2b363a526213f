<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScegliRicongiunzione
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSegli = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.PnPeriodi = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CKDomanda97StudioCavallo96 = New System.Windows.Forms.RadioButton()
        Me.CKDomanda97StudioDopo96 = New System.Windows.Forms.RadioButton()
        Me.CKDomanda97StudioPrima96 = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        Me.PnPeriodi.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdSegli)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(447, 34)
        Me.Panel1.TabIndex = 109
        '
        'CmdSegli
        '
        Me.CmdSegli.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSegli.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSegli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSegli.ForeColor = System.Drawing.Color.Black
        Me.CmdSegli.Location = New System.Drawing.Point(0, 0)
        Me.CmdSegli.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdSegli.Name = "CmdSegli"
        Me.CmdSegli.Size = New System.Drawing.Size(100, 30)
        Me.CmdSegli.TabIndex = 3
        Me.CmdSegli.Text = "Scegli"
        Me.CmdSegli.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(343, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(100, 30)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'PnPeriodi
        '
        Me.PnPeriodi.BackColor = System.Drawing.Color.Transparent
        Me.PnPeriodi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnPeriodi.Controls.Add(Me.Label1)
        Me.PnPeriodi.Controls.Add(Me.CKDomanda97StudioCavallo96)
        Me.PnPeriodi.Controls.Add(Me.CKDomanda97StudioDopo96)
        Me.PnPeriodi.Controls.Add(Me.CKDomanda97StudioPrima96)
        Me.PnPeriodi.Enabled = False
        Me.PnPeriodi.Location = New System.Drawing.Point(25, 43)
        Me.PnPeriodi.Name = "PnPeriodi"
        Me.PnPeriodi.Size = New System.Drawing.Size(385, 152)
        Me.PnPeriodi.TabIndex = 168
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 33)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "Indicare il periodo da ricongiungere"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CKDomanda97StudioCavallo96
        '
        Me.CKDomanda97StudioCavallo96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CKDomanda97StudioCavallo96.Enabled = False
        Me.CKDomanda97StudioCavallo96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKDomanda97StudioCavallo96.Location = New System.Drawing.Point(20, 104)
        Me.CKDomanda97StudioCavallo96.Margin = New System.Windows.Forms.Padding(4)
        Me.CKDomanda97StudioCavallo96.Name = "CKDomanda97StudioCavallo96"
        Me.CKDomanda97StudioCavallo96.Size = New System.Drawing.Size(332, 27)
        Me.CKDomanda97StudioCavallo96.TabIndex = 169
        Me.CKDomanda97StudioCavallo96.Text = "A cavallo del 1996"
        Me.CKDomanda97StudioCavallo96.UseVisualStyleBackColor = False
        '
        'CKDomanda97StudioDopo96
        '
        Me.CKDomanda97StudioDopo96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CKDomanda97StudioDopo96.Checked = True
        Me.CKDomanda97StudioDopo96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKDomanda97StudioDopo96.Location = New System.Drawing.Point(20, 70)
        Me.CKDomanda97StudioDopo96.Margin = New System.Windows.Forms.Padding(4)
        Me.CKDomanda97StudioDopo96.Name = "CKDomanda97StudioDopo96"
        Me.CKDomanda97StudioDopo96.Size = New System.Drawing.Size(332, 27)
        Me.CKDomanda97StudioDopo96.TabIndex = 168
        Me.CKDomanda97StudioDopo96.TabStop = True
        Me.CKDomanda97StudioDopo96.Text = "Dopo il 1996"
        Me.CKDomanda97StudioDopo96.UseVisualStyleBackColor = False
        '
        'CKDomanda97StudioPrima96
        '
        Me.CKDomanda97StudioPrima96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CKDomanda97StudioPrima96.Enabled = False
        Me.CKDomanda97StudioPrima96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKDomanda97StudioPrima96.Location = New System.Drawing.Point(20, 38)
        Me.CKDomanda97StudioPrima96.Margin = New System.Windows.Forms.Padding(4)
        Me.CKDomanda97StudioPrima96.Name = "CKDomanda97StudioPrima96"
        Me.CKDomanda97StudioPrima96.Size = New System.Drawing.Size(332, 27)
        Me.CKDomanda97StudioPrima96.TabIndex = 167
        Me.CKDomanda97StudioPrima96.Text = "Prima del 1996"
        Me.CKDomanda97StudioPrima96.UseVisualStyleBackColor = False
        '
        'FrmScegliRicongiunzione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 231)
        Me.Controls.Add(Me.PnPeriodi)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmScegliRicongiunzione"
        Me.Text = "FrmScegliRicongiunzione"
        Me.Panel1.ResumeLayout(False)
        Me.PnPeriodi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmdSegli As Button
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents PnPeriodi As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents CKDomanda97StudioCavallo96 As RadioButton
    Friend WithEvents CKDomanda97StudioDopo96 As RadioButton
    Friend WithEvents CKDomanda97StudioPrima96 As RadioButton
End Class
