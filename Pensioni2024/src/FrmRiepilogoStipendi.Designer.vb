<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRiepilogoStipendi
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
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRiepilogoStipendi))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampaTabella = New System.Windows.Forms.Button()
        Me.CmdEsposrta = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdRiepilogoStipendi = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrenteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnnoClasseStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneStipendioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreFatteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StipendioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContingenzaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FunzioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoFissoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VacanzaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdPersonamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompensoOreInpiu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RapportoOreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreContrattoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MansioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoMotivazioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ruolo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ImportiStipendiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.BdvRiepilogoStipendi = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripFiltraTipoRuolo = New System.Windows.Forms.ToolStripComboBox()
        Me.SalvaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StampaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripFiltraDateStipendi = New System.Windows.Forms.ToolStripComboBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdRiepilogoStipendi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportiStipendiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdvRiepilogoStipendi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvRiepilogoStipendi.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampaTabella)
        Me.Panel1.Controls.Add(Me.CmdEsposrta)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1050, 30)
        Me.Panel1.TabIndex = 2
        Me.Panel1.TabStop = True
        '
        'CmdStampaTabella
        '
        Me.CmdStampaTabella.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaTabella.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaTabella.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampaTabella.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaTabella.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaTabella.Location = New System.Drawing.Point(272, 0)
        Me.CmdStampaTabella.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampaTabella.Name = "CmdStampaTabella"
        Me.CmdStampaTabella.Size = New System.Drawing.Size(136, 28)
        Me.CmdStampaTabella.TabIndex = 9
        Me.CmdStampaTabella.Text = "Stampa &Tabella"
        Me.CmdStampaTabella.UseVisualStyleBackColor = False
        '
        'CmdEsposrta
        '
        Me.CmdEsposrta.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdEsposrta.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdEsposrta.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdEsposrta.Enabled = False
        Me.CmdEsposrta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEsposrta.ForeColor = System.Drawing.Color.Black
        Me.CmdEsposrta.Location = New System.Drawing.Point(136, 0)
        Me.CmdEsposrta.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdEsposrta.Name = "CmdEsposrta"
        Me.CmdEsposrta.Size = New System.Drawing.Size(136, 28)
        Me.CmdEsposrta.TabIndex = 8
        Me.CmdEsposrta.Text = "&Esporta"
        Me.CmdEsposrta.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(0, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(136, 28)
        Me.CmdStampa.TabIndex = 7
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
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
        Me.CmdChiudi.Location = New System.Drawing.Point(912, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(136, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdRiepilogoStipendi
        '
        Me.GrdRiepilogoStipendi.AllowUserToAddRows = False
        Me.GrdRiepilogoStipendi.AllowUserToDeleteRows = False
        Me.GrdRiepilogoStipendi.AllowUserToResizeColumns = False
        Me.GrdRiepilogoStipendi.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRiepilogoStipendi.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdRiepilogoStipendi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRiepilogoStipendi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdRiepilogoStipendi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRiepilogoStipendi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazioneDataGridViewTextBoxColumn, Me.DataCorrenteDataGridViewTextBoxColumn, Me.AnnoClasseStipendio, Me.PosizioneStipendioDataGridViewTextBoxColumn, Me.OreFatteDataGridViewTextBoxColumn, Me.OreAggiuntive, Me.TotaleDataGridViewTextBoxColumn, Me.StipendioDataGridViewTextBoxColumn, Me.ContingenzaDataGridViewTextBoxColumn, Me.FunzioneDataGridViewTextBoxColumn, Me.ImportoFissoDataGridViewTextBoxColumn, Me.VacanzaDataGridViewTextBoxColumn, Me.AdPersonamDataGridViewTextBoxColumn, Me.AumentoDataGridViewTextBoxColumn, Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn, Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn, Me.VariaDataGridViewTextBoxColumn, Me.CompensoOreInpiu, Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn, Me.RapportoOreDataGridViewTextBoxColumn, Me.OreContrattoDataGridViewTextBoxColumn, Me.MansioneDataGridViewTextBoxColumn, Me.TipoMotivazioneDataGridViewTextBoxColumn, Me.Ruolo})
        Me.GrdRiepilogoStipendi.Location = New System.Drawing.Point(7, 37)
        Me.GrdRiepilogoStipendi.Name = "GrdRiepilogoStipendi"
        Me.GrdRiepilogoStipendi.RowHeadersWidth = 20
        Me.GrdRiepilogoStipendi.Size = New System.Drawing.Size(1035, 530)
        Me.GrdRiepilogoStipendi.TabIndex = 3
        '
        'CodiceMotivazioneDataGridViewTextBoxColumn
        '
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.Frozen = True
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.HeaderText = "Mot"
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.Name = "CodiceMotivazioneDataGridViewTextBoxColumn"
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.ToolTipText = "Codice Motivazione"
        Me.CodiceMotivazioneDataGridViewTextBoxColumn.Width = 40
        '
        'DataCorrenteDataGridViewTextBoxColumn
        '
        Me.DataCorrenteDataGridViewTextBoxColumn.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataCorrenteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataCorrenteDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.DataCorrenteDataGridViewTextBoxColumn.Frozen = True
        Me.DataCorrenteDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataCorrenteDataGridViewTextBoxColumn.Name = "DataCorrenteDataGridViewTextBoxColumn"
        Me.DataCorrenteDataGridViewTextBoxColumn.ToolTipText = "Data Corrente "
        Me.DataCorrenteDataGridViewTextBoxColumn.Width = 80
        '
        'AnnoClasseStipendio
        '
        Me.AnnoClasseStipendio.DataPropertyName = "AnnoClasseStipendio"
        Me.AnnoClasseStipendio.Frozen = True
        Me.AnnoClasseStipendio.HeaderText = "Cla."
        Me.AnnoClasseStipendio.Name = "AnnoClasseStipendio"
        Me.AnnoClasseStipendio.ToolTipText = "Classe stipendio"
        Me.AnnoClasseStipendio.Width = 30
        '
        'PosizioneStipendioDataGridViewTextBoxColumn
        '
        Me.PosizioneStipendioDataGridViewTextBoxColumn.DataPropertyName = "PosizioneStipendio"
        Me.PosizioneStipendioDataGridViewTextBoxColumn.Frozen = True
        Me.PosizioneStipendioDataGridViewTextBoxColumn.HeaderText = "Pos."
        Me.PosizioneStipendioDataGridViewTextBoxColumn.Name = "PosizioneStipendioDataGridViewTextBoxColumn"
        Me.PosizioneStipendioDataGridViewTextBoxColumn.ToolTipText = "Scatti Stipendio ( prima 1995)"
        Me.PosizioneStipendioDataGridViewTextBoxColumn.Width = 30
        '
        'OreFatteDataGridViewTextBoxColumn
        '
        Me.OreFatteDataGridViewTextBoxColumn.DataPropertyName = "OreFatte"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OreFatteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.OreFatteDataGridViewTextBoxColumn.Frozen = True
        Me.OreFatteDataGridViewTextBoxColumn.HeaderText = "Ore"
        Me.OreFatteDataGridViewTextBoxColumn.Name = "OreFatteDataGridViewTextBoxColumn"
        Me.OreFatteDataGridViewTextBoxColumn.ToolTipText = "Ore di lavoro fatte "
        Me.OreFatteDataGridViewTextBoxColumn.Width = 30
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "OreAggiuntive"
        Me.OreAggiuntive.Frozen = True
        Me.OreAggiuntive.HeaderText = "Ore Ag."
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.ToolTipText = "Ore Aggiuntive alle ore fatte"
        Me.OreAggiuntive.Width = 30
        '
        'TotaleDataGridViewTextBoxColumn
        '
        Me.TotaleDataGridViewTextBoxColumn.DataPropertyName = "Totale"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TotaleDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TotaleDataGridViewTextBoxColumn.Frozen = True
        Me.TotaleDataGridViewTextBoxColumn.HeaderText = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.Name = "TotaleDataGridViewTextBoxColumn"
        Me.TotaleDataGridViewTextBoxColumn.Width = 80
        '
        'StipendioDataGridViewTextBoxColumn
        '
        Me.StipendioDataGridViewTextBoxColumn.DataPropertyName = "Stipendio"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.StipendioDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.StipendioDataGridViewTextBoxColumn.HeaderText = "Stipendio"
        Me.StipendioDataGridViewTextBoxColumn.Name = "StipendioDataGridViewTextBoxColumn"
        Me.StipendioDataGridViewTextBoxColumn.Width = 80
        '
        'ContingenzaDataGridViewTextBoxColumn
        '
        Me.ContingenzaDataGridViewTextBoxColumn.DataPropertyName = "Contingenza"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ContingenzaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ContingenzaDataGridViewTextBoxColumn.HeaderText = "Contingenza"
        Me.ContingenzaDataGridViewTextBoxColumn.Name = "ContingenzaDataGridViewTextBoxColumn"
        Me.ContingenzaDataGridViewTextBoxColumn.Width = 80
        '
        'FunzioneDataGridViewTextBoxColumn
        '
        Me.FunzioneDataGridViewTextBoxColumn.DataPropertyName = "Funzione"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.FunzioneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.FunzioneDataGridViewTextBoxColumn.HeaderText = "Funzione   Comp. Ag. "
        Me.FunzioneDataGridViewTextBoxColumn.Name = "FunzioneDataGridViewTextBoxColumn"
        Me.FunzioneDataGridViewTextBoxColumn.Width = 80
        '
        'ImportoFissoDataGridViewTextBoxColumn
        '
        Me.ImportoFissoDataGridViewTextBoxColumn.DataPropertyName = "ImportoFisso"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImportoFissoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ImportoFissoDataGridViewTextBoxColumn.HeaderText = "Importo Fisso"
        Me.ImportoFissoDataGridViewTextBoxColumn.Name = "ImportoFissoDataGridViewTextBoxColumn"
        Me.ImportoFissoDataGridViewTextBoxColumn.Width = 80
        '
        'VacanzaDataGridViewTextBoxColumn
        '
        Me.VacanzaDataGridViewTextBoxColumn.DataPropertyName = "Vacanza"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.VacanzaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.VacanzaDataGridViewTextBoxColumn.HeaderText = "Vacanza"
        Me.VacanzaDataGridViewTextBoxColumn.Name = "VacanzaDataGridViewTextBoxColumn"
        Me.VacanzaDataGridViewTextBoxColumn.Width = 80
        '
        'AdPersonamDataGridViewTextBoxColumn
        '
        Me.AdPersonamDataGridViewTextBoxColumn.DataPropertyName = "AdPersonam"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.AdPersonamDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.AdPersonamDataGridViewTextBoxColumn.HeaderText = "Ad Personam"
        Me.AdPersonamDataGridViewTextBoxColumn.Name = "AdPersonamDataGridViewTextBoxColumn"
        Me.AdPersonamDataGridViewTextBoxColumn.Width = 80
        '
        'AumentoDataGridViewTextBoxColumn
        '
        Me.AumentoDataGridViewTextBoxColumn.DataPropertyName = "Aumento"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.AumentoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.AumentoDataGridViewTextBoxColumn.HeaderText = "Aumento"
        Me.AumentoDataGridViewTextBoxColumn.Name = "AumentoDataGridViewTextBoxColumn"
        Me.AumentoDataGridViewTextBoxColumn.Width = 80
        '
        'ImportoAggiuntivoPensioneDataGridViewTextBoxColumn
        '
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.DataPropertyName = "ImportoAggiuntivoPensione"
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.HeaderText = "ImportoAggiuntivoPensione"
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.Name = "ImportoAggiuntivoPensioneDataGridViewTextBoxColumn"
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.Visible = False
        Me.ImportoAggiuntivoPensioneDataGridViewTextBoxColumn.Width = 80
        '
        'ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn
        '
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn.DataPropertyName = "ImportoAggiuntivoBuonuscita"
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn.HeaderText = "ImportoAggiuntivoBuonuscita"
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn.Name = "ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn"
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn.Visible = False
        Me.ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn.Width = 80
        '
        'VariaDataGridViewTextBoxColumn
        '
        Me.VariaDataGridViewTextBoxColumn.DataPropertyName = "Varia"
        Me.VariaDataGridViewTextBoxColumn.HeaderText = "Varia"
        Me.VariaDataGridViewTextBoxColumn.Name = "VariaDataGridViewTextBoxColumn"
        Me.VariaDataGridViewTextBoxColumn.Visible = False
        '
        'CompensoOreInpiu
        '
        Me.CompensoOreInpiu.DataPropertyName = "CompensoOreinPiu"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.CompensoOreInpiu.DefaultCellStyle = DataGridViewCellStyle14
        Me.CompensoOreInpiu.HeaderText = "Compenso ore in piu"
        Me.CompensoOreInpiu.Name = "CompensoOreInpiu"
        Me.CompensoOreInpiu.Width = 80
        '
        'CompensoOreAggiuntiveDataGridViewTextBoxColumn
        '
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn.DataPropertyName = "CompensoOreAggiuntive"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn.HeaderText = "Compenso Ore Aggiuntive"
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn.Name = "CompensoOreAggiuntiveDataGridViewTextBoxColumn"
        Me.CompensoOreAggiuntiveDataGridViewTextBoxColumn.Width = 80
        '
        'RapportoOreDataGridViewTextBoxColumn
        '
        Me.RapportoOreDataGridViewTextBoxColumn.DataPropertyName = "RapportoOre"
        Me.RapportoOreDataGridViewTextBoxColumn.HeaderText = "RapportoOre"
        Me.RapportoOreDataGridViewTextBoxColumn.Name = "RapportoOreDataGridViewTextBoxColumn"
        Me.RapportoOreDataGridViewTextBoxColumn.Visible = False
        '
        'OreContrattoDataGridViewTextBoxColumn
        '
        Me.OreContrattoDataGridViewTextBoxColumn.DataPropertyName = "OreContratto"
        Me.OreContrattoDataGridViewTextBoxColumn.HeaderText = "OreContratto"
        Me.OreContrattoDataGridViewTextBoxColumn.Name = "OreContrattoDataGridViewTextBoxColumn"
        Me.OreContrattoDataGridViewTextBoxColumn.Visible = False
        '
        'MansioneDataGridViewTextBoxColumn
        '
        Me.MansioneDataGridViewTextBoxColumn.DataPropertyName = "Mansione"
        Me.MansioneDataGridViewTextBoxColumn.HeaderText = "Mansione"
        Me.MansioneDataGridViewTextBoxColumn.Name = "MansioneDataGridViewTextBoxColumn"
        Me.MansioneDataGridViewTextBoxColumn.Visible = False
        '
        'TipoMotivazioneDataGridViewTextBoxColumn
        '
        Me.TipoMotivazioneDataGridViewTextBoxColumn.DataPropertyName = "TipoMotivazione"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.TipoMotivazioneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.TipoMotivazioneDataGridViewTextBoxColumn.HeaderText = "Motivazione"
        Me.TipoMotivazioneDataGridViewTextBoxColumn.Name = "TipoMotivazioneDataGridViewTextBoxColumn"
        Me.TipoMotivazioneDataGridViewTextBoxColumn.Width = 130
        '
        'Ruolo
        '
        Me.Ruolo.DataPropertyName = "Ruolo"
        Me.Ruolo.HeaderText = "Ruolo"
        Me.Ruolo.Name = "Ruolo"
        Me.Ruolo.ToolTipText = "Indica se è di ruolo"
        Me.Ruolo.Width = 30
        '
        'ImportiStipendiBindingSource
        '
        Me.ImportiStipendiBindingSource.DataMember = "RiepilogoImportiStipendi"
        '
        'StampaTabella
        '
        Me.StampaTabella.DocumentName = "Tabella Riepilogo Stipendi"
        '
        'BdvRiepilogoStipendi
        '
        Me.BdvRiepilogoStipendi.AddNewItem = Nothing
        Me.BdvRiepilogoStipendi.CountItem = Me.BindingNavigatorCountItem
        Me.BdvRiepilogoStipendi.DeleteItem = Nothing
        Me.BdvRiepilogoStipendi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvRiepilogoStipendi.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripFiltraTipoRuolo, Me.SalvaToolStripButton, Me.StampaToolStripButton, Me.ToolStripFiltraDateStipendi})
        Me.BdvRiepilogoStipendi.Location = New System.Drawing.Point(0, 570)
        Me.BdvRiepilogoStipendi.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdvRiepilogoStipendi.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdvRiepilogoStipendi.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdvRiepilogoStipendi.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdvRiepilogoStipendi.Name = "BdvRiepilogoStipendi"
        Me.BdvRiepilogoStipendi.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdvRiepilogoStipendi.Size = New System.Drawing.Size(1050, 25)
        Me.BdvRiepilogoStipendi.TabIndex = 16
        Me.BdvRiepilogoStipendi.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripFiltraTipoRuolo
        '
        Me.ToolStripFiltraTipoRuolo.Items.AddRange(New Object() {"Tutti", "Ruolo", "Preruolo"})
        Me.ToolStripFiltraTipoRuolo.Name = "ToolStripFiltraTipoRuolo"
        Me.ToolStripFiltraTipoRuolo.Size = New System.Drawing.Size(121, 25)
        '
        'SalvaToolStripButton
        '
        Me.SalvaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalvaToolStripButton.Image = CType(resources.GetObject("SalvaToolStripButton.Image"), System.Drawing.Image)
        Me.SalvaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaToolStripButton.Name = "SalvaToolStripButton"
        Me.SalvaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SalvaToolStripButton.Text = "&Salva"
        '
        'StampaToolStripButton
        '
        Me.StampaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StampaToolStripButton.Image = CType(resources.GetObject("StampaToolStripButton.Image"), System.Drawing.Image)
        Me.StampaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StampaToolStripButton.Name = "StampaToolStripButton"
        Me.StampaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.StampaToolStripButton.Text = "&Stampa"
        '
        'ToolStripFiltraDateStipendi
        '
        Me.ToolStripFiltraDateStipendi.Name = "ToolStripFiltraDateStipendi"
        Me.ToolStripFiltraDateStipendi.Size = New System.Drawing.Size(121, 25)
        '
        'FrmRiepilogoStipendi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1050, 595)
        Me.Controls.Add(Me.BdvRiepilogoStipendi)
        Me.Controls.Add(Me.GrdRiepilogoStipendi)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmRiepilogoStipendi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riepilogo Stipendi"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdRiepilogoStipendi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportiStipendiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdvRiepilogoStipendi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvRiepilogoStipendi.ResumeLayout(False)
        Me.BdvRiepilogoStipendi.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdRiepilogoStipendi As System.Windows.Forms.DataGridView
    Friend WithEvents ImportiStipendiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents CmdEsposrta As System.Windows.Forms.Button
    Friend WithEvents CmdStampaTabella As System.Windows.Forms.Button
    Friend WithEvents BdvRiepilogoStipendi As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripFiltraTipoRuolo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SalvaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StampaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripFiltraDateStipendi As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CodiceMotivazioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataCorrenteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnoClasseStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosizioneStipendioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreFatteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreAggiuntive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StipendioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContingenzaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FunzioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoFissoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VacanzaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdPersonamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoAggiuntivoPensioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoAggiuntivoBuonuscitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensoOreInpiu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensoOreAggiuntiveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RapportoOreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreContrattoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MansioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoMotivazioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ruolo As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
