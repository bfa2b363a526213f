<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportiMassimiPensionabili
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPensione = New System.Windows.Forms.TabControl()
        Me.RetributivoQuotaA = New System.Windows.Forms.TabPage()
        Me.CmdStampaMedia = New System.Windows.Forms.Button()
        Me.GrdretributivoQuotaA = New System.Windows.Forms.DataGridView()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoValuta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoBase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercentualeSuBase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ulteriore33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentualesu33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ulteriore66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercentualeSu66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Massimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercentualeSuMassimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RetributivoQuotaB = New System.Windows.Forms.TabPage()
        Me.GrdRetributivoQuotaB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ulteriore90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercentualeSu90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CmdStampaMontanteContributivoPreruolo_tabella = New System.Windows.Forms.Button()
        Me.Contributivo = New System.Windows.Forms.TabPage()
        Me.CmdStampaMontanteContributivo = New System.Windows.Forms.Button()
        Me.GrdContributivo = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPensione.SuspendLayout()
        Me.RetributivoQuotaA.SuspendLayout()
        CType(Me.GrdretributivoQuotaA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RetributivoQuotaB.SuspendLayout()
        CType(Me.GrdRetributivoQuotaB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Contributivo.SuspendLayout()
        CType(Me.GrdContributivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPensione
        '
        Me.TabPensione.AllowDrop = True
        Me.TabPensione.Controls.Add(Me.RetributivoQuotaA)
        Me.TabPensione.Controls.Add(Me.RetributivoQuotaB)
        Me.TabPensione.Controls.Add(Me.Contributivo)
        Me.TabPensione.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPensione.HotTrack = True
        Me.TabPensione.ItemSize = New System.Drawing.Size(168, 22)
        Me.TabPensione.Location = New System.Drawing.Point(0, 48)
        Me.TabPensione.Multiline = True
        Me.TabPensione.Name = "TabPensione"
        Me.TabPensione.Padding = New System.Drawing.Point(2, 1)
        Me.TabPensione.SelectedIndex = 0
        Me.TabPensione.Size = New System.Drawing.Size(882, 523)
        Me.TabPensione.TabIndex = 6
        '
        'RetributivoQuotaA
        '
        Me.RetributivoQuotaA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetributivoQuotaA.Controls.Add(Me.CmdStampaMedia)
        Me.RetributivoQuotaA.Controls.Add(Me.GrdretributivoQuotaA)
        Me.RetributivoQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetributivoQuotaA.Location = New System.Drawing.Point(4, 26)
        Me.RetributivoQuotaA.Name = "RetributivoQuotaA"
        Me.RetributivoQuotaA.Padding = New System.Windows.Forms.Padding(3)
        Me.RetributivoQuotaA.Size = New System.Drawing.Size(874, 493)
        Me.RetributivoQuotaA.TabIndex = 0
        Me.RetributivoQuotaA.Text = "Retributivo Quota A      "
        Me.RetributivoQuotaA.UseVisualStyleBackColor = True
        '
        'CmdStampaMedia
        '
        Me.CmdStampaMedia.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMedia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMedia.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMedia.Location = New System.Drawing.Point(777, 456)
        Me.CmdStampaMedia.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMedia.Name = "CmdStampaMedia"
        Me.CmdStampaMedia.Size = New System.Drawing.Size(90, 26)
        Me.CmdStampaMedia.TabIndex = 18
        Me.CmdStampaMedia.Text = "&Stampa"
        Me.CmdStampaMedia.UseVisualStyleBackColor = False
        '
        'GrdretributivoQuotaA
        '
        Me.GrdretributivoQuotaA.AllowUserToAddRows = False
        Me.GrdretributivoQuotaA.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdretributivoQuotaA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdretributivoQuotaA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdretributivoQuotaA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdretributivoQuotaA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.TipoValuta, Me.ImportoBase, Me.PercentualeSuBase, Me.Ulteriore33, Me.Percentualesu33, Me.Ulteriore66, Me.PercentualeSu66, Me.Massimo, Me.PercentualeSuMassimo})
        Me.GrdretributivoQuotaA.Location = New System.Drawing.Point(-1, 6)
        Me.GrdretributivoQuotaA.Name = "GrdretributivoQuotaA"
        Me.GrdretributivoQuotaA.ReadOnly = True
        Me.GrdretributivoQuotaA.RowHeadersVisible = False
        Me.GrdretributivoQuotaA.Size = New System.Drawing.Size(868, 444)
        Me.GrdretributivoQuotaA.TabIndex = 5
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "anno"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.ReadOnly = True
        Me.Anno.Width = 50
        '
        'TipoValuta
        '
        Me.TipoValuta.DataPropertyName = "TipoValuta"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.TipoValuta.DefaultCellStyle = DataGridViewCellStyle4
        Me.TipoValuta.HeaderText = "Tipo Valuta"
        Me.TipoValuta.Name = "TipoValuta"
        Me.TipoValuta.ReadOnly = True
        Me.TipoValuta.Width = 50
        '
        'ImportoBase
        '
        Me.ImportoBase.DataPropertyName = "ImportoBase"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImportoBase.DefaultCellStyle = DataGridViewCellStyle5
        Me.ImportoBase.HeaderText = "Importo Base"
        Me.ImportoBase.Name = "ImportoBase"
        Me.ImportoBase.ReadOnly = True
        '
        'PercentualeSuBase
        '
        Me.PercentualeSuBase.DataPropertyName = "PercentualeSuBase"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.PercentualeSuBase.DefaultCellStyle = DataGridViewCellStyle6
        Me.PercentualeSuBase.HeaderText = "Percentuale"
        Me.PercentualeSuBase.Name = "PercentualeSuBase"
        Me.PercentualeSuBase.ReadOnly = True
        Me.PercentualeSuBase.Width = 80
        '
        'Ulteriore33
        '
        Me.Ulteriore33.DataPropertyName = "Ulteriore33"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Ulteriore33.DefaultCellStyle = DataGridViewCellStyle7
        Me.Ulteriore33.HeaderText = "Ulteriore"
        Me.Ulteriore33.Name = "Ulteriore33"
        Me.Ulteriore33.ReadOnly = True
        '
        'Percentualesu33
        '
        Me.Percentualesu33.DataPropertyName = "PercentualeSu33"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Percentualesu33.DefaultCellStyle = DataGridViewCellStyle8
        Me.Percentualesu33.HeaderText = "Percentuale"
        Me.Percentualesu33.Name = "Percentualesu33"
        Me.Percentualesu33.ReadOnly = True
        Me.Percentualesu33.Width = 80
        '
        'Ulteriore66
        '
        Me.Ulteriore66.DataPropertyName = "Ulteriore66"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Ulteriore66.DefaultCellStyle = DataGridViewCellStyle9
        Me.Ulteriore66.HeaderText = "Ulteriore"
        Me.Ulteriore66.Name = "Ulteriore66"
        Me.Ulteriore66.ReadOnly = True
        '
        'PercentualeSu66
        '
        Me.PercentualeSu66.DataPropertyName = "PercentualeSu66"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.PercentualeSu66.DefaultCellStyle = DataGridViewCellStyle10
        Me.PercentualeSu66.FillWeight = 80.0!
        Me.PercentualeSu66.HeaderText = "Percentuale"
        Me.PercentualeSu66.Name = "PercentualeSu66"
        Me.PercentualeSu66.ReadOnly = True
        Me.PercentualeSu66.Width = 80
        '
        'Massimo
        '
        Me.Massimo.DataPropertyName = "Massimo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Massimo.DefaultCellStyle = DataGridViewCellStyle11
        Me.Massimo.HeaderText = "Massimo"
        Me.Massimo.Name = "Massimo"
        Me.Massimo.ReadOnly = True
        '
        'PercentualeSuMassimo
        '
        Me.PercentualeSuMassimo.DataPropertyName = "PercentualeSuMassimo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.PercentualeSuMassimo.DefaultCellStyle = DataGridViewCellStyle12
        Me.PercentualeSuMassimo.HeaderText = "Percentuale"
        Me.PercentualeSuMassimo.Name = "PercentualeSuMassimo"
        Me.PercentualeSuMassimo.ReadOnly = True
        Me.PercentualeSuMassimo.Width = 80
        '
        'RetributivoQuotaB
        '
        Me.RetributivoQuotaB.Controls.Add(Me.GrdRetributivoQuotaB)
        Me.RetributivoQuotaB.Controls.Add(Me.CmdStampaMontanteContributivoPreruolo_tabella)
        Me.RetributivoQuotaB.Location = New System.Drawing.Point(4, 26)
        Me.RetributivoQuotaB.Name = "RetributivoQuotaB"
        Me.RetributivoQuotaB.Padding = New System.Windows.Forms.Padding(3)
        Me.RetributivoQuotaB.Size = New System.Drawing.Size(874, 493)
        Me.RetributivoQuotaB.TabIndex = 6
        Me.RetributivoQuotaB.Text = "Retributivo Quota B"
        Me.RetributivoQuotaB.UseVisualStyleBackColor = True
        '
        'GrdRetributivoQuotaB
        '
        Me.GrdRetributivoQuotaB.AllowUserToAddRows = False
        Me.GrdRetributivoQuotaB.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRetributivoQuotaB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRetributivoQuotaB.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GrdRetributivoQuotaB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRetributivoQuotaB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.Ulteriore90, Me.PercentualeSu90, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.GrdRetributivoQuotaB.Location = New System.Drawing.Point(0, 6)
        Me.GrdRetributivoQuotaB.Name = "GrdRetributivoQuotaB"
        Me.GrdRetributivoQuotaB.ReadOnly = True
        Me.GrdRetributivoQuotaB.RowHeadersVisible = False
        Me.GrdRetributivoQuotaB.Size = New System.Drawing.Size(868, 448)
        Me.GrdRetributivoQuotaB.TabIndex = 22
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "anno"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TipoValuta"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tipo Valuta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ImportoBase"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "n2"
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn3.HeaderText = "Importo Base"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 95
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PercentualeSuBase"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn4.HeaderText = "%"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ulteriore33"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ulteriore"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 95
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PercentualeSu33"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn9.HeaderText = "%"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ulteriore66"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ulteriore"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 95
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PercentualeSu66"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn11.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "%"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.ToolTipText = "Percentuale su maggiorazione fino a 66%"
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'Ulteriore90
        '
        Me.Ulteriore90.DataPropertyName = "Ulteriore90"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Ulteriore90.DefaultCellStyle = DataGridViewCellStyle23
        Me.Ulteriore90.HeaderText = "Ulteriore"
        Me.Ulteriore90.Name = "Ulteriore90"
        Me.Ulteriore90.ReadOnly = True
        Me.Ulteriore90.Width = 95
        '
        'PercentualeSu90
        '
        Me.PercentualeSu90.DataPropertyName = "PercentualeSu90"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.PercentualeSu90.DefaultCellStyle = DataGridViewCellStyle24
        Me.PercentualeSu90.HeaderText = "%"
        Me.PercentualeSu90.Name = "PercentualeSu90"
        Me.PercentualeSu90.ReadOnly = True
        Me.PercentualeSu90.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Massimo"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn12.HeaderText = "Massimo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PercentualeSuMassimo"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        DataGridViewCellStyle26.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn13.HeaderText = "%"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'CmdStampaMontanteContributivoPreruolo_tabella
        '
        Me.CmdStampaMontanteContributivoPreruolo_tabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMontanteContributivoPreruolo_tabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Location = New System.Drawing.Point(740, 462)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Name = "CmdStampaMontanteContributivoPreruolo_tabella"
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Size = New System.Drawing.Size(128, 26)
        Me.CmdStampaMontanteContributivoPreruolo_tabella.TabIndex = 21
        Me.CmdStampaMontanteContributivoPreruolo_tabella.Text = "Stampa &Tabella"
        Me.CmdStampaMontanteContributivoPreruolo_tabella.UseVisualStyleBackColor = False
        '
        'Contributivo
        '
        Me.Contributivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contributivo.Controls.Add(Me.CmdStampaMontanteContributivo)
        Me.Contributivo.Controls.Add(Me.GrdContributivo)
        Me.Contributivo.Location = New System.Drawing.Point(4, 26)
        Me.Contributivo.Name = "Contributivo"
        Me.Contributivo.Padding = New System.Windows.Forms.Padding(3)
        Me.Contributivo.Size = New System.Drawing.Size(874, 493)
        Me.Contributivo.TabIndex = 1
        Me.Contributivo.Text = "Contributivo                     "
        Me.Contributivo.UseVisualStyleBackColor = True
        '
        'CmdStampaMontanteContributivo
        '
        Me.CmdStampaMontanteContributivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdStampaMontanteContributivo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaMontanteContributivo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaMontanteContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaMontanteContributivo.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaMontanteContributivo.Location = New System.Drawing.Point(748, 454)
        Me.CmdStampaMontanteContributivo.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaMontanteContributivo.Name = "CmdStampaMontanteContributivo"
        Me.CmdStampaMontanteContributivo.Size = New System.Drawing.Size(136, 26)
        Me.CmdStampaMontanteContributivo.TabIndex = 7
        Me.CmdStampaMontanteContributivo.Text = "&Stampa"
        Me.CmdStampaMontanteContributivo.UseVisualStyleBackColor = False
        '
        'GrdContributivo
        '
        Me.GrdContributivo.AllowUserToAddRows = False
        Me.GrdContributivo.AllowUserToDeleteRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdContributivo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdContributivo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.GrdContributivo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdContributivo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.GrdContributivo.Location = New System.Drawing.Point(156, 6)
        Me.GrdContributivo.Name = "GrdContributivo"
        Me.GrdContributivo.ReadOnly = True
        Me.GrdContributivo.RowHeadersVisible = False
        Me.GrdContributivo.Size = New System.Drawing.Size(529, 474)
        Me.GrdContributivo.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(882, 28)
        Me.Panel1.TabIndex = 5
        Me.Panel1.TabStop = True
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(136, 26)
        Me.CmdCalcola.TabIndex = 6
        Me.CmdCalcola.Text = "c&Alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(979, 74)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(744, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(136, 26)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "anno"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn5.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ImportoBase"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn7.HeaderText = "Importo Massimo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 110
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TipoValuta"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N6"
        DataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn8.HeaderText = "Tipo Valuta"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 65
        '
        'FrmImportiMassimiPensionabili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 571)
        Me.Controls.Add(Me.TabPensione)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmImportiMassimiPensionabili"
        Me.Text = "FrmInportiMassimiPensionabili"
        Me.TabPensione.ResumeLayout(False)
        Me.RetributivoQuotaA.ResumeLayout(False)
        CType(Me.GrdretributivoQuotaA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetributivoQuotaB.ResumeLayout(False)
        CType(Me.GrdRetributivoQuotaB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Contributivo.ResumeLayout(False)
        CType(Me.GrdContributivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPensione As System.Windows.Forms.TabControl
    Friend WithEvents RetributivoQuotaA As System.Windows.Forms.TabPage
    Friend WithEvents CmdStampaMedia As System.Windows.Forms.Button
    Friend WithEvents GrdretributivoQuotaA As System.Windows.Forms.DataGridView
    Friend WithEvents RetributivoQuotaB As System.Windows.Forms.TabPage
    Friend WithEvents CmdStampaMontanteContributivoPreruolo_tabella As System.Windows.Forms.Button
    Friend WithEvents Contributivo As System.Windows.Forms.TabPage
    Friend WithEvents CmdStampaMontanteContributivo As System.Windows.Forms.Button
    Friend WithEvents GrdContributivo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoValuta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentualeSuBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ulteriore33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percentualesu33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ulteriore66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentualeSu66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Massimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentualeSuMassimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrdRetributivoQuotaB As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ulteriore90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentualeSu90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
