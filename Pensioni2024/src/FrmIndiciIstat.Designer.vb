<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIndiciIstat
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdIndiciIstat = New System.Windows.Forms.DataGridView()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gennaio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Febbraio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Marzo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aprile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Maggio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giugno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Luglio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Agosto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Settembre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ottobre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Novembre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dicembre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Media = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InflazioneAnno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoefficienteRaccordo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdIndiciIstat, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(913, 26)
        Me.Panel1.TabIndex = 11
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
        Me.CmdElimina.Location = New System.Drawing.Point(136, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(160, 24)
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
        Me.CmdSalva.Size = New System.Drawing.Size(136, 24)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(775, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(136, 24)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdIndiciIstat
        '
        Me.GrdIndiciIstat.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdIndiciIstat.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdIndiciIstat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdIndiciIstat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdIndiciIstat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdIndiciIstat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.Gennaio, Me.Febbraio, Me.Marzo, Me.Aprile, Me.Maggio, Me.Giugno, Me.Luglio, Me.Agosto, Me.Settembre, Me.Ottobre, Me.Novembre, Me.Dicembre, Me.Media, Me.InflazioneAnno, Me.CoefficienteRaccordo})
        Me.GrdIndiciIstat.Location = New System.Drawing.Point(3, 33)
        Me.GrdIndiciIstat.Margin = New System.Windows.Forms.Padding(5)
        Me.GrdIndiciIstat.Name = "GrdIndiciIstat"
        Me.GrdIndiciIstat.RowHeadersVisible = False
        Me.GrdIndiciIstat.RowHeadersWidth = 20
        Me.GrdIndiciIstat.Size = New System.Drawing.Size(905, 497)
        Me.GrdIndiciIstat.TabIndex = 10
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "Anno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 55
        '
        'Gennaio
        '
        Me.Gennaio.DataPropertyName = "Gennaio"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Gennaio.DefaultCellStyle = DataGridViewCellStyle4
        Me.Gennaio.HeaderText = "Gen"
        Me.Gennaio.Name = "Gennaio"
        Me.Gennaio.Width = 55
        '
        'Febbraio
        '
        Me.Febbraio.DataPropertyName = "Febbraio"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Febbraio.DefaultCellStyle = DataGridViewCellStyle5
        Me.Febbraio.HeaderText = "Feb"
        Me.Febbraio.Name = "Febbraio"
        Me.Febbraio.Width = 55
        '
        'Marzo
        '
        Me.Marzo.DataPropertyName = "Marzo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Marzo.DefaultCellStyle = DataGridViewCellStyle6
        Me.Marzo.HeaderText = "Mar"
        Me.Marzo.Name = "Marzo"
        Me.Marzo.Width = 55
        '
        'Aprile
        '
        Me.Aprile.DataPropertyName = "Aprile"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Aprile.DefaultCellStyle = DataGridViewCellStyle7
        Me.Aprile.HeaderText = "Apr"
        Me.Aprile.Name = "Aprile"
        Me.Aprile.Width = 55
        '
        'Maggio
        '
        Me.Maggio.DataPropertyName = "Maggio"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Maggio.DefaultCellStyle = DataGridViewCellStyle8
        Me.Maggio.HeaderText = "Mag"
        Me.Maggio.Name = "Maggio"
        Me.Maggio.Width = 55
        '
        'Giugno
        '
        Me.Giugno.DataPropertyName = "Giugno"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Giugno.DefaultCellStyle = DataGridViewCellStyle9
        Me.Giugno.HeaderText = "Giu"
        Me.Giugno.Name = "Giugno"
        Me.Giugno.Width = 55
        '
        'Luglio
        '
        Me.Luglio.DataPropertyName = "Luglio"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Luglio.DefaultCellStyle = DataGridViewCellStyle10
        Me.Luglio.HeaderText = "Lug"
        Me.Luglio.Name = "Luglio"
        Me.Luglio.Width = 55
        '
        'Agosto
        '
        Me.Agosto.DataPropertyName = "Agosto"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Agosto.DefaultCellStyle = DataGridViewCellStyle11
        Me.Agosto.HeaderText = "Ago"
        Me.Agosto.Name = "Agosto"
        Me.Agosto.Width = 55
        '
        'Settembre
        '
        Me.Settembre.DataPropertyName = "Settembre"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Settembre.DefaultCellStyle = DataGridViewCellStyle12
        Me.Settembre.HeaderText = "Set"
        Me.Settembre.Name = "Settembre"
        Me.Settembre.Width = 55
        '
        'Ottobre
        '
        Me.Ottobre.DataPropertyName = "Ottobre"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Ottobre.DefaultCellStyle = DataGridViewCellStyle13
        Me.Ottobre.HeaderText = "Ott"
        Me.Ottobre.Name = "Ottobre"
        Me.Ottobre.Width = 55
        '
        'Novembre
        '
        Me.Novembre.DataPropertyName = "Novembre"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Novembre.DefaultCellStyle = DataGridViewCellStyle14
        Me.Novembre.HeaderText = "Nov"
        Me.Novembre.Name = "Novembre"
        Me.Novembre.Width = 55
        '
        'Dicembre
        '
        Me.Dicembre.DataPropertyName = "Dicembre"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Dicembre.DefaultCellStyle = DataGridViewCellStyle15
        Me.Dicembre.HeaderText = "Dic"
        Me.Dicembre.Name = "Dicembre"
        Me.Dicembre.Width = 55
        '
        'Media
        '
        Me.Media.DataPropertyName = "Media"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Media.DefaultCellStyle = DataGridViewCellStyle16
        Me.Media.FillWeight = 55.0!
        Me.Media.HeaderText = "Media"
        Me.Media.Name = "Media"
        Me.Media.Width = 55
        '
        'InflazioneAnno
        '
        Me.InflazioneAnno.DataPropertyName = "InflazioneAnno"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.InflazioneAnno.DefaultCellStyle = DataGridViewCellStyle17
        Me.InflazioneAnno.HeaderText = "Inf. A"
        Me.InflazioneAnno.Name = "InflazioneAnno"
        Me.InflazioneAnno.ToolTipText = "Inflazione Anno"
        Me.InflazioneAnno.Width = 55
        '
        'CoefficienteRaccordo
        '
        Me.CoefficienteRaccordo.DataPropertyName = "CoeffRaccordo"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N4"
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CoefficienteRaccordo.DefaultCellStyle = DataGridViewCellStyle18
        Me.CoefficienteRaccordo.HeaderText = "Coeff Raccordo"
        Me.CoefficienteRaccordo.Name = "CoefficienteRaccordo"
        Me.CoefficienteRaccordo.Width = 55
        '
        'FrmIndiciIstat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 537)
        Me.Controls.Add(Me.GrdIndiciIstat)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmIndiciIstat"
        Me.Text = "FrmIndicIstat"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdIndiciIstat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmdElimina As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CmdSalva As Button
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents GrdIndiciIstat As DataGridView
    Friend WithEvents Anno As DataGridViewTextBoxColumn
    Friend WithEvents Gennaio As DataGridViewTextBoxColumn
    Friend WithEvents Febbraio As DataGridViewTextBoxColumn
    Friend WithEvents Marzo As DataGridViewTextBoxColumn
    Friend WithEvents Aprile As DataGridViewTextBoxColumn
    Friend WithEvents Maggio As DataGridViewTextBoxColumn
    Friend WithEvents Giugno As DataGridViewTextBoxColumn
    Friend WithEvents Luglio As DataGridViewTextBoxColumn
    Friend WithEvents Agosto As DataGridViewTextBoxColumn
    Friend WithEvents Settembre As DataGridViewTextBoxColumn
    Friend WithEvents Ottobre As DataGridViewTextBoxColumn
    Friend WithEvents Novembre As DataGridViewTextBoxColumn
    Friend WithEvents Dicembre As DataGridViewTextBoxColumn
    Friend WithEvents Media As DataGridViewTextBoxColumn
    Friend WithEvents InflazioneAnno As DataGridViewTextBoxColumn
    Friend WithEvents CoefficienteRaccordo As DataGridViewTextBoxColumn
End Class
