<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCodiciMotivazioni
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab01 = New System.Windows.Forms.TabPage()
        Me.GrdCodiciMotivazioni = New System.Windows.Forms.DataGridView()
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdNuov = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.Tab01.SuspendLayout()
        CType(Me.GrdCodiciMotivazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab01)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(523, 428)
        Me.TabControl1.TabIndex = 50
        '
        'Tab01
        '
        Me.Tab01.Controls.Add(Me.GrdCodiciMotivazioni)
        Me.Tab01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab01.Location = New System.Drawing.Point(4, 24)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab01.Size = New System.Drawing.Size(515, 400)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "Codice Motivi"
        Me.Tab01.UseVisualStyleBackColor = True
        '
        'GrdCodiciMotivazioni
        '
        Me.GrdCodiciMotivazioni.AllowUserToAddRows = False
        Me.GrdCodiciMotivazioni.AllowUserToDeleteRows = False
        Me.GrdCodiciMotivazioni.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCodiciMotivazioni.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCodiciMotivazioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdCodiciMotivazioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCodiciMotivazioni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codice, Me.NomeMotivazione, Me.Percentuale})
        Me.GrdCodiciMotivazioni.Location = New System.Drawing.Point(3, 16)
        Me.GrdCodiciMotivazioni.Name = "GrdCodiciMotivazioni"
        Me.GrdCodiciMotivazioni.Size = New System.Drawing.Size(500, 378)
        Me.GrdCodiciMotivazioni.TabIndex = 0
        '
        'Codice
        '
        Me.Codice.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Codice.DefaultCellStyle = DataGridViewCellStyle3
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.Width = 50
        '
        'NomeMotivazione
        '
        Me.NomeMotivazione.DataPropertyName = "NomeMotivazione"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.NomeMotivazione.DefaultCellStyle = DataGridViewCellStyle4
        Me.NomeMotivazione.HeaderText = "Motivo"
        Me.NomeMotivazione.Name = "NomeMotivazione"
        Me.NomeMotivazione.Width = 350
        '
        'Percentuale
        '
        Me.Percentuale.DataPropertyName = "Tipo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Percentuale.DefaultCellStyle = DataGridViewCellStyle5
        Me.Percentuale.HeaderText = "Tipo"
        Me.Percentuale.Name = "Percentuale"
        Me.Percentuale.Width = 30
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CmdStampa)
        Me.Panel2.Controls.Add(Me.CmdChiudi)
        Me.Panel2.Controls.Add(Me.CmdNuov)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(545, 30)
        Me.Panel2.TabIndex = 49
        Me.Panel2.TabStop = True
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(438, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 28)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        '
        'CmdNuov
        '
        Me.CmdNuov.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuov.Enabled = False
        Me.CmdNuov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuov.Location = New System.Drawing.Point(0, 0)
        Me.CmdNuov.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdNuov.Name = "CmdNuov"
        Me.CmdNuov.Size = New System.Drawing.Size(105, 28)
        Me.CmdNuov.TabIndex = 2
        Me.CmdNuov.Text = "&Nuovo"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(4, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 74)
        Me.Panel3.TabIndex = 3
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.Location = New System.Drawing.Point(105, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(105, 28)
        Me.CmdStampa.TabIndex = 4
        Me.CmdStampa.Text = "&Stampa"
        '
        'FrmCodiciMotivazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 484)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmCodiciMotivazioni"
        Me.Text = "Codici Motivi"
        Me.TabControl1.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        CType(Me.GrdCodiciMotivazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab01 As System.Windows.Forms.TabPage
    Friend WithEvents GrdCodiciMotivazioni As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdNuov As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percentuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
End Class
