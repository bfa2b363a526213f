Partial Class FrmDirigenti_Stipendi
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDirigenti_Stipendi))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdSalva_Nuovo = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TxtIndennitaReggenza = New System.Windows.Forms.TextBox()
        Me.EtiSomma_Base_Contingenza = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiCodiceDipende = New System.Windows.Forms.Label()
        Me.EtiTotale_CompensiAccessori = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtAdPersonam = New System.Windows.Forms.TextBox()
        Me.TxtRetribuzionePosizione_Fissa = New System.Windows.Forms.TextBox()
        Me.TxtRetribuzionePosizione_Variabile = New System.Windows.Forms.TextBox()
        Me.TxtRetribuzioneRisultato = New System.Windows.Forms.TextBox()
        Me.TxtAltreVoci_Stipendio = New System.Windows.Forms.TextBox()
        Me.TxtCompensiAccessori = New System.Windows.Forms.TextBox()
        Me.TxtContingenza = New System.Windows.Forms.TextBox()
        Me.TxtVacanza = New System.Windows.Forms.TextBox()
        Me.TxtStipendioBase = New System.Windows.Forms.TextBox()
        Me.TxtCompensiAccessori_Altri = New System.Windows.Forms.TextBox()
        Me.EtiTotaleBase = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EtiTotale_AltriCompensi = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EtiCodiceValuta = New System.Windows.Forms.Label()
        Me.EtiTotale_Complessivo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CmbMeseStipendio = New System.Windows.Forms.ComboBox()
        Me.MTxtAnnoStipendio = New System.Windows.Forms.MaskedTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EtiDataInizioCarrieraDirigente = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GrdCompensiMensiliDigenti = New System.Windows.Forms.DataGridView()
        Me.BdnImportiStipendiDirigenti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TstCodiceDipende = New System.Windows.Forms.ToolStripTextBox()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroMese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceValuta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StipendioTabellare = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndennitaVacanza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RetribuzionePosizione_Fissa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RetribuzionePosizione_Variabile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RetribuzioneRisultato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdPersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltreVoci_Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleAltriCompensi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompensiAccessori = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndennitaReggenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltriCompensi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Totale_Complessivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GrdCompensiMensiliDigenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdnImportiStipendiDirigenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnImportiStipendiDirigenti.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(5, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(227, 22)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Stipendio Tabellare"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Anno - Mese Corrente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdSalva_Nuovo)
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1071, 28)
        Me.Panel1.TabIndex = 4
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(675, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(95, 26)
        Me.CmdSalva.TabIndex = 8
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdSalva_Nuovo
        '
        Me.CmdSalva_Nuovo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdSalva_Nuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva_Nuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva_Nuovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSalva_Nuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva_Nuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva_Nuovo.Location = New System.Drawing.Point(570, 0)
        Me.CmdSalva_Nuovo.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdSalva_Nuovo.Name = "CmdSalva_Nuovo"
        Me.CmdSalva_Nuovo.Size = New System.Drawing.Size(105, 26)
        Me.CmdSalva_Nuovo.TabIndex = 7
        Me.CmdSalva_Nuovo.Text = "Salva - Nuovo"
        Me.CmdSalva_Nuovo.UseVisualStyleBackColor = False
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(475, 0)
        Me.CmdAnnulla.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(95, 26)
        Me.CmdAnnulla.TabIndex = 6
        Me.CmdAnnulla.Text = "Annulla"
        Me.CmdAnnulla.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(380, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(95, 26)
        Me.CmdElimina.TabIndex = 5
        Me.CmdElimina.Text = "Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(285, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(95, 26)
        Me.CmdStampa.TabIndex = 4
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.Control
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.Location = New System.Drawing.Point(190, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(95, 26)
        Me.CmdNuovo.TabIndex = 2
        Me.CmdNuovo.Text = "&Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(5, 58)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1307, 91)
        Me.Panel2.TabIndex = 0
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.Location = New System.Drawing.Point(95, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(95, 26)
        Me.CmdInserisci.TabIndex = 1
        Me.CmdInserisci.Text = "&Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(95, 26)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "c&Alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(974, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(95, 26)
        Me.CmdChiudi.TabIndex = 3
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(11, 40)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1049, 24)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Importi Emolumenti Dirigente Scolastico"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(351, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(227, 22)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Retribuz. Posizione - Quota Fissa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(351, 62)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(227, 22)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Retribuz. Posizione - Quota Variabile"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(351, 85)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(227, 22)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Retribuzione di Risultato"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 62)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(227, 22)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Indennità Vacanza Contratturale"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(5, 132)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(227, 21)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Indennità Integrativa Speciale"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(351, 108)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 22)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Ad Personam"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(694, 40)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(227, 20)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Accessori"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(351, 131)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(227, 22)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "Somma Altre Voci"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.TxtIndennitaReggenza)
        Me.Panel3.Controls.Add(Me.EtiSomma_Base_Contingenza)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.EtiCodiceDipende)
        Me.Panel3.Controls.Add(Me.EtiTotale_CompensiAccessori)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.TxtAdPersonam)
        Me.Panel3.Controls.Add(Me.TxtRetribuzionePosizione_Fissa)
        Me.Panel3.Controls.Add(Me.TxtRetribuzionePosizione_Variabile)
        Me.Panel3.Controls.Add(Me.TxtRetribuzioneRisultato)
        Me.Panel3.Controls.Add(Me.TxtAltreVoci_Stipendio)
        Me.Panel3.Controls.Add(Me.TxtCompensiAccessori)
        Me.Panel3.Controls.Add(Me.TxtContingenza)
        Me.Panel3.Controls.Add(Me.TxtVacanza)
        Me.Panel3.Controls.Add(Me.TxtStipendioBase)
        Me.Panel3.Controls.Add(Me.TxtCompensiAccessori_Altri)
        Me.Panel3.Controls.Add(Me.EtiTotaleBase)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.EtiTotale_AltriCompensi)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Location = New System.Drawing.Point(12, 118)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1053, 198)
        Me.Panel3.TabIndex = 0
        '
        'TxtIndennitaReggenza
        '
        Me.TxtIndennitaReggenza.BackColor = System.Drawing.Color.Blue
        Me.TxtIndennitaReggenza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIndennitaReggenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIndennitaReggenza.ForeColor = System.Drawing.Color.White
        Me.TxtIndennitaReggenza.Location = New System.Drawing.Point(925, 62)
        Me.TxtIndennitaReggenza.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtIndennitaReggenza.Name = "TxtIndennitaReggenza"
        Me.TxtIndennitaReggenza.Size = New System.Drawing.Size(99, 22)
        Me.TxtIndennitaReggenza.TabIndex = 9
        Me.TxtIndennitaReggenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiSomma_Base_Contingenza
        '
        Me.EtiSomma_Base_Contingenza.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSomma_Base_Contingenza.Location = New System.Drawing.Point(240, 166)
        Me.EtiSomma_Base_Contingenza.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiSomma_Base_Contingenza.Name = "EtiSomma_Base_Contingenza"
        Me.EtiSomma_Base_Contingenza.Size = New System.Drawing.Size(99, 22)
        Me.EtiSomma_Base_Contingenza.TabIndex = 75
        Me.EtiSomma_Base_Contingenza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(5, 166)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(227, 22)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = "Somma Totale Base Contingenza"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(694, 62)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(227, 22)
        Me.Label21.TabIndex = 74
        Me.Label21.Text = "Indennita di reggenza"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(5, 108)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(227, 22)
        Me.Label13.TabIndex = 73
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiCodiceDipende
        '
        Me.EtiCodiceDipende.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiCodiceDipende.Location = New System.Drawing.Point(877, 114)
        Me.EtiCodiceDipende.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCodiceDipende.Name = "EtiCodiceDipende"
        Me.EtiCodiceDipende.Size = New System.Drawing.Size(99, 22)
        Me.EtiCodiceDipende.TabIndex = 66
        Me.EtiCodiceDipende.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiCodiceDipende.Visible = False
        '
        'EtiTotale_CompensiAccessori
        '
        Me.EtiTotale_CompensiAccessori.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTotale_CompensiAccessori.Location = New System.Drawing.Point(925, 165)
        Me.EtiTotale_CompensiAccessori.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTotale_CompensiAccessori.Name = "EtiTotale_CompensiAccessori"
        Me.EtiTotale_CompensiAccessori.Size = New System.Drawing.Size(99, 22)
        Me.EtiTotale_CompensiAccessori.TabIndex = 71
        Me.EtiTotale_CompensiAccessori.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(694, 165)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(227, 22)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "Totale      Accessori"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAdPersonam
        '
        Me.TxtAdPersonam.BackColor = System.Drawing.Color.Blue
        Me.TxtAdPersonam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAdPersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdPersonam.ForeColor = System.Drawing.Color.White
        Me.TxtAdPersonam.Location = New System.Drawing.Point(583, 108)
        Me.TxtAdPersonam.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAdPersonam.Name = "TxtAdPersonam"
        Me.TxtAdPersonam.Size = New System.Drawing.Size(99, 22)
        Me.TxtAdPersonam.TabIndex = 6
        Me.TxtAdPersonam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRetribuzionePosizione_Fissa
        '
        Me.TxtRetribuzionePosizione_Fissa.BackColor = System.Drawing.Color.Blue
        Me.TxtRetribuzionePosizione_Fissa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRetribuzionePosizione_Fissa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRetribuzionePosizione_Fissa.ForeColor = System.Drawing.Color.White
        Me.TxtRetribuzionePosizione_Fissa.Location = New System.Drawing.Point(583, 39)
        Me.TxtRetribuzionePosizione_Fissa.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtRetribuzionePosizione_Fissa.Name = "TxtRetribuzionePosizione_Fissa"
        Me.TxtRetribuzionePosizione_Fissa.Size = New System.Drawing.Size(99, 22)
        Me.TxtRetribuzionePosizione_Fissa.TabIndex = 3
        Me.TxtRetribuzionePosizione_Fissa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRetribuzionePosizione_Variabile
        '
        Me.TxtRetribuzionePosizione_Variabile.BackColor = System.Drawing.Color.Blue
        Me.TxtRetribuzionePosizione_Variabile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRetribuzionePosizione_Variabile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRetribuzionePosizione_Variabile.ForeColor = System.Drawing.Color.White
        Me.TxtRetribuzionePosizione_Variabile.Location = New System.Drawing.Point(583, 62)
        Me.TxtRetribuzionePosizione_Variabile.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtRetribuzionePosizione_Variabile.Name = "TxtRetribuzionePosizione_Variabile"
        Me.TxtRetribuzionePosizione_Variabile.Size = New System.Drawing.Size(99, 22)
        Me.TxtRetribuzionePosizione_Variabile.TabIndex = 4
        Me.TxtRetribuzionePosizione_Variabile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRetribuzioneRisultato
        '
        Me.TxtRetribuzioneRisultato.BackColor = System.Drawing.Color.Blue
        Me.TxtRetribuzioneRisultato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRetribuzioneRisultato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRetribuzioneRisultato.ForeColor = System.Drawing.Color.White
        Me.TxtRetribuzioneRisultato.Location = New System.Drawing.Point(583, 85)
        Me.TxtRetribuzioneRisultato.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtRetribuzioneRisultato.Name = "TxtRetribuzioneRisultato"
        Me.TxtRetribuzioneRisultato.Size = New System.Drawing.Size(99, 22)
        Me.TxtRetribuzioneRisultato.TabIndex = 5
        Me.TxtRetribuzioneRisultato.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAltreVoci_Stipendio
        '
        Me.TxtAltreVoci_Stipendio.BackColor = System.Drawing.Color.Blue
        Me.TxtAltreVoci_Stipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAltreVoci_Stipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAltreVoci_Stipendio.ForeColor = System.Drawing.Color.White
        Me.TxtAltreVoci_Stipendio.Location = New System.Drawing.Point(583, 131)
        Me.TxtAltreVoci_Stipendio.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAltreVoci_Stipendio.Name = "TxtAltreVoci_Stipendio"
        Me.TxtAltreVoci_Stipendio.Size = New System.Drawing.Size(99, 22)
        Me.TxtAltreVoci_Stipendio.TabIndex = 7
        Me.TxtAltreVoci_Stipendio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCompensiAccessori
        '
        Me.TxtCompensiAccessori.BackColor = System.Drawing.Color.Blue
        Me.TxtCompensiAccessori.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCompensiAccessori.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCompensiAccessori.ForeColor = System.Drawing.Color.White
        Me.TxtCompensiAccessori.Location = New System.Drawing.Point(925, 39)
        Me.TxtCompensiAccessori.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCompensiAccessori.Name = "TxtCompensiAccessori"
        Me.TxtCompensiAccessori.Size = New System.Drawing.Size(99, 22)
        Me.TxtCompensiAccessori.TabIndex = 8
        Me.TxtCompensiAccessori.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtContingenza
        '
        Me.TxtContingenza.BackColor = System.Drawing.Color.Blue
        Me.TxtContingenza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtContingenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContingenza.ForeColor = System.Drawing.Color.White
        Me.TxtContingenza.Location = New System.Drawing.Point(240, 131)
        Me.TxtContingenza.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtContingenza.Name = "TxtContingenza"
        Me.TxtContingenza.Size = New System.Drawing.Size(99, 22)
        Me.TxtContingenza.TabIndex = 2
        Me.TxtContingenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtVacanza
        '
        Me.TxtVacanza.BackColor = System.Drawing.Color.Blue
        Me.TxtVacanza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtVacanza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVacanza.ForeColor = System.Drawing.Color.White
        Me.TxtVacanza.Location = New System.Drawing.Point(240, 62)
        Me.TxtVacanza.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtVacanza.Name = "TxtVacanza"
        Me.TxtVacanza.Size = New System.Drawing.Size(99, 22)
        Me.TxtVacanza.TabIndex = 1
        Me.TxtVacanza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtStipendioBase
        '
        Me.TxtStipendioBase.BackColor = System.Drawing.Color.Blue
        Me.TxtStipendioBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStipendioBase.ForeColor = System.Drawing.Color.White
        Me.TxtStipendioBase.Location = New System.Drawing.Point(240, 39)
        Me.TxtStipendioBase.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtStipendioBase.Name = "TxtStipendioBase"
        Me.TxtStipendioBase.Size = New System.Drawing.Size(99, 22)
        Me.TxtStipendioBase.TabIndex = 0
        Me.TxtStipendioBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCompensiAccessori_Altri
        '
        Me.TxtCompensiAccessori_Altri.BackColor = System.Drawing.Color.Blue
        Me.TxtCompensiAccessori_Altri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCompensiAccessori_Altri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCompensiAccessori_Altri.ForeColor = System.Drawing.Color.White
        Me.TxtCompensiAccessori_Altri.Location = New System.Drawing.Point(925, 85)
        Me.TxtCompensiAccessori_Altri.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCompensiAccessori_Altri.Name = "TxtCompensiAccessori_Altri"
        Me.TxtCompensiAccessori_Altri.Size = New System.Drawing.Size(99, 22)
        Me.TxtCompensiAccessori_Altri.TabIndex = 10
        Me.TxtCompensiAccessori_Altri.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiTotaleBase
        '
        Me.EtiTotaleBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTotaleBase.Location = New System.Drawing.Point(240, 85)
        Me.EtiTotaleBase.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTotaleBase.Name = "EtiTotaleBase"
        Me.EtiTotaleBase.Size = New System.Drawing.Size(99, 22)
        Me.EtiTotaleBase.TabIndex = 64
        Me.EtiTotaleBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(5, 85)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(227, 22)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Totale      Base"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(694, 85)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(227, 22)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "Altro accessorio"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(694, 12)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(334, 22)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "Importi Erogati una Tantum o per 12  mensilità"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 12)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(685, 22)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Importi erogati per 13 mensilità"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTotale_AltriCompensi
        '
        Me.EtiTotale_AltriCompensi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTotale_AltriCompensi.Location = New System.Drawing.Point(583, 165)
        Me.EtiTotale_AltriCompensi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTotale_AltriCompensi.Name = "EtiTotale_AltriCompensi"
        Me.EtiTotale_AltriCompensi.Size = New System.Drawing.Size(99, 22)
        Me.EtiTotale_AltriCompensi.TabIndex = 7
        Me.EtiTotale_AltriCompensi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(351, 165)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(227, 22)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "Totale  Altri  Compensi"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiCodiceValuta
        '
        Me.EtiCodiceValuta.BackColor = System.Drawing.Color.Lime
        Me.EtiCodiceValuta.Location = New System.Drawing.Point(1025, 13)
        Me.EtiCodiceValuta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCodiceValuta.Name = "EtiCodiceValuta"
        Me.EtiCodiceValuta.Size = New System.Drawing.Size(25, 22)
        Me.EtiCodiceValuta.TabIndex = 70
        Me.EtiCodiceValuta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTotale_Complessivo
        '
        Me.EtiTotale_Complessivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTotale_Complessivo.Location = New System.Drawing.Point(924, 13)
        Me.EtiTotale_Complessivo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTotale_Complessivo.Name = "EtiTotale_Complessivo"
        Me.EtiTotale_Complessivo.Size = New System.Drawing.Size(99, 22)
        Me.EtiTotale_Complessivo.TabIndex = 66
        Me.EtiTotale_Complessivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(710, 13)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(211, 22)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Importo Totale"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbMeseStipendio
        '
        Me.CmbMeseStipendio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CmbMeseStipendio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMeseStipendio.BackColor = System.Drawing.Color.Blue
        Me.CmbMeseStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMeseStipendio.ForeColor = System.Drawing.Color.White
        Me.CmbMeseStipendio.FormattingEnabled = True
        Me.CmbMeseStipendio.Location = New System.Drawing.Point(200, 12)
        Me.CmbMeseStipendio.Name = "CmbMeseStipendio"
        Me.CmbMeseStipendio.Size = New System.Drawing.Size(153, 24)
        Me.CmbMeseStipendio.TabIndex = 1
        '
        'MTxtAnnoStipendio
        '
        Me.MTxtAnnoStipendio.BackColor = System.Drawing.Color.Blue
        Me.MTxtAnnoStipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MTxtAnnoStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtAnnoStipendio.ForeColor = System.Drawing.Color.White
        Me.MTxtAnnoStipendio.Location = New System.Drawing.Point(146, 13)
        Me.MTxtAnnoStipendio.Margin = New System.Windows.Forms.Padding(4)
        Me.MTxtAnnoStipendio.Mask = "9999"
        Me.MTxtAnnoStipendio.Name = "MTxtAnnoStipendio"
        Me.MTxtAnnoStipendio.Size = New System.Drawing.Size(50, 22)
        Me.MTxtAnnoStipendio.TabIndex = 0
        Me.MTxtAnnoStipendio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.Controls.Add(Me.EtiDataInizioCarrieraDirigente)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.EtiTotale_Complessivo)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.CmbMeseStipendio)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.MTxtAnnoStipendio)
        Me.Panel4.Controls.Add(Me.EtiCodiceValuta)
        Me.Panel4.Location = New System.Drawing.Point(12, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1053, 48)
        Me.Panel4.TabIndex = 0
        '
        'EtiDataInizioCarrieraDirigente
        '
        Me.EtiDataInizioCarrieraDirigente.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataInizioCarrieraDirigente.Location = New System.Drawing.Point(594, 13)
        Me.EtiDataInizioCarrieraDirigente.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiDataInizioCarrieraDirigente.Name = "EtiDataInizioCarrieraDirigente"
        Me.EtiDataInizioCarrieraDirigente.Size = New System.Drawing.Size(99, 22)
        Me.EtiDataInizioCarrieraDirigente.TabIndex = 68
        Me.EtiDataInizioCarrieraDirigente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(359, 13)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 22)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "Data Inizio Carriera Dirgente"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrdCompensiMensiliDigenti
        '
        Me.GrdCompensiMensiliDigenti.AllowUserToAddRows = False
        Me.GrdCompensiMensiliDigenti.AllowUserToDeleteRows = False
        Me.GrdCompensiMensiliDigenti.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCompensiMensiliDigenti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.GrdCompensiMensiliDigenti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrdCompensiMensiliDigenti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCompensiMensiliDigenti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GrdCompensiMensiliDigenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCompensiMensiliDigenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceLavoratore, Me.Anno, Me.NumeroMese, Me.Mese, Me.CodiceValuta, Me.StipendioTabellare, Me.IndennitaVacanza, Me.Stipendio, Me.IIS, Me.RetribuzionePosizione_Fissa, Me.RetribuzionePosizione_Variabile, Me.RetribuzioneRisultato, Me.AdPersonam, Me.AltreVoci_Stipendio, Me.TotaleAltriCompensi, Me.CompensiAccessori, Me.IndennitaReggenza, Me.AltriCompensi, Me.Totale_Complessivo, Me.CodiceMotivazione})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdCompensiMensiliDigenti.DefaultCellStyle = DataGridViewCellStyle10
        Me.GrdCompensiMensiliDigenti.GridColor = System.Drawing.Color.Black
        Me.GrdCompensiMensiliDigenti.Location = New System.Drawing.Point(11, 320)
        Me.GrdCompensiMensiliDigenti.MultiSelect = False
        Me.GrdCompensiMensiliDigenti.Name = "GrdCompensiMensiliDigenti"
        Me.GrdCompensiMensiliDigenti.RowHeadersWidth = 25
        Me.GrdCompensiMensiliDigenti.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GrdCompensiMensiliDigenti.Size = New System.Drawing.Size(1053, 271)
        Me.GrdCompensiMensiliDigenti.TabIndex = 68
        '
        'BdnImportiStipendiDirigenti
        '
        Me.BdnImportiStipendiDirigenti.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnImportiStipendiDirigenti.CountItem = Me.BindingNavigatorCountItem
        Me.BdnImportiStipendiDirigenti.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnImportiStipendiDirigenti.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnImportiStipendiDirigenti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TstCodiceDipende})
        Me.BdnImportiStipendiDirigenti.Location = New System.Drawing.Point(0, 599)
        Me.BdnImportiStipendiDirigenti.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnImportiStipendiDirigenti.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnImportiStipendiDirigenti.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnImportiStipendiDirigenti.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnImportiStipendiDirigenti.Name = "BdnImportiStipendiDirigenti"
        Me.BdnImportiStipendiDirigenti.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnImportiStipendiDirigenti.Size = New System.Drawing.Size(1071, 25)
        Me.BdnImportiStipendiDirigenti.TabIndex = 69
        Me.BdnImportiStipendiDirigenti.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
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
        'TstCodiceDipende
        '
        Me.TstCodiceDipende.Name = "TstCodiceDipende"
        Me.TstCodiceDipende.Size = New System.Drawing.Size(100, 25)
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceDipende"
        Me.CodiceLavoratore.Frozen = True
        Me.CodiceLavoratore.HeaderText = "Codice"
        Me.CodiceLavoratore.Name = "CodiceLavoratore"
        Me.CodiceLavoratore.ReadOnly = True
        Me.CodiceLavoratore.Visible = False
        Me.CodiceLavoratore.Width = 80
        '
        'Anno
        '
        Me.Anno.DataPropertyName = "Anno"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle17
        Me.Anno.HeaderText = "Anno"
        Me.Anno.MaxInputLength = 4
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 50
        '
        'NumeroMese
        '
        Me.NumeroMese.DataPropertyName = "NumeroMese"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NumeroMese.DefaultCellStyle = DataGridViewCellStyle11
        Me.NumeroMese.HeaderText = "Numero Mese"
        Me.NumeroMese.Name = "NumeroMese"
        Me.NumeroMese.Visible = False
        Me.NumeroMese.Width = 50
        '
        'Mese
        '
        Me.Mese.DataPropertyName = "NomeMese"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Format = "00"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Mese.DefaultCellStyle = DataGridViewCellStyle12
        Me.Mese.HeaderText = "Mese"
        Me.Mese.Name = "Mese"
        Me.Mese.Visible = False
        Me.Mese.Width = 80
        '
        'CodiceValuta
        '
        Me.CodiceValuta.DataPropertyName = "CodiceValuta"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceValuta.DefaultCellStyle = DataGridViewCellStyle13
        Me.CodiceValuta.HeaderText = "Valuta"
        Me.CodiceValuta.MaxInputLength = 2
        Me.CodiceValuta.Name = "CodiceValuta"
        Me.CodiceValuta.ReadOnly = True
        Me.CodiceValuta.Width = 40
        '
        'StipendioTabellare
        '
        Me.StipendioTabellare.DataPropertyName = "StipendioBase"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.StipendioTabellare.DefaultCellStyle = DataGridViewCellStyle14
        Me.StipendioTabellare.FillWeight = 90.0!
        Me.StipendioTabellare.HeaderText = "Stipendio Tabellare"
        Me.StipendioTabellare.Name = "StipendioTabellare"
        Me.StipendioTabellare.Width = 90
        '
        'IndennitaVacanza
        '
        Me.IndennitaVacanza.DataPropertyName = "Vacanza"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.IndennitaVacanza.DefaultCellStyle = DataGridViewCellStyle15
        Me.IndennitaVacanza.HeaderText = "Indennità Vacanza"
        Me.IndennitaVacanza.Name = "IndennitaVacanza"
        Me.IndennitaVacanza.Width = 90
        '
        'Stipendio
        '
        Me.Stipendio.DataPropertyName = "TotaleBase"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Stipendio.DefaultCellStyle = DataGridViewCellStyle16
        Me.Stipendio.HeaderText = "Stipendio Totale Base"
        Me.Stipendio.MaxInputLength = 10
        Me.Stipendio.Name = "Stipendio"
        Me.Stipendio.Width = 90
        '
        'IIS
        '
        Me.IIS.DataPropertyName = "Contingenza"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.IIS.DefaultCellStyle = DataGridViewCellStyle18
        Me.IIS.HeaderText = "Contingenza"
        Me.IIS.MaxInputLength = 10
        Me.IIS.Name = "IIS"
        Me.IIS.Width = 90
        '
        'RetribuzionePosizione_Fissa
        '
        Me.RetribuzionePosizione_Fissa.DataPropertyName = "RetribuzionePosizione_Fissa"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RetribuzionePosizione_Fissa.DefaultCellStyle = DataGridViewCellStyle19
        Me.RetribuzionePosizione_Fissa.HeaderText = "Retribuzione Posizione Fissa"
        Me.RetribuzionePosizione_Fissa.Name = "RetribuzionePosizione_Fissa"
        Me.RetribuzionePosizione_Fissa.Width = 90
        '
        'RetribuzionePosizione_Variabile
        '
        Me.RetribuzionePosizione_Variabile.DataPropertyName = "RetribuzionePosizione_Variabile"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RetribuzionePosizione_Variabile.DefaultCellStyle = DataGridViewCellStyle20
        Me.RetribuzionePosizione_Variabile.HeaderText = "Retribuzione Posizione Variabile"
        Me.RetribuzionePosizione_Variabile.Name = "RetribuzionePosizione_Variabile"
        Me.RetribuzionePosizione_Variabile.Width = 90
        '
        'RetribuzioneRisultato
        '
        Me.RetribuzioneRisultato.DataPropertyName = "RetribuzioneRisultato"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RetribuzioneRisultato.DefaultCellStyle = DataGridViewCellStyle21
        Me.RetribuzioneRisultato.HeaderText = "Retribuzione Risultato"
        Me.RetribuzioneRisultato.Name = "RetribuzioneRisultato"
        Me.RetribuzioneRisultato.Width = 90
        '
        'AdPersonam
        '
        Me.AdPersonam.DataPropertyName = "AdPersonam"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.AdPersonam.DefaultCellStyle = DataGridViewCellStyle22
        Me.AdPersonam.HeaderText = "Ad Personam"
        Me.AdPersonam.Name = "AdPersonam"
        Me.AdPersonam.Width = 90
        '
        'AltreVoci_Stipendio
        '
        Me.AltreVoci_Stipendio.DataPropertyName = "AltreVoci_Stipendio"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.AltreVoci_Stipendio.DefaultCellStyle = DataGridViewCellStyle23
        Me.AltreVoci_Stipendio.HeaderText = "Altre Voci Stipendio"
        Me.AltreVoci_Stipendio.Name = "AltreVoci_Stipendio"
        Me.AltreVoci_Stipendio.Width = 90
        '
        'TotaleAltriCompensi
        '
        Me.TotaleAltriCompensi.DataPropertyName = "Totale_AltriCompensi"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TotaleAltriCompensi.DefaultCellStyle = DataGridViewCellStyle24
        Me.TotaleAltriCompensi.HeaderText = "Totale Altri Compensi"
        Me.TotaleAltriCompensi.Name = "TotaleAltriCompensi"
        Me.TotaleAltriCompensi.ReadOnly = True
        Me.TotaleAltriCompensi.Width = 90
        '
        'CompensiAccessori
        '
        Me.CompensiAccessori.DataPropertyName = "CompensiAccessori"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CompensiAccessori.DefaultCellStyle = DataGridViewCellStyle25
        Me.CompensiAccessori.HeaderText = "Accessori"
        Me.CompensiAccessori.MaxInputLength = 10
        Me.CompensiAccessori.Name = "CompensiAccessori"
        Me.CompensiAccessori.Width = 80
        '
        'IndennitaReggenza
        '
        Me.IndennitaReggenza.DataPropertyName = "IndennitaReggenza"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.IndennitaReggenza.DefaultCellStyle = DataGridViewCellStyle26
        Me.IndennitaReggenza.HeaderText = "Indennita Reggenza"
        Me.IndennitaReggenza.Name = "IndennitaReggenza"
        '
        'AltriCompensi
        '
        Me.AltriCompensi.DataPropertyName = "CompensiAccessori_Altri"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        DataGridViewCellStyle27.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.AltriCompensi.DefaultCellStyle = DataGridViewCellStyle27
        Me.AltriCompensi.HeaderText = "Altri Accessori"
        Me.AltriCompensi.MaxInputLength = 15
        Me.AltriCompensi.Name = "AltriCompensi"
        Me.AltriCompensi.ToolTipText = "Altri Compensi accessori (non calcolo 18%)"
        Me.AltriCompensi.Width = 90
        '
        'Totale_Complessivo
        '
        Me.Totale_Complessivo.DataPropertyName = "Totale_Complessivo"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        DataGridViewCellStyle28.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Totale_Complessivo.DefaultCellStyle = DataGridViewCellStyle28
        Me.Totale_Complessivo.HeaderText = "Totale Complessivo"
        Me.Totale_Complessivo.MaxInputLength = 15
        Me.Totale_Complessivo.Name = "Totale_Complessivo"
        Me.Totale_Complessivo.ToolTipText = "somma di tutti gli importi"
        Me.Totale_Complessivo.Width = 90
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.HeaderText = "Codice Motivazione"
        Me.CodiceMotivazione.MaxInputLength = 3
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Visible = False
        '
        'FrmDirigenti_Stipendi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1071, 624)
        Me.Controls.Add(Me.BdnImportiStipendiDirigenti)
        Me.Controls.Add(Me.GrdCompensiMensiliDigenti)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmDirigenti_Stipendi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dirigenti Scuola"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GrdCompensiMensiliDigenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdnImportiStipendiDirigenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnImportiStipendiDirigenti.ResumeLayout(False)
        Me.BdnImportiStipendiDirigenti.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
