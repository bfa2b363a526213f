<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRiepilogoGiorniOre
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdDatiOreGiorno = New System.Windows.Forms.DataGridView()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreFatte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreGiorniMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreGiorniFatte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RapportoOreGiorno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtiOreTotFatte = New System.Windows.Forms.Label()
        Me.EtiGiorniRuolo = New System.Windows.Forms.Label()
        Me.EtiAnniRuolo = New System.Windows.Forms.Label()
        Me.EtiGiorniTotali = New System.Windows.Forms.Label()
        Me.EtiPercPerDetrazione = New System.Windows.Forms.Label()
        Me.EtiPercentuale = New System.Windows.Forms.Label()
        Me.EtiOreTotMansione = New System.Windows.Forms.Label()
        Me.EtiMesiPartTime = New System.Windows.Forms.Label()
        Me.EtiGiorniPartTime = New System.Windows.Forms.Label()
        Me.EtiAnniPartTime = New System.Windows.Forms.Label()
        Me.EtiMesiRuolo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDatiOreGiorno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(741, 31)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 44)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(857, 69)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(646, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(93, 29)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdDatiOreGiorno
        '
        Me.GrdDatiOreGiorno.AllowUserToAddRows = False
        Me.GrdDatiOreGiorno.AllowUserToDeleteRows = False
        Me.GrdDatiOreGiorno.AllowUserToResizeColumns = False
        Me.GrdDatiOreGiorno.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GrdDatiOreGiorno.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.GrdDatiOreGiorno.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDatiOreGiorno.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GrdDatiOreGiorno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiOreGiorno.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataInizio, Me.DataFine, Me.Giorni, Me.OreMansione, Me.OreFatte, Me.OreGiorniMansione, Me.OreGiorniFatte, Me.RapportoOreGiorno})
        Me.GrdDatiOreGiorno.Location = New System.Drawing.Point(5, 38)
        Me.GrdDatiOreGiorno.Name = "GrdDatiOreGiorno"
        Me.GrdDatiOreGiorno.RowHeadersWidth = 20
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdDatiOreGiorno.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDatiOreGiorno.Size = New System.Drawing.Size(730, 201)
        Me.GrdDatiOreGiorno.TabIndex = 8
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataInizio.HeaderText = "Data Inizio"
        Me.DataInizio.Name = "DataInizio"
        '
        'DataFine
        '
        Me.DataFine.DataPropertyName = "DataFine"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataFine.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataFine.HeaderText = "Data Fine"
        Me.DataFine.Name = "DataFine"
        '
        'Giorni
        '
        Me.Giorni.DataPropertyName = "Giorni"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N1"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.Giorni.DefaultCellStyle = DataGridViewCellStyle4
        Me.Giorni.HeaderText = "Giorni"
        Me.Giorni.Name = "Giorni"
        Me.Giorni.Width = 80
        '
        'OreMansione
        '
        Me.OreMansione.DataPropertyName = "OreMansione"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.OreMansione.DefaultCellStyle = DataGridViewCellStyle5
        Me.OreMansione.HeaderText = "Ore Mansione"
        Me.OreMansione.Name = "OreMansione"
        Me.OreMansione.Width = 65
        '
        'OreFatte
        '
        Me.OreFatte.DataPropertyName = "OreFatte"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.OreFatte.DefaultCellStyle = DataGridViewCellStyle6
        Me.OreFatte.HeaderText = "Ore Fatte"
        Me.OreFatte.Name = "OreFatte"
        Me.OreFatte.Width = 65
        '
        'OreGiorniMansione
        '
        Me.OreGiorniMansione.DataPropertyName = "OreGiorniMansione"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.OreGiorniMansione.DefaultCellStyle = DataGridViewCellStyle7
        Me.OreGiorniMansione.HeaderText = "Giorni*Ore  Mansione"
        Me.OreGiorniMansione.Name = "OreGiorniMansione"
        Me.OreGiorniMansione.Width = 95
        '
        'OreGiorniFatte
        '
        Me.OreGiorniFatte.DataPropertyName = "OreGiorniFatte"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreGiorniFatte.DefaultCellStyle = DataGridViewCellStyle10
        Me.OreGiorniFatte.HeaderText = "Giorni*Ore  Fatte"
        Me.OreGiorniFatte.Name = "OreGiorniFatte"
        Me.OreGiorniFatte.Width = 95
        '
        'RapportoOreGiorno
        '
        Me.RapportoOreGiorno.DataPropertyName = "RapportoOreGiorno"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.RapportoOreGiorno.DefaultCellStyle = DataGridViewCellStyle11
        Me.RapportoOreGiorno.HeaderText = "Rapporto GOF/GOM"
        Me.RapportoOreGiorno.Name = "RapportoOreGiorno"
        Me.RapportoOreGiorno.Width = 90
        '
        'EtiOreTotFatte
        '
        Me.EtiOreTotFatte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiOreTotFatte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreTotFatte.Location = New System.Drawing.Point(200, 65)
        Me.EtiOreTotFatte.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiOreTotFatte.Name = "EtiOreTotFatte"
        Me.EtiOreTotFatte.Size = New System.Drawing.Size(89, 24)
        Me.EtiOreTotFatte.TabIndex = 9
        Me.EtiOreTotFatte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniRuolo
        '
        Me.EtiGiorniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniRuolo.Location = New System.Drawing.Point(659, 38)
        Me.EtiGiorniRuolo.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiGiorniRuolo.Name = "EtiGiorniRuolo"
        Me.EtiGiorniRuolo.Size = New System.Drawing.Size(60, 24)
        Me.EtiGiorniRuolo.TabIndex = 10
        Me.EtiGiorniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAnniRuolo
        '
        Me.EtiAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRuolo.Location = New System.Drawing.Point(533, 38)
        Me.EtiAnniRuolo.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiAnniRuolo.Name = "EtiAnniRuolo"
        Me.EtiAnniRuolo.Size = New System.Drawing.Size(60, 24)
        Me.EtiAnniRuolo.TabIndex = 11
        Me.EtiAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniTotali
        '
        Me.EtiGiorniTotali.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniTotali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotali.Location = New System.Drawing.Point(200, 38)
        Me.EtiGiorniTotali.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiGiorniTotali.Name = "EtiGiorniTotali"
        Me.EtiGiorniTotali.Size = New System.Drawing.Size(89, 24)
        Me.EtiGiorniTotali.TabIndex = 12
        Me.EtiGiorniTotali.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercPerDetrazione
        '
        Me.EtiPercPerDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPercPerDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercPerDetrazione.Location = New System.Drawing.Point(389, 65)
        Me.EtiPercPerDetrazione.Margin = New System.Windows.Forms.Padding(3, 0, 12, 0)
        Me.EtiPercPerDetrazione.Name = "EtiPercPerDetrazione"
        Me.EtiPercPerDetrazione.Size = New System.Drawing.Size(60, 24)
        Me.EtiPercPerDetrazione.TabIndex = 13
        Me.EtiPercPerDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercentuale
        '
        Me.EtiPercentuale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPercentuale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentuale.Location = New System.Drawing.Point(389, 38)
        Me.EtiPercentuale.Margin = New System.Windows.Forms.Padding(3, 0, 12, 0)
        Me.EtiPercentuale.Name = "EtiPercentuale"
        Me.EtiPercentuale.Size = New System.Drawing.Size(60, 24)
        Me.EtiPercentuale.TabIndex = 14
        Me.EtiPercentuale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOreTotMansione
        '
        Me.EtiOreTotMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiOreTotMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreTotMansione.Location = New System.Drawing.Point(200, 92)
        Me.EtiOreTotMansione.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiOreTotMansione.Name = "EtiOreTotMansione"
        Me.EtiOreTotMansione.Size = New System.Drawing.Size(89, 24)
        Me.EtiOreTotMansione.TabIndex = 15
        Me.EtiOreTotMansione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiPartTime
        '
        Me.EtiMesiPartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPartTime.Location = New System.Drawing.Point(596, 65)
        Me.EtiMesiPartTime.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiMesiPartTime.Name = "EtiMesiPartTime"
        Me.EtiMesiPartTime.Size = New System.Drawing.Size(60, 24)
        Me.EtiMesiPartTime.TabIndex = 16
        Me.EtiMesiPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniPartTime
        '
        Me.EtiGiorniPartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPartTime.Location = New System.Drawing.Point(659, 65)
        Me.EtiGiorniPartTime.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiGiorniPartTime.Name = "EtiGiorniPartTime"
        Me.EtiGiorniPartTime.Size = New System.Drawing.Size(60, 24)
        Me.EtiGiorniPartTime.TabIndex = 17
        Me.EtiGiorniPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAnniPartTime
        '
        Me.EtiAnniPartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPartTime.Location = New System.Drawing.Point(533, 65)
        Me.EtiAnniPartTime.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiAnniPartTime.Name = "EtiAnniPartTime"
        Me.EtiAnniPartTime.Size = New System.Drawing.Size(60, 24)
        Me.EtiAnniPartTime.TabIndex = 18
        Me.EtiAnniPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiRuolo
        '
        Me.EtiMesiRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRuolo.Location = New System.Drawing.Point(596, 38)
        Me.EtiMesiRuolo.Margin = New System.Windows.Forms.Padding(3, 0, 20, 0)
        Me.EtiMesiRuolo.Name = "EtiMesiRuolo"
        Me.EtiMesiRuolo.Size = New System.Drawing.Size(60, 24)
        Me.EtiMesiRuolo.TabIndex = 19
        Me.EtiMesiRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(278, 24)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Totali"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 24)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Giorni "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "GOF = Giorni * Ore Fatte"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 92)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 24)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "GOM = Giorni * Ore Mansione"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(306, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 24)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "GOF/GOM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(309, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Percentuale"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(306, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 24)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "GOM/GOF"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(465, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 24)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Ruolo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(465, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 24)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Part Time"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(533, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 24)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Anni"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(596, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 24)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Mesi"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(659, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 24)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Giorni"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.EtiOreTotFatte)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.EtiGiorniRuolo)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.EtiAnniRuolo)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.EtiGiorniTotali)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.EtiPercPerDetrazione)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.EtiPercentuale)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.EtiOreTotMansione)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.EtiMesiPartTime)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.EtiGiorniPartTime)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.EtiAnniPartTime)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.EtiMesiRuolo)
        Me.Panel3.Location = New System.Drawing.Point(5, 245)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(731, 125)
        Me.Panel3.TabIndex = 32
        '
        'FrmRiepilogoGiorniOre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 377)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GrdDatiOreGiorno)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRiepilogoGiorniOre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riepilogo Giorni Ore"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDatiOreGiorno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdDatiOreGiorno As System.Windows.Forms.DataGridView
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giorni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreFatte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreGiorniMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreGiorniFatte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RapportoOreGiorno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EtiOreTotFatte As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTotali As System.Windows.Forms.Label
    Friend WithEvents EtiPercPerDetrazione As System.Windows.Forms.Label
    Friend WithEvents EtiPercentuale As System.Windows.Forms.Label
    Friend WithEvents EtiOreTotMansione As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPartTime As System.Windows.Forms.Label
    Friend WithEvents EtiMesiRuolo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
