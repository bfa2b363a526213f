<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPosizioneEconomica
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
    'Può essere modificata in Progettazione Windows.  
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Gruppo = New System.Windows.Forms.GroupBox()
        Me.EtiCodiceMotivazione = New System.Windows.Forms.Label()
        Me.EtiNomeClasse = New System.Windows.Forms.Label()
        Me.EtiNomeMansione = New System.Windows.Forms.Label()
        Me.EtiCodiceDipende = New System.Windows.Forms.Label()
        Me.CmbPosizioneEconomica = New System.Windows.Forms.ComboBox()
        Me.TxtImportoPosizione = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label035 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MtxtDataIniziale = New System.Windows.Forms.MaskedTextBox()
        Me.GrdPosizioni = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomePosizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneEconomica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoPosizioneEconomica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdRuolo = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoAdPersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrarioSvolto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Classe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdsPosizione = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTP_PosizioneEconomica = New System.Windows.Forms.ToolTip(Me.components)
        Me.Gruppo.SuspendLayout()
        CType(Me.GrdPosizioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdRuolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdsPosizione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gruppo
        '
        Me.Gruppo.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Gruppo.Controls.Add(Me.EtiCodiceMotivazione)
        Me.Gruppo.Controls.Add(Me.EtiNomeClasse)
        Me.Gruppo.Controls.Add(Me.EtiNomeMansione)
        Me.Gruppo.Controls.Add(Me.EtiCodiceDipende)
        Me.Gruppo.Controls.Add(Me.CmbPosizioneEconomica)
        Me.Gruppo.Controls.Add(Me.TxtImportoPosizione)
        Me.Gruppo.Controls.Add(Me.Label6)
        Me.Gruppo.Controls.Add(Me.Label035)
        Me.Gruppo.Controls.Add(Me.Label8)
        Me.Gruppo.Controls.Add(Me.Label7)
        Me.Gruppo.Controls.Add(Me.MtxtDataIniziale)
        Me.Gruppo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Gruppo.Location = New System.Drawing.Point(5, 35)
        Me.Gruppo.Margin = New System.Windows.Forms.Padding(4)
        Me.Gruppo.Name = "Gruppo"
        Me.Gruppo.Padding = New System.Windows.Forms.Padding(4)
        Me.Gruppo.Size = New System.Drawing.Size(619, 155)
        Me.Gruppo.TabIndex = 3
        Me.Gruppo.TabStop = False
        '
        'EtiCodiceMotivazione
        '
        Me.EtiCodiceMotivazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCodiceMotivazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceMotivazione.Location = New System.Drawing.Point(470, 79)
        Me.EtiCodiceMotivazione.Name = "EtiCodiceMotivazione"
        Me.EtiCodiceMotivazione.Size = New System.Drawing.Size(84, 22)
        Me.EtiCodiceMotivazione.TabIndex = 43
        Me.EtiCodiceMotivazione.Visible = False
        '
        'EtiNomeClasse
        '
        Me.EtiNomeClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeClasse.Location = New System.Drawing.Point(440, 49)
        Me.EtiNomeClasse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNomeClasse.Name = "EtiNomeClasse"
        Me.EtiNomeClasse.Size = New System.Drawing.Size(127, 22)
        Me.EtiNomeClasse.TabIndex = 40
        Me.EtiNomeClasse.Visible = False
        '
        'EtiNomeMansione
        '
        Me.EtiNomeMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeMansione.Location = New System.Drawing.Point(139, 21)
        Me.EtiNomeMansione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNomeMansione.Name = "EtiNomeMansione"
        Me.EtiNomeMansione.Size = New System.Drawing.Size(259, 22)
        Me.EtiNomeMansione.TabIndex = 37
        '
        'EtiCodiceDipende
        '
        Me.EtiCodiceDipende.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCodiceDipende.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceDipende.Location = New System.Drawing.Point(440, 21)
        Me.EtiCodiceDipende.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCodiceDipende.Name = "EtiCodiceDipende"
        Me.EtiCodiceDipende.Size = New System.Drawing.Size(127, 22)
        Me.EtiCodiceDipende.TabIndex = 36
        '
        'CmbPosizioneEconomica
        '
        Me.CmbPosizioneEconomica.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CmbPosizioneEconomica.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbPosizioneEconomica.BackColor = System.Drawing.Color.Blue
        Me.CmbPosizioneEconomica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPosizioneEconomica.ForeColor = System.Drawing.Color.White
        Me.CmbPosizioneEconomica.Location = New System.Drawing.Point(139, 79)
        Me.CmbPosizioneEconomica.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbPosizioneEconomica.Name = "CmbPosizioneEconomica"
        Me.CmbPosizioneEconomica.Size = New System.Drawing.Size(189, 24)
        Me.CmbPosizioneEconomica.TabIndex = 1
        '
        'TxtImportoPosizione
        '
        Me.TxtImportoPosizione.BackColor = System.Drawing.Color.Blue
        Me.TxtImportoPosizione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtImportoPosizione.ForeColor = System.Drawing.Color.White
        Me.TxtImportoPosizione.Location = New System.Drawing.Point(139, 109)
        Me.TxtImportoPosizione.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtImportoPosizione.MaxLength = 15
        Me.TxtImportoPosizione.Name = "TxtImportoPosizione"
        Me.TxtImportoPosizione.Size = New System.Drawing.Size(100, 22)
        Me.TxtImportoPosizione.TabIndex = 3
        Me.TxtImportoPosizione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 24)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 15)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label035
        '
        Me.Label035.AutoSize = True
        Me.Label035.BackColor = System.Drawing.Color.Transparent
        Me.Label035.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label035.ForeColor = System.Drawing.Color.Black
        Me.Label035.Location = New System.Drawing.Point(64, 112)
        Me.Label035.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label035.Name = "Label035"
        Me.Label035.Size = New System.Drawing.Size(56, 15)
        Me.Label035.TabIndex = 9
        Me.Label035.Text = "Importo"
        Me.Label035.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(83, 52)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 15)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Data"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 80)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 15)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Pos. Economica"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MtxtDataIniziale
        '
        Me.MtxtDataIniziale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataIniziale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataIniziale.Location = New System.Drawing.Point(139, 49)
        Me.MtxtDataIniziale.Margin = New System.Windows.Forms.Padding(4)
        Me.MtxtDataIniziale.Mask = "00/00/0000"
        Me.MtxtDataIniziale.Name = "MtxtDataIniziale"
        Me.MtxtDataIniziale.Size = New System.Drawing.Size(100, 22)
        Me.MtxtDataIniziale.TabIndex = 0
        Me.MtxtDataIniziale.Tag = "tagdatain"
        Me.MtxtDataIniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataIniziale.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataIniziale.ValidatingType = GetType(Date)
        '
        'GrdPosizioni
        '
        Me.GrdPosizioni.AllowUserToAddRows = False
        Me.GrdPosizioni.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdPosizioni.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdPosizioni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdPosizioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GrdPosizioni.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdPosizioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdPosizioni.ColumnHeadersHeight = 42
        Me.GrdPosizioni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataInizio, Me.NomePosizione, Me.PosizioneEconomica, Me.ImportoPosizioneEconomica, Me.CodiceLavoratore})
        Me.GrdPosizioni.Location = New System.Drawing.Point(5, 193)
        Me.GrdPosizioni.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdPosizioni.MultiSelect = False
        Me.GrdPosizioni.Name = "GrdPosizioni"
        Me.GrdPosizioni.RowHeadersWidth = 25
        Me.GrdPosizioni.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdPosizioni.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GrdPosizioni.RowTemplate.Height = 20
        Me.GrdPosizioni.Size = New System.Drawing.Size(619, 121)
        Me.GrdPosizioni.TabIndex = 5
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodiceMotivazione.DefaultCellStyle = DataGridViewCellStyle4
        Me.CodiceMotivazione.HeaderText = "Mot."
        Me.CodiceMotivazione.MaxInputLength = 3
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.ReadOnly = True
        Me.CodiceMotivazione.Width = 55
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataInizio.HeaderText = "Data"
        Me.DataInizio.MaxInputLength = 15
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.ReadOnly = True
        '
        'NomePosizione
        '
        Me.NomePosizione.DataPropertyName = "C_NomeMotivazione"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.NomePosizione.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomePosizione.HeaderText = "Motivazioni"
        Me.NomePosizione.MaxInputLength = 200
        Me.NomePosizione.Name = "NomePosizione"
        Me.NomePosizione.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NomePosizione.Width = 250
        '
        'PosizioneEconomica
        '
        Me.PosizioneEconomica.DataPropertyName = "NomeClasseStipendio"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PosizioneEconomica.DefaultCellStyle = DataGridViewCellStyle7
        Me.PosizioneEconomica.HeaderText = "Posiz. Econom."
        Me.PosizioneEconomica.Name = "PosizioneEconomica"
        Me.PosizioneEconomica.ReadOnly = True
        Me.PosizioneEconomica.Width = 60
        '
        'ImportoPosizioneEconomica
        '
        Me.ImportoPosizioneEconomica.DataPropertyName = "ImportoAdPersonam"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImportoPosizioneEconomica.DefaultCellStyle = DataGridViewCellStyle8
        Me.ImportoPosizioneEconomica.HeaderText = "Importo Posizione "
        Me.ImportoPosizioneEconomica.Name = "ImportoPosizioneEconomica"
        Me.ImportoPosizioneEconomica.ReadOnly = True
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceLavoratore"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceLavoratore.DefaultCellStyle = DataGridViewCellStyle9
        Me.CodiceLavoratore.HeaderText = "Codice"
        Me.CodiceLavoratore.Name = "CodiceLavoratore"
        Me.CodiceLavoratore.ReadOnly = True
        Me.CodiceLavoratore.Visible = False
        Me.CodiceLavoratore.Width = 80
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdAggiorna)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(630, 30)
        Me.Panel1.TabIndex = 4
        Me.Panel1.TabStop = True
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(360, 0)
        Me.CmdAnnulla.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(90, 28)
        Me.CmdAnnulla.TabIndex = 5
        Me.CmdAnnulla.Text = "&Annulla"
        Me.CmdAnnulla.UseVisualStyleBackColor = False
        '
        'CmdAggiorna
        '
        Me.CmdAggiorna.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAggiorna.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAggiorna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAggiorna.ForeColor = System.Drawing.Color.Black
        Me.CmdAggiorna.Location = New System.Drawing.Point(270, 0)
        Me.CmdAggiorna.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(90, 28)
        Me.CmdAggiorna.TabIndex = 4
        Me.CmdAggiorna.Text = "a&Ggiorna"
        Me.TTP_PosizioneEconomica.SetToolTip(Me.CmdAggiorna, "Aggiorna gli altri dati con i dati della posizione economica")
        Me.CmdAggiorna.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(180, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(90, 28)
        Me.CmdElimina.TabIndex = 3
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
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(90, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(90, 28)
        Me.CmdSalva.TabIndex = 2
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdNuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdNuovo.Location = New System.Drawing.Point(0, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(90, 28)
        Me.CmdNuovo.TabIndex = 1
        Me.CmdNuovo.Text = "&Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(538, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(90, 28)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdRuolo
        '
        Me.GrdRuolo.AllowUserToAddRows = False
        Me.GrdRuolo.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRuolo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.GrdRuolo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdRuolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GrdRuolo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRuolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GrdRuolo.ColumnHeadersHeight = 42
        Me.GrdRuolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.NomeClasseStipendio, Me.ImportoAdPersonam, Me.PosizioneStipendio, Me.OrarioSvolto, Me.OreAggiuntive, Me.Classe, Me.DataGridViewTextBoxColumn4})
        Me.GrdRuolo.Location = New System.Drawing.Point(5, 318)
        Me.GrdRuolo.MultiSelect = False
        Me.GrdRuolo.Name = "GrdRuolo"
        Me.GrdRuolo.RowHeadersWidth = 25
        Me.GrdRuolo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdRuolo.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.GrdRuolo.RowTemplate.Height = 20
        Me.GrdRuolo.Size = New System.Drawing.Size(619, 226)
        Me.GrdRuolo.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn1.HeaderText = "Mot."
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DataInizio"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "d"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn2.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeMansione"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mansione"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'NomeClasseStipendio
        '
        Me.NomeClasseStipendio.DataPropertyName = "NomeClasseStipendio"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeClasseStipendio.DefaultCellStyle = DataGridViewCellStyle16
        Me.NomeClasseStipendio.HeaderText = "Posiz. Retrib."
        Me.NomeClasseStipendio.Name = "NomeClasseStipendio"
        Me.NomeClasseStipendio.ReadOnly = True
        Me.NomeClasseStipendio.Width = 55
        '
        'ImportoAdPersonam
        '
        Me.ImportoAdPersonam.DataPropertyName = "ImportoAdPersonam"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImportoAdPersonam.DefaultCellStyle = DataGridViewCellStyle17
        Me.ImportoAdPersonam.HeaderText = "Importo Ad Personam"
        Me.ImportoAdPersonam.Name = "ImportoAdPersonam"
        Me.ImportoAdPersonam.Width = 90
        '
        'PosizioneStipendio
        '
        Me.PosizioneStipendio.DataPropertyName = "PosizioneStipendio"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PosizioneStipendio.DefaultCellStyle = DataGridViewCellStyle18
        Me.PosizioneStipendio.HeaderText = "Scatto"
        Me.PosizioneStipendio.Name = "PosizioneStipendio"
        Me.PosizioneStipendio.Visible = False
        Me.PosizioneStipendio.Width = 55
        '
        'OrarioSvolto
        '
        Me.OrarioSvolto.DataPropertyName = "OrarioSvolto"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OrarioSvolto.DefaultCellStyle = DataGridViewCellStyle19
        Me.OrarioSvolto.HeaderText = "Ore Fatte"
        Me.OrarioSvolto.Name = "OrarioSvolto"
        Me.OrarioSvolto.ReadOnly = True
        Me.OrarioSvolto.Visible = False
        Me.OrarioSvolto.Width = 55
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "oreaggiuntive"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.OreAggiuntive.DefaultCellStyle = DataGridViewCellStyle20
        Me.OreAggiuntive.HeaderText = "Ore Agg."
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.Visible = False
        Me.OreAggiuntive.Width = 40
        '
        'Classe
        '
        Me.Classe.DataPropertyName = "AnnoClasseStipendio"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Classe.DefaultCellStyle = DataGridViewCellStyle21
        Me.Classe.HeaderText = "Classe"
        Me.Classe.Name = "Classe"
        Me.Classe.ReadOnly = True
        Me.Classe.Visible = False
        Me.Classe.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CodiceLavoratore"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn4.HeaderText = "Codice"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'BdsPosizione
        '
        '
        'FrmPosizioneEconomica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 548)
        Me.Controls.Add(Me.GrdRuolo)
        Me.Controls.Add(Me.Gruppo)
        Me.Controls.Add(Me.GrdPosizioni)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPosizioneEconomica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Posizione Economica"
        Me.Gruppo.ResumeLayout(False)
        Me.Gruppo.PerformLayout()
        CType(Me.GrdPosizioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdRuolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdsPosizione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gruppo As System.Windows.Forms.GroupBox
    Friend WithEvents EtiNomeClasse As System.Windows.Forms.Label
    Friend WithEvents EtiNomeMansione As System.Windows.Forms.Label
    Friend WithEvents EtiCodiceDipende As System.Windows.Forms.Label
    Friend WithEvents CmbPosizioneEconomica As System.Windows.Forms.ComboBox
    Friend WithEvents TxtImportoPosizione As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label035 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataIniziale As System.Windows.Forms.MaskedTextBox
    Private WithEvents GrdPosizioni As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents EtiCodiceMotivazione As System.Windows.Forms.Label
    Private WithEvents GrdRuolo As System.Windows.Forms.DataGridView
    Friend WithEvents BdsPosizione As System.Windows.Forms.BindingSource
    Friend WithEvents TTP_PosizioneEconomica As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClasseStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoAdPersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosizioneStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrarioSvolto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreAggiuntive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Classe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomePosizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosizioneEconomica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoPosizioneEconomica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceLavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
