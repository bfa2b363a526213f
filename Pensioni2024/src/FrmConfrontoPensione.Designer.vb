<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfrontoPensione
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.EtiSpiegazione = New System.Windows.Forms.Label()
        Me.GrdDatiFuturi = New System.Windows.Forms.DataGridView()
        Me.Anno0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniPensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiPensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pensione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PensioneTuttoContributivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.DtsCalcoli = New Pensioni_2024.DtsCalcoli()
        Me.PrevisioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.BarraProgresso = New System.Windows.Forms.ProgressBar()
        CType(Me.GrdDatiFuturi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DtsCalcoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrevisioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EtiSpiegazione
        '
        Me.EtiSpiegazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiSpiegazione.Location = New System.Drawing.Point(6, 403)
        Me.EtiSpiegazione.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.EtiSpiegazione.Name = "EtiSpiegazione"
        Me.EtiSpiegazione.Size = New System.Drawing.Size(474, 42)
        Me.EtiSpiegazione.TabIndex = 9
        '
        'GrdDatiFuturi
        '
        Me.GrdDatiFuturi.AllowUserToAddRows = False
        Me.GrdDatiFuturi.AllowUserToOrderColumns = True
        Me.GrdDatiFuturi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdDatiFuturi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiFuturi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno0, Me.Eta, Me.Mesi, Me.ImpStipendio, Me.AnniPensione, Me.MesiPensione, Me.Pensione, Me.PensioneTuttoContributivo})
        Me.GrdDatiFuturi.Location = New System.Drawing.Point(6, 61)
        Me.GrdDatiFuturi.Margin = New System.Windows.Forms.Padding(5)
        Me.GrdDatiFuturi.Name = "GrdDatiFuturi"
        Me.GrdDatiFuturi.RowHeadersWidth = 35
        Me.GrdDatiFuturi.Size = New System.Drawing.Size(647, 328)
        Me.GrdDatiFuturi.TabIndex = 8
        '
        'Anno0
        '
        Me.Anno0.DataPropertyName = "AnnoPensione"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Anno0.DefaultCellStyle = DataGridViewCellStyle1
        Me.Anno0.HeaderText = "Anno"
        Me.Anno0.Name = "Anno0"
        Me.Anno0.Width = 50
        '
        'Eta
        '
        Me.Eta.DataPropertyName = "Eta"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Eta.DefaultCellStyle = DataGridViewCellStyle2
        Me.Eta.HeaderText = "Età Anni"
        Me.Eta.Name = "Eta"
        Me.Eta.Width = 50
        '
        'Mesi
        '
        Me.Mesi.DataPropertyName = "Mesi"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Mesi.DefaultCellStyle = DataGridViewCellStyle3
        Me.Mesi.HeaderText = "Età Mesi"
        Me.Mesi.Name = "Mesi"
        Me.Mesi.Width = 50
        '
        'ImpStipendio
        '
        Me.ImpStipendio.DataPropertyName = "ImpStipendio"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ImpStipendio.DefaultCellStyle = DataGridViewCellStyle4
        Me.ImpStipendio.HeaderText = "Stipendio"
        Me.ImpStipendio.Name = "ImpStipendio"
        Me.ImpStipendio.Width = 110
        '
        'AnniPensione
        '
        Me.AnniPensione.DataPropertyName = "AnniPensione"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "0"
        Me.AnniPensione.DefaultCellStyle = DataGridViewCellStyle5
        Me.AnniPensione.HeaderText = "Anni Pens."
        Me.AnniPensione.Name = "AnniPensione"
        Me.AnniPensione.Width = 50
        '
        'MesiPensione
        '
        Me.MesiPensione.DataPropertyName = "MesiPensione"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "0"
        Me.MesiPensione.DefaultCellStyle = DataGridViewCellStyle6
        Me.MesiPensione.HeaderText = "Mesi Pens."
        Me.MesiPensione.Name = "MesiPensione"
        Me.MesiPensione.Width = 50
        '
        'Pensione
        '
        Me.Pensione.DataPropertyName = "ImpPensione"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Pensione.DefaultCellStyle = DataGridViewCellStyle7
        Me.Pensione.HeaderText = "Pensione senza Penalizzazioni"
        Me.Pensione.Name = "Pensione"
        Me.Pensione.Width = 110
        '
        'PensioneTuttoContributivo
        '
        Me.PensioneTuttoContributivo.DataPropertyName = "ImpPensioneTuttoContributivo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.PensioneTuttoContributivo.DefaultCellStyle = DataGridViewCellStyle8
        Me.PensioneTuttoContributivo.HeaderText = "Pensione Tutto Contributivo"
        Me.PensioneTuttoContributivo.Name = "PensioneTuttoContributivo"
        Me.PensioneTuttoContributivo.Width = 110
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(657, 36)
        Me.Panel1.TabIndex = 7
        Me.Panel1.TabStop = True
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(139, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(139, 34)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(139, 34)
        Me.CmdCalcola.TabIndex = 7
        Me.CmdCalcola.Text = "Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(7, 87)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2320, 138)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(516, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(139, 34)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'DtsCalcoli
        '
        Me.DtsCalcoli.DataSetName = "DtsCalcoli"
        Me.DtsCalcoli.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrevisioniBindingSource
        '
        Me.PrevisioniBindingSource.DataMember = "Previsioni"
        Me.PrevisioniBindingSource.DataSource = Me.DtsCalcoli
        '
        'StampaTabella
        '
        Me.StampaTabella.DocumentName = "Tabella Riepilogo Stipendi"
        '
        'BarraProgresso
        '
        Me.BarraProgresso.Location = New System.Drawing.Point(490, 403)
        Me.BarraProgresso.Name = "BarraProgresso"
        Me.BarraProgresso.Size = New System.Drawing.Size(159, 42)
        Me.BarraProgresso.TabIndex = 10
        '
        'FrmConfrontoPensione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 449)
        Me.Controls.Add(Me.BarraProgresso)
        Me.Controls.Add(Me.EtiSpiegazione)
        Me.Controls.Add(Me.GrdDatiFuturi)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmConfrontoPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confronto Pensione"
        CType(Me.GrdDatiFuturi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DtsCalcoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrevisioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EtiSpiegazione As System.Windows.Forms.Label
    Friend WithEvents GrdDatiFuturi As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As Button
    Friend WithEvents CmdCalcola As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents DtsCalcoli As Pensioni_2024.DtsCalcoli
    Friend WithEvents PrevisioniBindingSource As BindingSource
    Friend WithEvents StampaTabella As Printing.PrintDocument
    Friend WithEvents BarraProgresso As ProgressBar
    Friend WithEvents Anno0 As DataGridViewTextBoxColumn
    Friend WithEvents Eta As DataGridViewTextBoxColumn
    Friend WithEvents Mesi As DataGridViewTextBoxColumn
    Friend WithEvents ImpStipendio As DataGridViewTextBoxColumn
    Friend WithEvents AnniPensione As DataGridViewTextBoxColumn
    Friend WithEvents MesiPensione As DataGridViewTextBoxColumn
    Friend WithEvents Pensione As DataGridViewTextBoxColumn
    Friend WithEvents PensioneTuttoContributivo As DataGridViewTextBoxColumn
End Class
