<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviPIL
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
    'Può essere modificata in Progettazione Windows Form  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdIndiciPIL = New System.Windows.Forms.DataGridView()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndicePIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdIndiciPIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(350, 26)
        Me.Panel1.TabIndex = 13
        Me.Panel1.TabStop = True
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Enabled = False
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(112, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(112, 24)
        Me.CmdElimina.TabIndex = 2
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 74)
        Me.Panel2.TabIndex = 3
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(112, 24)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(236, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(112, 24)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdIndiciPIL
        '
        Me.GrdIndiciPIL.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdIndiciPIL.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdIndiciPIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrdIndiciPIL.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdIndiciPIL.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdIndiciPIL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdIndiciPIL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.IndicePIL})
        Me.GrdIndiciPIL.Location = New System.Drawing.Point(35, 40)
        Me.GrdIndiciPIL.Margin = New System.Windows.Forms.Padding(5)
        Me.GrdIndiciPIL.Name = "GrdIndiciPIL"
        Me.GrdIndiciPIL.RowHeadersVisible = False
        Me.GrdIndiciPIL.RowHeadersWidth = 20
        Me.GrdIndiciPIL.Size = New System.Drawing.Size(281, 582)
        Me.GrdIndiciPIL.TabIndex = 12
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "Anno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.MaxInputLength = 4
        Me.Anno.Name = "Anno"
        '
        'IndicePIL
        '
        Me.IndicePIL.DataPropertyName = "IndicePIL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N6"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.IndicePIL.DefaultCellStyle = DataGridViewCellStyle4
        Me.IndicePIL.HeaderText = "Indice PIL"
        Me.IndicePIL.Name = "IndicePIL"
        Me.IndicePIL.Width = 150
        '
        'FrmArchiviPIL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 636)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GrdIndiciPIL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmArchiviPIL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivio Indici PIL - Coefficiente Capitalizzazione Montante Contributivo"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdIndiciPIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdIndiciPIL As System.Windows.Forms.DataGridView
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndicePIL As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
