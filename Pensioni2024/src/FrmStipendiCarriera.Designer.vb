<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStipendiCarriera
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
        Me.GrdStipendiCarriera = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdStipendiCarriera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 30)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdChiudi.Location = New System.Drawing.Point(0, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(94, 28)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = True
        '
        'GrdStipendiCarriera
        '
        Me.GrdStipendiCarriera.AllowUserToAddRows = False
        Me.GrdStipendiCarriera.AllowUserToDeleteRows = False
        Me.GrdStipendiCarriera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStipendiCarriera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdStipendiCarriera.Location = New System.Drawing.Point(0, 30)
        Me.GrdStipendiCarriera.Name = "GrdStipendiCarriera"
        Me.GrdStipendiCarriera.ReadOnly = True
        Me.GrdStipendiCarriera.Size = New System.Drawing.Size(900, 420)
        Me.GrdStipendiCarriera.TabIndex = 1
        '
        'FrmStipendiCarriera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdChiudi
        Me.ClientSize = New System.Drawing.Size(900, 450)
        Me.Controls.Add(Me.GrdStipendiCarriera)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmStipendiCarriera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stipendi della carriera"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdStipendiCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdStipendiCarriera As System.Windows.Forms.DataGridView
End Class
