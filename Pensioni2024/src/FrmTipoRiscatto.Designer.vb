<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoRiscatto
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PnPeriodi = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CKDomanda97StudioCavallo96 = New System.Windows.Forms.RadioButton()
        Me.CKDomanda97StudioDopo96 = New System.Windows.Forms.RadioButton()
        Me.CKDomanda97StudioPrima96 = New System.Windows.Forms.RadioButton()
        Me.CkDomandaDopo97 = New System.Windows.Forms.RadioButton()
        Me.CkDomanda82_97 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSegli = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.PnPeriodi.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PnPeriodi)
        Me.Panel2.Controls.Add(Me.CkDomandaDopo97)
        Me.Panel2.Controls.Add(Me.CkDomanda82_97)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(13, 52)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(482, 304)
        Me.Panel2.TabIndex = 106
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
        Me.PnPeriodi.Location = New System.Drawing.Point(82, 127)
        Me.PnPeriodi.Name = "PnPeriodi"
        Me.PnPeriodi.Size = New System.Drawing.Size(375, 155)
        Me.PnPeriodi.TabIndex = 167
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(371, 33)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "Indicare il periodo di frequenza del corso di laurea"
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
        'CkDomandaDopo97
        '
        Me.CkDomandaDopo97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CkDomandaDopo97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkDomandaDopo97.Location = New System.Drawing.Point(18, 83)
        Me.CkDomandaDopo97.Margin = New System.Windows.Forms.Padding(4)
        Me.CkDomandaDopo97.Name = "CkDomandaDopo97"
        Me.CkDomandaDopo97.Size = New System.Drawing.Size(439, 30)
        Me.CkDomandaDopo97.TabIndex = 166
        Me.CkDomandaDopo97.Text = "Domanda presentata dopo il 12/07/1997"
        Me.CkDomandaDopo97.UseVisualStyleBackColor = False
        '
        'CkDomanda82_97
        '
        Me.CkDomanda82_97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CkDomanda82_97.Checked = True
        Me.CkDomanda82_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkDomanda82_97.Location = New System.Drawing.Point(18, 43)
        Me.CkDomanda82_97.Margin = New System.Windows.Forms.Padding(4)
        Me.CkDomanda82_97.Name = "CkDomanda82_97"
        Me.CkDomanda82_97.Size = New System.Drawing.Size(439, 30)
        Me.CkDomanda82_97.TabIndex = 165
        Me.CkDomanda82_97.TabStop = True
        Me.CkDomanda82_97.Text = "Domanda presentata tra il 02/10/1982 e 11/07/1997"
        Me.CkDomanda82_97.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(480, 33)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "Indicare il periodo di presentazione della domanda"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel1.Size = New System.Drawing.Size(511, 34)
        Me.Panel1.TabIndex = 107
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
        Me.CmdChiudi.Location = New System.Drawing.Point(407, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(100, 30)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'FrmTipoRiscatto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 366)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmTipoRiscatto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipo Domanda Riscatto"
        Me.Panel2.ResumeLayout(False)
        Me.PnPeriodi.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmdSegli As Button
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents CkDomandaDopo97 As RadioButton
    Friend WithEvents CkDomanda82_97 As RadioButton
    Friend WithEvents PnPeriodi As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents CKDomanda97StudioCavallo96 As RadioButton
    Friend WithEvents CKDomanda97StudioDopo96 As RadioButton
    Friend WithEvents CKDomanda97StudioPrima96 As RadioButton
End Class
