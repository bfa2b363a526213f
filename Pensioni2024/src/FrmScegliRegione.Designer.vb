<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScegliRegione
    Inherits System.Windows.Forms.Form

    'Form reimposta il metodo Dispose per pulire l'elenco dei componenti.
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdScegli = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.LstRegione = New System.Windows.Forms.ListBox()
        Me.EtiChiamante = New System.Windows.Forms.Label()
        Me.CmdAzzera = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdAzzera)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdScegli)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(291, 30)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 75)
        Me.Panel2.TabIndex = 3
        '
        'CmdScegli
        '
        Me.CmdScegli.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdScegli.BackColor = System.Drawing.SystemColors.Control
        Me.CmdScegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdScegli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdScegli.Location = New System.Drawing.Point(0, 0)
        Me.CmdScegli.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CmdScegli.Name = "CmdScegli"
        Me.CmdScegli.Size = New System.Drawing.Size(94, 28)
        Me.CmdScegli.TabIndex = 2
        Me.CmdScegli.Text = "&Scegli"
        Me.CmdScegli.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(190, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(99, 28)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'LstRegione
        '
        Me.LstRegione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LstRegione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstRegione.ForeColor = System.Drawing.Color.Black
        Me.LstRegione.FormattingEnabled = True
        Me.LstRegione.ItemHeight = 18
        Me.LstRegione.Location = New System.Drawing.Point(9, 61)
        Me.LstRegione.Margin = New System.Windows.Forms.Padding(4)
        Me.LstRegione.Name = "LstRegione"
        Me.LstRegione.Size = New System.Drawing.Size(243, 274)
        Me.LstRegione.TabIndex = 9
        '
        'EtiChiamante
        '
        Me.EtiChiamante.AutoSize = True
        Me.EtiChiamante.Location = New System.Drawing.Point(12, 349)
        Me.EtiChiamante.Name = "EtiChiamante"
        Me.EtiChiamante.Size = New System.Drawing.Size(49, 16)
        Me.EtiChiamante.TabIndex = 10
        Me.EtiChiamante.Text = "Label1"
        '
        'CmdAzzera
        '
        Me.CmdAzzera.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdAzzera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAzzera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAzzera.Location = New System.Drawing.Point(94, 0)
        Me.CmdAzzera.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CmdAzzera.Name = "CmdAzzera"
        Me.CmdAzzera.Size = New System.Drawing.Size(94, 28)
        Me.CmdAzzera.TabIndex = 4
        Me.CmdAzzera.Text = "&Azzera"
        Me.CmdAzzera.UseVisualStyleBackColor = False
        '
        'FrmScegliRegione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 368)
        Me.Controls.Add(Me.EtiChiamante)
        Me.Controls.Add(Me.LstRegione)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmScegliRegione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scegli la Regione"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdScegli As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents LstRegione As System.Windows.Forms.ListBox
    Friend WithEvents EtiChiamante As System.Windows.Forms.Label
    Friend WithEvents CmdAzzera As System.Windows.Forms.Button
End Class
