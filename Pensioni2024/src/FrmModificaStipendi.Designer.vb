<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModificaStipendi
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GrdVariaImporti = New System.Windows.Forms.DataGridView()
        Me.EtiTipoImporto = New System.Windows.Forms.Label()
        Me.EtiTipoAumento = New System.Windows.Forms.Label()
        Me.DbcDate = New System.Windows.Forms.ComboBox()
        Me.DbcTabelle = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        CType(Me.GrdVariaImporti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrdVariaImporti
        '
        Me.GrdVariaImporti.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdVariaImporti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.GrdVariaImporti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdVariaImporti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GrdVariaImporti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdVariaImporti.Location = New System.Drawing.Point(9, 88)
        Me.GrdVariaImporti.Margin = New System.Windows.Forms.Padding(6)
        Me.GrdVariaImporti.Name = "GrdVariaImporti"
        Me.GrdVariaImporti.RowHeadersWidth = 20
        Me.GrdVariaImporti.Size = New System.Drawing.Size(716, 417)
        Me.GrdVariaImporti.TabIndex = 26
        '
        'EtiTipoImporto
        '
        Me.EtiTipoImporto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoImporto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoImporto.Location = New System.Drawing.Point(587, 54)
        Me.EtiTipoImporto.Name = "EtiTipoImporto"
        Me.EtiTipoImporto.Size = New System.Drawing.Size(138, 29)
        Me.EtiTipoImporto.TabIndex = 25
        Me.EtiTipoImporto.Text = "Label2"
        '
        'EtiTipoAumento
        '
        Me.EtiTipoAumento.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoAumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoAumento.Location = New System.Drawing.Point(468, 55)
        Me.EtiTipoAumento.Name = "EtiTipoAumento"
        Me.EtiTipoAumento.Size = New System.Drawing.Size(113, 28)
        Me.EtiTipoAumento.TabIndex = 24
        Me.EtiTipoAumento.Text = "Label2"
        '
        'DbcDate
        '
        Me.DbcDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcDate.FormattingEnabled = True
        Me.DbcDate.Location = New System.Drawing.Point(290, 55)
        Me.DbcDate.Name = "DbcDate"
        Me.DbcDate.Size = New System.Drawing.Size(172, 24)
        Me.DbcDate.TabIndex = 23
        '
        'DbcTabelle
        '
        Me.DbcTabelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcTabelle.FormattingEnabled = True
        Me.DbcTabelle.Items.AddRange(New Object() {"Stipendi", "Contingenza", "Compenso Aggiuntivo", "Aumenti e Vacanze Contrattuali", "Indennità di funzione"})
        Me.DbcTabelle.Location = New System.Drawing.Point(9, 55)
        Me.DbcTabelle.Name = "DbcTabelle"
        Me.DbcTabelle.Size = New System.Drawing.Size(275, 24)
        Me.DbcTabelle.TabIndex = 22
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(732, 30)
        Me.Panel1.TabIndex = 21
        Me.Panel1.TabStop = True
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdNuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Enabled = False
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdNuovo.Location = New System.Drawing.Point(226, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(113, 28)
        Me.CmdNuovo.TabIndex = 6
        Me.CmdNuovo.Text = "&Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(113, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(113, 28)
        Me.CmdElimina.TabIndex = 2
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(5, 54)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1143, 85)
        Me.Panel2.TabIndex = 3
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(113, 28)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(617, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(113, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'FrmModificaStipendi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 511)
        Me.Controls.Add(Me.GrdVariaImporti)
        Me.Controls.Add(Me.EtiTipoImporto)
        Me.Controls.Add(Me.EtiTipoAumento)
        Me.Controls.Add(Me.DbcDate)
        Me.Controls.Add(Me.DbcTabelle)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmModificaStipendi"
        Me.Text = "FrmModificaStipendi"
        CType(Me.GrdVariaImporti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrdVariaImporti As System.Windows.Forms.DataGridView
    Friend WithEvents EtiTipoImporto As System.Windows.Forms.Label
    Friend WithEvents EtiTipoAumento As System.Windows.Forms.Label
    Friend WithEvents DbcDate As System.Windows.Forms.ComboBox
    Friend WithEvents DbcTabelle As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
End Class
