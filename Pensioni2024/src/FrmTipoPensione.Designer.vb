<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoPensione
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
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdScegli = New System.Windows.Forms.Button()
        Me.LstTipoPensione = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CmdScegli)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 30)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdChiudi.Location = New System.Drawing.Point(94, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(94, 28)
        Me.CmdChiudi.TabIndex = 2
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = True
        '
        'CmdScegli
        '
        Me.CmdScegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdScegli.Location = New System.Drawing.Point(0, 0)
        Me.CmdScegli.Name = "CmdScegli"
        Me.CmdScegli.Size = New System.Drawing.Size(94, 28)
        Me.CmdScegli.TabIndex = 1
        Me.CmdScegli.Text = "&Scegli"
        Me.CmdScegli.UseVisualStyleBackColor = True
        '
        'LstTipoPensione
        '
        Me.LstTipoPensione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstTipoPensione.IntegralHeight = False
        Me.LstTipoPensione.Location = New System.Drawing.Point(0, 30)
        Me.LstTipoPensione.Name = "LstTipoPensione"
        Me.LstTipoPensione.Size = New System.Drawing.Size(320, 200)
        Me.LstTipoPensione.TabIndex = 0
        '
        'FrmTipoPensione
        '
        Me.AcceptButton = Me.CmdScegli
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdChiudi
        Me.ClientSize = New System.Drawing.Size(320, 230)
        Me.Controls.Add(Me.LstTipoPensione)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTipoPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipo Pensione"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdScegli As System.Windows.Forms.Button
    Friend WithEvents LstTipoPensione As System.Windows.Forms.ListBox
End Class
