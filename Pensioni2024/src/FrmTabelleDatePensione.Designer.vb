<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabelleDatePensione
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
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Tab_DatePensione = New System.Windows.Forms.TabControl()
        Me.Tab01 = New System.Windows.Forms.TabPage()
        Me.GrdPensioneAnticipata = New System.Windows.Forms.DataGridView()
        Me.AnnoAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniUomo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiUomo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniDonna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiDonna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiUomoTotale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiUomoDa2011 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiDonnaTotale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiDonnaDa2012 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnnoPerAumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab02 = New System.Windows.Forms.TabPage()
        Me.GrdPensioneVecchiaia = New System.Windows.Forms.DataGridView()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        Me.Tab_DatePensione.SuspendLayout()
        Me.Tab01.SuspendLayout()
        CType(Me.GrdPensioneAnticipata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab02.SuspendLayout()
        CType(Me.GrdPensioneVecchiaia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CmdChiudi)
        Me.Panel2.Controls.Add(Me.CmdStampa)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(517, 28)
        Me.Panel2.TabIndex = 49
        Me.Panel2.TabStop = True
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(410, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(0, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(105, 26)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(4, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 74)
        Me.Panel3.TabIndex = 3
        '
        'Tab_DatePensione
        '
        Me.Tab_DatePensione.Controls.Add(Me.Tab01)
        Me.Tab_DatePensione.Controls.Add(Me.Tab02)
        Me.Tab_DatePensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_DatePensione.Location = New System.Drawing.Point(8, 48)
        Me.Tab_DatePensione.Name = "Tab_DatePensione"
        Me.Tab_DatePensione.SelectedIndex = 0
        Me.Tab_DatePensione.Size = New System.Drawing.Size(500, 415)
        Me.Tab_DatePensione.TabIndex = 50
        '
        'Tab01
        '
        Me.Tab01.Controls.Add(Me.GrdPensioneAnticipata)
        Me.Tab01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab01.Location = New System.Drawing.Point(4, 24)
        Me.Tab01.Name = "Tab01"
        Me.Tab01.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab01.Size = New System.Drawing.Size(492, 387)
        Me.Tab01.TabIndex = 0
        Me.Tab01.Text = "Pensione Antipicata"
        Me.Tab01.UseVisualStyleBackColor = True
        '
        'GrdPensioneAnticipata
        '
        Me.GrdPensioneAnticipata.AllowUserToAddRows = False
        Me.GrdPensioneAnticipata.AllowUserToDeleteRows = False
        Me.GrdPensioneAnticipata.AllowUserToOrderColumns = True
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdPensioneAnticipata.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle76
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdPensioneAnticipata.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle77
        Me.GrdPensioneAnticipata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPensioneAnticipata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnnoAnt, Me.AnniUomo, Me.MesiUomo, Me.AnniDonna, Me.MesiDonna, Me.MesiUomoTotale, Me.MesiUomoDa2011, Me.MesiDonnaTotale, Me.MesiDonnaDa2012, Me.AnnoPerAumento, Me.Aumento})
        Me.GrdPensioneAnticipata.Location = New System.Drawing.Point(6, 22)
        Me.GrdPensioneAnticipata.Name = "GrdPensioneAnticipata"
        Me.GrdPensioneAnticipata.RowHeadersWidth = 20
        Me.GrdPensioneAnticipata.Size = New System.Drawing.Size(465, 359)
        Me.GrdPensioneAnticipata.TabIndex = 0
        '
        'AnnoAnt
        '
        Me.AnnoAnt.DataPropertyName = "Anno_A"
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AnnoAnt.DefaultCellStyle = DataGridViewCellStyle78
        Me.AnnoAnt.HeaderText = "Anno"
        Me.AnnoAnt.Name = "AnnoAnt"
        Me.AnnoAnt.Width = 50
        '
        'AnniUomo
        '
        Me.AnniUomo.DataPropertyName = "AnniUomo_A"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AnniUomo.DefaultCellStyle = DataGridViewCellStyle79
        Me.AnniUomo.HeaderText = "Anni Uomo"
        Me.AnniUomo.Name = "AnniUomo"
        Me.AnniUomo.Width = 60
        '
        'MesiUomo
        '
        Me.MesiUomo.DataPropertyName = "MesiUomo_A"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle80.Format = "N0"
        DataGridViewCellStyle80.NullValue = Nothing
        DataGridViewCellStyle80.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.MesiUomo.DefaultCellStyle = DataGridViewCellStyle80
        Me.MesiUomo.HeaderText = "Mesi Uomo"
        Me.MesiUomo.Name = "MesiUomo"
        Me.MesiUomo.Width = 50
        '
        'AnniDonna
        '
        Me.AnniDonna.DataPropertyName = "AnniDonna_A"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AnniDonna.DefaultCellStyle = DataGridViewCellStyle81
        Me.AnniDonna.HeaderText = "Anni Donna"
        Me.AnniDonna.Name = "AnniDonna"
        Me.AnniDonna.Width = 60
        '
        'MesiDonna
        '
        Me.MesiDonna.DataPropertyName = "MesiDonna_A"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle82.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.MesiDonna.DefaultCellStyle = DataGridViewCellStyle82
        Me.MesiDonna.HeaderText = "Mesi Donna"
        Me.MesiDonna.Name = "MesiDonna"
        Me.MesiDonna.Width = 50
        '
        'MesiUomoTotale
        '
        Me.MesiUomoTotale.DataPropertyName = "MesiUomoTotale_A"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MesiUomoTotale.DefaultCellStyle = DataGridViewCellStyle83
        Me.MesiUomoTotale.HeaderText = "Totale Mesi Uomo"
        Me.MesiUomoTotale.Name = "MesiUomoTotale"
        Me.MesiUomoTotale.Width = 60
        '
        'MesiUomoDa2011
        '
        Me.MesiUomoDa2011.DataPropertyName = "MesiUomoDa2011_A"
        Me.MesiUomoDa2011.HeaderText = "Mesi Uomo da 2011"
        Me.MesiUomoDa2011.Name = "MesiUomoDa2011"
        Me.MesiUomoDa2011.Visible = False
        Me.MesiUomoDa2011.Width = 50
        '
        'MesiDonnaTotale
        '
        Me.MesiDonnaTotale.DataPropertyName = "MesiDonnaTotale_A"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MesiDonnaTotale.DefaultCellStyle = DataGridViewCellStyle84
        Me.MesiDonnaTotale.HeaderText = "Totale Mesi Donna"
        Me.MesiDonnaTotale.Name = "MesiDonnaTotale"
        Me.MesiDonnaTotale.Width = 60
        '
        'MesiDonnaDa2012
        '
        Me.MesiDonnaDa2012.DataPropertyName = "MesiDonnaDa2011_A"
        Me.MesiDonnaDa2012.HeaderText = "Mesi Donna da 2011"
        Me.MesiDonnaDa2012.Name = "MesiDonnaDa2012"
        Me.MesiDonnaDa2012.Visible = False
        Me.MesiDonnaDa2012.Width = 50
        '
        'AnnoPerAumento
        '
        Me.AnnoPerAumento.DataPropertyName = "Anno_A"
        Me.AnnoPerAumento.HeaderText = "Anno  A"
        Me.AnnoPerAumento.Name = "AnnoPerAumento"
        Me.AnnoPerAumento.Visible = False
        Me.AnnoPerAumento.Width = 50
        '
        'Aumento
        '
        Me.Aumento.DataPropertyName = "Aumento"
        Me.Aumento.HeaderText = "Aumento"
        Me.Aumento.Name = "Aumento"
        Me.Aumento.Visible = False
        Me.Aumento.Width = 50
        '
        'Tab02
        '
        Me.Tab02.Controls.Add(Me.GrdPensioneVecchiaia)
        Me.Tab02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab02.Location = New System.Drawing.Point(4, 24)
        Me.Tab02.Name = "Tab02"
        Me.Tab02.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab02.Size = New System.Drawing.Size(492, 387)
        Me.Tab02.TabIndex = 1
        Me.Tab02.Text = "Pensione Vecchiaia"
        Me.Tab02.UseVisualStyleBackColor = True
        '
        'GrdPensioneVecchiaia
        '
        Me.GrdPensioneVecchiaia.AllowUserToAddRows = False
        Me.GrdPensioneVecchiaia.AllowUserToDeleteRows = False
        Me.GrdPensioneVecchiaia.AllowUserToOrderColumns = True
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdPensioneVecchiaia.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle85
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdPensioneVecchiaia.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.GrdPensioneVecchiaia.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPensioneVecchiaia.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.GrdPensioneVecchiaia.Location = New System.Drawing.Point(6, 18)
        Me.GrdPensioneVecchiaia.Name = "GrdPensioneVecchiaia"
        Me.GrdPensioneVecchiaia.RowHeadersWidth = 20
        Me.GrdPensioneVecchiaia.Size = New System.Drawing.Size(467, 356)
        Me.GrdPensioneVecchiaia.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Anno"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AnniUomo"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridViewTextBoxColumn2.HeaderText = "Anni Uomo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MesiUomo"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle89.Format = "N0"
        DataGridViewCellStyle89.NullValue = Nothing
        DataGridViewCellStyle89.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mesi Uomo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AnniDonnaPub"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridViewTextBoxColumn4.HeaderText = "Anni Donna"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MesiDonnaPub"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle91.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mesi Donna"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MesiUomoTotale"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridViewTextBoxColumn6.HeaderText = "Totale Mesi Uomo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MesiUomoDa2011"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Mesi Uomo da 2012"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MesiDonnaTotalePub"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridViewTextBoxColumn8.HeaderText = "Totale Mesi Donna"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MesiDonnaDa2011"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Mesi Donna da 2011"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'FrmTabelleDatePensione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 472)
        Me.Controls.Add(Me.Tab_DatePensione)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmTabelleDatePensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tabelle Pensione Anticipata e Anzianità"
        Me.Panel2.ResumeLayout(False)
        Me.Tab_DatePensione.ResumeLayout(False)
        Me.Tab01.ResumeLayout(False)
        CType(Me.GrdPensioneAnticipata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab02.ResumeLayout(False)
        CType(Me.GrdPensioneVecchiaia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Tab_DatePensione As System.Windows.Forms.TabControl
    Friend WithEvents Tab01 As System.Windows.Forms.TabPage
    Friend WithEvents GrdPensioneAnticipata As System.Windows.Forms.DataGridView
    Friend WithEvents Tab02 As System.Windows.Forms.TabPage
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents GrdPensioneVecchiaia As System.Windows.Forms.DataGridView
    Friend WithEvents AnnoAnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniUomo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiUomo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniDonna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiDonna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiUomoTotale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiUomoDa2011 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiDonnaTotale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiDonnaDa2012 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnoPerAumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
