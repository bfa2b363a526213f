<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRiepilogoTFR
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Stipendi = New System.Windows.Forms.TabPage()
        Me.GrdStipendiMensili = New System.Windows.Forms.DataGridView()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Contingenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Totale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AliquotaStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFRBase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AliquotaIIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFRLordo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rivalsa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFRnetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFR = New System.Windows.Forms.TabPage()
        Me.GrdDatiTFR = New System.Windows.Forms.DataGridView()
        Me.AnnoTFR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompensiAnno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuotaAnno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfrPrecedente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tasso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Interesse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFRAnno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFRSomma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.Stipendi.SuspendLayout()
        CType(Me.GrdStipendiMensili, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TFR.SuspendLayout()
        CType(Me.GrdDatiTFR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Stipendi)
        Me.TabControl1.Controls.Add(Me.TFR)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 43)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(50, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(788, 416)
        Me.TabControl1.TabIndex = 0
        '
        'Stipendi
        '
        Me.Stipendi.Controls.Add(Me.GrdStipendiMensili)
        Me.Stipendi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stipendi.Location = New System.Drawing.Point(4, 25)
        Me.Stipendi.Margin = New System.Windows.Forms.Padding(4)
        Me.Stipendi.Name = "Stipendi"
        Me.Stipendi.Padding = New System.Windows.Forms.Padding(4)
        Me.Stipendi.Size = New System.Drawing.Size(780, 387)
        Me.Stipendi.TabIndex = 0
        Me.Stipendi.Text = "Riepilogo Stipendi  Mensili"
        Me.Stipendi.UseVisualStyleBackColor = True
        '
        'GrdStipendiMensili
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdStipendiMensili.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdStipendiMensili.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GrdStipendiMensili.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdStipendiMensili.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anno, Me.Mese, Me.Stipendio, Me.Contingenza, Me.Totale, Me.AliquotaStipendio, Me.TFRBase, Me.AliquotaIIS, Me.TFRLordo, Me.Rivalsa, Me.TFRnetto})
        Me.GrdStipendiMensili.Location = New System.Drawing.Point(8, 8)
        Me.GrdStipendiMensili.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdStipendiMensili.Name = "GrdStipendiMensili"
        Me.GrdStipendiMensili.RowHeadersWidth = 20
        Me.GrdStipendiMensili.Size = New System.Drawing.Size(767, 371)
        Me.GrdStipendiMensili.TabIndex = 0
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "anno"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle1
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 40
        '
        'Mese
        '
        Me.Mese.DataPropertyName = "mese"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mese.DefaultCellStyle = DataGridViewCellStyle2
        Me.Mese.HeaderText = "Mese"
        Me.Mese.Name = "Mese"
        Me.Mese.Width = 40
        '
        'Stipendio
        '
        Me.Stipendio.DataPropertyName = "Stipendio"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Stipendio.DefaultCellStyle = DataGridViewCellStyle3
        Me.Stipendio.HeaderText = "Stipendio"
        Me.Stipendio.Name = "Stipendio"
        Me.Stipendio.Width = 80
        '
        'Contingenza
        '
        Me.Contingenza.DataPropertyName = "Contingenza"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Contingenza.DefaultCellStyle = DataGridViewCellStyle4
        Me.Contingenza.HeaderText = "Contingenza"
        Me.Contingenza.Name = "Contingenza"
        Me.Contingenza.Width = 80
        '
        'Totale
        '
        Me.Totale.DataPropertyName = "Totale"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Totale.DefaultCellStyle = DataGridViewCellStyle5
        Me.Totale.HeaderText = "Totale"
        Me.Totale.Name = "Totale"
        Me.Totale.Width = 80
        '
        'AliquotaStipendio
        '
        Me.AliquotaStipendio.DataPropertyName = "AliquotaStipendio"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AliquotaStipendio.DefaultCellStyle = DataGridViewCellStyle14
        Me.AliquotaStipendio.HeaderText = "Aliq. Stip."
        Me.AliquotaStipendio.Name = "AliquotaStipendio"
        Me.AliquotaStipendio.Width = 50
        '
        'TFRBase
        '
        Me.TFRBase.DataPropertyName = "TFRBase"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TFRBase.DefaultCellStyle = DataGridViewCellStyle20
        Me.TFRBase.HeaderText = "TFR Base"
        Me.TFRBase.Name = "TFRBase"
        Me.TFRBase.Width = 80
        '
        'AliquotaIIS
        '
        Me.AliquotaIIS.DataPropertyName = "AliquotaIIS"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AliquotaIIS.DefaultCellStyle = DataGridViewCellStyle21
        Me.AliquotaIIS.HeaderText = "Aliquot. IIS"
        Me.AliquotaIIS.Name = "AliquotaIIS"
        Me.AliquotaIIS.Width = 50
        '
        'TFRLordo
        '
        Me.TFRLordo.DataPropertyName = "TFRLordo"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TFRLordo.DefaultCellStyle = DataGridViewCellStyle22
        Me.TFRLordo.HeaderText = "TFRLordo  7,41% Stip"
        Me.TFRLordo.Name = "TFRLordo"
        Me.TFRLordo.Width = 80
        '
        'Rivalsa
        '
        Me.Rivalsa.DataPropertyName = "Rivalsa"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Rivalsa.DefaultCellStyle = DataGridViewCellStyle8
        Me.Rivalsa.HeaderText = "Rivalsa - 0,5% Tfr"
        Me.Rivalsa.Name = "Rivalsa"
        Me.Rivalsa.Width = 60
        '
        'TFRnetto
        '
        Me.TFRnetto.DataPropertyName = "TFRnetto"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.TFRnetto.DefaultCellStyle = DataGridViewCellStyle9
        Me.TFRnetto.HeaderText = "TFR Netto   6,91% "
        Me.TFRnetto.Name = "TFRnetto"
        Me.TFRnetto.Width = 80
        '
        'TFR
        '
        Me.TFR.Controls.Add(Me.GrdDatiTFR)
        Me.TFR.Location = New System.Drawing.Point(4, 25)
        Me.TFR.Margin = New System.Windows.Forms.Padding(4)
        Me.TFR.Name = "TFR"
        Me.TFR.Padding = New System.Windows.Forms.Padding(4)
        Me.TFR.Size = New System.Drawing.Size(780, 387)
        Me.TFR.TabIndex = 1
        Me.TFR.Text = "Calcolo TFR"
        Me.TFR.UseVisualStyleBackColor = True
        '
        'GrdDatiTFR
        '
        Me.GrdDatiTFR.AllowUserToAddRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDatiTFR.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.GrdDatiTFR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiTFR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnnoTFR, Me.CompensiAnno, Me.QuotaAnno, Me.TfrPrecedente, Me.Tasso, Me.Interesse, Me.TFRAnno, Me.TFRSomma})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDatiTFR.DefaultCellStyle = DataGridViewCellStyle11
        Me.GrdDatiTFR.Location = New System.Drawing.Point(8, 8)
        Me.GrdDatiTFR.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdDatiTFR.Name = "GrdDatiTFR"
        Me.GrdDatiTFR.Size = New System.Drawing.Size(746, 371)
        Me.GrdDatiTFR.TabIndex = 0
        '
        'AnnoTFR
        '
        Me.AnnoTFR.DataPropertyName = "Anno"
        Me.AnnoTFR.HeaderText = "Anno"
        Me.AnnoTFR.Name = "AnnoTFR"
        Me.AnnoTFR.Width = 40
        '
        'CompensiAnno
        '
        Me.CompensiAnno.DataPropertyName = "CompensiAnno"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.CompensiAnno.DefaultCellStyle = DataGridViewCellStyle12
        Me.CompensiAnno.HeaderText = "Compensi Anno"
        Me.CompensiAnno.Name = "CompensiAnno"
        Me.CompensiAnno.Width = 80
        '
        'QuotaAnno
        '
        Me.QuotaAnno.DataPropertyName = "QuotaAnno"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.QuotaAnno.DefaultCellStyle = DataGridViewCellStyle15
        Me.QuotaAnno.HeaderText = "TFR Anno"
        Me.QuotaAnno.Name = "QuotaAnno"
        Me.QuotaAnno.Width = 80
        '
        'TfrPrecedente
        '
        Me.TfrPrecedente.DataPropertyName = "TfrPrecedente"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.TfrPrecedente.DefaultCellStyle = DataGridViewCellStyle16
        Me.TfrPrecedente.HeaderText = "TFR Precedente"
        Me.TfrPrecedente.Name = "TfrPrecedente"
        Me.TfrPrecedente.Width = 80
        '
        'Tasso
        '
        Me.Tasso.DataPropertyName = "Tasso"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.Tasso.DefaultCellStyle = DataGridViewCellStyle17
        Me.Tasso.HeaderText = "Tasso"
        Me.Tasso.Name = "Tasso"
        Me.Tasso.Width = 50
        '
        'Interesse
        '
        Me.Interesse.DataPropertyName = "Interesse"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.Interesse.DefaultCellStyle = DataGridViewCellStyle18
        Me.Interesse.HeaderText = "Interesse"
        Me.Interesse.Name = "Interesse"
        Me.Interesse.Width = 70
        '
        'TFRAnno
        '
        Me.TFRAnno.DataPropertyName = "TFRAnno"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.TFRAnno.DefaultCellStyle = DataGridViewCellStyle19
        Me.TFRAnno.HeaderText = "Quota Anno"
        Me.TFRAnno.Name = "TFRAnno"
        Me.TFRAnno.Width = 80
        '
        'TFRSomma
        '
        Me.TFRSomma.DataPropertyName = "TFRSomma"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.TFRSomma.DefaultCellStyle = DataGridViewCellStyle13
        Me.TFRSomma.HeaderText = "TFR Somma"
        Me.TFRSomma.Name = "TFRSomma"
        Me.TFRSomma.Width = 80
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 32)
        Me.Panel1.TabIndex = 4
        Me.Panel1.TabStop = True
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
        Me.CmdStampa.Size = New System.Drawing.Size(136, 30)
        Me.CmdStampa.TabIndex = 6
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        Me.CmdStampa.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 58)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1305, 91)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(666, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(124, 30)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'FrmRiepilogoTFR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 472)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmRiepilogoTFR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riepilogo TFR"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.Stipendi.ResumeLayout(False)
        CType(Me.GrdStipendiMensili, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TFR.ResumeLayout(False)
        CType(Me.GrdDatiTFR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Stipendi As System.Windows.Forms.TabPage
    Friend WithEvents GrdStipendiMensili As System.Windows.Forms.DataGridView
    Friend WithEvents TFR As System.Windows.Forms.TabPage
    Friend WithEvents GrdDatiTFR As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contingenza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AliquotaStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFRBase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AliquotaIIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFRLordo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rivalsa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFRnetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnoTFR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensiAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuotaAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfrPrecedente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tasso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Interesse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFRAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFRSomma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
End Class
