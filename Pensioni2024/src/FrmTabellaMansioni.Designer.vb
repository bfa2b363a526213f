<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabellaMansioni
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabCodici = New System.Windows.Forms.TabControl
        Me.Tab01 = New System.Windows.Forms.TabPage
        Me.GrdCodiciMansioni = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.CmdNuov = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomeMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LivelloStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OreMansione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabCodici.SuspendLayout()
        Me.Tab01.SuspendLayout()
        CType(Me.GrdCodiciMansioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabCodici
        '
        Me.TabCodici.Controls.Add(Me.Tab01)
        Me.TabCodici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabCodici.Location = New System.Drawing.Point(8, 38)
        Me.TabCodici.Name = "TabCodici"
        Me.TabCodici.SelectedIndex = 0
        Me.TabCodici.Size = New System.Drawing.Size(580, 428)
        Me.TabCodici.TabIndex = 52
        '
        'Tab01
        '
        Me.Tab01.Controls.Add(Me.GrdCodiciMansioni)
        Me.Tab01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab01.Location = New System.Drawing.Point(4, 24)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab01.Size = New System.Drawing.Size(572, 400)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "Mansioni "
        Me.Tab01.UseVisualStyleBackColor = True
        '
        'GrdCodiciMansioni
        '
        Me.GrdCodiciMansioni.AllowUserToAddRows = False
        Me.GrdCodiciMansioni.AllowUserToDeleteRows = False
        Me.GrdCodiciMansioni.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCodiciMansioni.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCodiciMansioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdCodiciMansioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCodiciMansioni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codice, Me.NomeMotivazione, Me.LivelloStipendio, Me.OreMansione})
        Me.GrdCodiciMansioni.Location = New System.Drawing.Point(3, 16)
        Me.GrdCodiciMansioni.Name = "GrdCodiciMansioni"
        Me.GrdCodiciMansioni.RowHeadersWidth = 30
        Me.GrdCodiciMansioni.Size = New System.Drawing.Size(563, 378)
        Me.GrdCodiciMansioni.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.Panel2.Size = New System.Drawing.Size(591, 30)
        Me.Panel2.TabIndex = 51
        Me.Panel2.TabStop = True
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(484, 0)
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
        Me.CmdNuov.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(4, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 74)
        Me.Panel3.TabIndex = 3
        '
        'Codice
        '
        Me.Codice.DataPropertyName = "CodiceMansione"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Codice.DefaultCellStyle = DataGridViewCellStyle4
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.Width = 50
        '
        'NomeMotivazione
        '
        Me.NomeMotivazione.DataPropertyName = "NomeMansione"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.NomeMotivazione.DefaultCellStyle = DataGridViewCellStyle5
        Me.NomeMotivazione.HeaderText = "Mansione"
        Me.NomeMotivazione.Name = "NomeMotivazione"
        Me.NomeMotivazione.Width = 330
        '
        'LivelloStipendio
        '
        Me.LivelloStipendio.DataPropertyName = "LivelloStipendio"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LivelloStipendio.DefaultCellStyle = DataGridViewCellStyle16
        Me.LivelloStipendio.HeaderText = "Livello"
        Me.LivelloStipendio.Name = "LivelloStipendio"
        Me.LivelloStipendio.Width = 60
        '
        'OreMansione
        '
        Me.OreMansione.DataPropertyName = "OreMansione"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreMansione.DefaultCellStyle = DataGridViewCellStyle21
        Me.OreMansione.HeaderText = "Ore Mansione"
        Me.OreMansione.Name = "OreMansione"
        Me.OreMansione.Width = 60
        '
        'FrmTabellaMansioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(591, 482)
        Me.Controls.Add(Me.TabCodici)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FrmTabellaMansioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmTabellaMansioni"
        Me.TabCodici.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        CType(Me.GrdCodiciMansioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabCodici As System.Windows.Forms.TabControl
    Friend WithEvents Tab01 As System.Windows.Forms.TabPage
    Friend WithEvents GrdCodiciMansioni As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdNuov As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LivelloStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreMansione As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
