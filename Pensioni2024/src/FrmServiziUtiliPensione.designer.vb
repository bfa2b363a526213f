Partial Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmServiziUtiliPensione))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdCalcolatrice = New System.Windows.Forms.Button()
        Me.CmDAggiorna = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdAzzera = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EtiDataCessazioneFornita = New System.Windows.Forms.Label()
        Me.EtiDataCessazioneCalcolata = New System.Windows.Forms.Label()
        Me.OpzDataCessazioneFornita = New System.Windows.Forms.RadioButton()
        Me.OpzDataCessazioneCalcolata = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmbAnnoCessazioneLavoro = New System.Windows.Forms.ComboBox()
        Me.CmbMeseCessazioneLavoro = New System.Windows.Forms.ComboBox()
        Me.EtiDataImmissioneEconomica = New System.Windows.Forms.Label()
        Me.EtiGiorniBuon = New System.Windows.Forms.Label()
        Me.EtiMesiBuon = New System.Windows.Forms.Label()
        Me.EtiAnniBuon = New System.Windows.Forms.Label()
        Me.EtiGiorniTotPens = New System.Windows.Forms.Label()
        Me.EtiMesiTotPens = New System.Windows.Forms.Label()
        Me.EtiAnniTotPens = New System.Windows.Forms.Label()
        Me.EtiGiorniRuoloPensione = New System.Windows.Forms.Label()
        Me.EtiMesiRuoloPensione = New System.Windows.Forms.Label()
        Me.Eti_15 = New System.Windows.Forms.Label()
        Me.Eti_14 = New System.Windows.Forms.Label()
        Me.Eti_13 = New System.Windows.Forms.Label()
        Me.Eti_12 = New System.Windows.Forms.Label()
        Me.Eti_11 = New System.Windows.Forms.Label()
        Me.Eti_10 = New System.Windows.Forms.Label()
        Me.Eti_09 = New System.Windows.Forms.Label()
        Me.Eti_08 = New System.Windows.Forms.Label()
        Me.Eti_07 = New System.Windows.Forms.Label()
        Me.Eti_06 = New System.Windows.Forms.Label()
        Me.Eti_05 = New System.Windows.Forms.Label()
        Me.Eti_04 = New System.Windows.Forms.Label()
        Me.Eti_03 = New System.Windows.Forms.Label()
        Me.Eti_02 = New System.Windows.Forms.Label()
        Me.Eti_01 = New System.Windows.Forms.Label()
        Me.EtiAnniRuoloPensione = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Quadro_Testi = New System.Windows.Forms.Panel()
        Me.CkBuo_14 = New System.Windows.Forms.CheckBox()
        Me.CkPens_14 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiGiorniTotPensConCumulo = New System.Windows.Forms.Label()
        Me.EtiMesiTotPensConCumulo = New System.Windows.Forms.Label()
        Me.EtiAnniTotPensConCumulo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EtiSpiega = New System.Windows.Forms.Label()
        Me.EtiPos = New System.Windows.Forms.Label()
        Me.CkBuo_15 = New System.Windows.Forms.CheckBox()
        Me.CkPens_15 = New System.Windows.Forms.CheckBox()
        Me.MtxtGiorni_In = New System.Windows.Forms.TextBox()
        Me.MtxtAnni_In = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CkBuo_13 = New System.Windows.Forms.CheckBox()
        Me.MtxtMesi_In = New System.Windows.Forms.TextBox()
        Me.CkPens_13 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_12 = New System.Windows.Forms.CheckBox()
        Me.CkPens_12 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_11 = New System.Windows.Forms.CheckBox()
        Me.CkPens_11 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_10 = New System.Windows.Forms.CheckBox()
        Me.CkPens_10 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_09 = New System.Windows.Forms.CheckBox()
        Me.CkPens_09 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_08 = New System.Windows.Forms.CheckBox()
        Me.CkPens_08 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_07 = New System.Windows.Forms.CheckBox()
        Me.CkPens_07 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_06 = New System.Windows.Forms.CheckBox()
        Me.CkPens_06 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_05 = New System.Windows.Forms.CheckBox()
        Me.CkPens_05 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_04 = New System.Windows.Forms.CheckBox()
        Me.CkPens_04 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_03 = New System.Windows.Forms.CheckBox()
        Me.CkPens_03 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_02 = New System.Windows.Forms.CheckBox()
        Me.CkPens_02 = New System.Windows.Forms.CheckBox()
        Me.CkBuo_01 = New System.Windows.Forms.CheckBox()
        Me.CkPens_01 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EtiEtaMesiPensionamento = New System.Windows.Forms.Label()
        Me.EtiEtaAnniPensionamento = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiAnniDataCess = New System.Windows.Forms.Label()
        Me.EtiAnniInferioriMinimo = New System.Windows.Forms.Label()
        Me.EtiMesiDataCess = New System.Windows.Forms.Label()
        Me.EtiPercDataCess = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.EtiMesiPensioneFIneAnno = New System.Windows.Forms.Label()
        Me.EtiAnniPensioneFineAnno = New System.Windows.Forms.Label()
        Me.EtiEtaMesiFineAnno = New System.Windows.Forms.Label()
        Me.EtiAnniBuonuscita = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.EtiPercContributivo = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.EtiAnni2011 = New System.Windows.Forms.Label()
        Me.EtiMesi2011 = New System.Windows.Forms.Label()
        Me.EtiPerc2011 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.EtiAnni97 = New System.Windows.Forms.Label()
        Me.EtiAnni95 = New System.Windows.Forms.Label()
        Me.EtiAnni92 = New System.Windows.Forms.Label()
        Me.Etimesi97 = New System.Windows.Forms.Label()
        Me.EtiPerc97 = New System.Windows.Forms.Label()
        Me.EtiPerc95 = New System.Windows.Forms.Label()
        Me.EtiMesi95 = New System.Windows.Forms.Label()
        Me.EtiPerc92 = New System.Windows.Forms.Label()
        Me.EtiMesi92 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.EtiMesiPartTime = New System.Windows.Forms.Label()
        Me.EtiAnniPartTime = New System.Windows.Forms.Label()
        Me.CkPartTime = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiEtaAnniFineAnno = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EtiTipoCalcoloPensione = New System.Windows.Forms.Label()
        Me.EtiDataPensione = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneAnticipata_Q100 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneVecchiaia = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CkOrfanoDiGuerra = New System.Windows.Forms.CheckBox()
        Me.CkInserisci = New System.Windows.Forms.CheckBox()
        Me.MesiConvenzionaliBuon = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EtiTipoDataPensioneAnticipata_Q100 = New System.Windows.Forms.Label()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.Messaggio = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.CodiceDipende = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.GrdDatiUtiliPensione = New System.Windows.Forms.DataGridView()
        Me.CmdStampaQuadro = New System.Windows.Forms.Button()
        Me.ToolTipDatiUtili = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Quadro_Testi.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Messaggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodiceDipende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdDatiUtiliPensione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdCalcolatrice)
        Me.Panel1.Controls.Add(Me.CmDAggiorna)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdAzzera)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(788, 26)
        Me.Panel1.TabIndex = 5
        'CmdCalcolatrice
        Me.CmdCalcolatrice.AutoSize = True
        Me.CmdCalcolatrice.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcolatrice.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcolatrice.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcolatrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcolatrice.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcolatrice.Location = New System.Drawing.Point(550, 0)
        Me.CmdCalcolatrice.Name = "CmdCalcolatrice"
        Me.CmdCalcolatrice.Size = New System.Drawing.Size(110, 24)
        Me.CmdCalcolatrice.TabIndex = 7
        Me.CmdCalcolatrice.Text = "&Calcolatrice"
        Me.CmdCalcolatrice.UseVisualStyleBackColor = False
        'CmDAggiorna
        Me.CmDAggiorna.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmDAggiorna.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmDAggiorna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmDAggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmDAggiorna.ForeColor = System.Drawing.Color.Black
        Me.CmDAggiorna.Location = New System.Drawing.Point(440, 0)
        Me.CmDAggiorna.Name = "CmDAggiorna"
        Me.CmDAggiorna.Size = New System.Drawing.Size(110, 24)
        Me.CmDAggiorna.TabIndex = 6
        Me.CmDAggiorna.Text = "&Aggiorna"
        Me.ToolTipDatiUtili.SetToolTip(Me.CmDAggiorna, "Effettua il ricalcolo")
        Me.CmDAggiorna.UseVisualStyleBackColor = False
        'CmdStampa
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(330, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 24)
        Me.CmdStampa.TabIndex = 5
        Me.CmdStampa.Text = "&Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        'CmdCalcola
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(220, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(110, 24)
        Me.CmdCalcola.TabIndex = 4
        Me.CmdCalcola.Text = "&Calcola"
        Me.ToolTipDatiUtili.SetToolTip(Me.CmdCalcola, "Apre il quadro preruolo e calcola i dati per la tabella")
        Me.CmdCalcola.UseVisualStyleBackColor = False
        'Panel2
        Me.Panel2.Location = New System.Drawing.Point(2, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(551, 49)
        Me.Panel2.TabIndex = 3
        'CmdSalva
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(110, 0)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(110, 24)
        Me.CmdSalva.TabIndex = 2
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        'CmdAzzera
        Me.CmdAzzera.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAzzera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAzzera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAzzera.ForeColor = System.Drawing.Color.Black
        Me.CmdAzzera.Location = New System.Drawing.Point(0, 0)
        Me.CmdAzzera.Name = "CmdAzzera"
        Me.CmdAzzera.Size = New System.Drawing.Size(110, 24)
        Me.CmdAzzera.TabIndex = 1
        Me.CmdAzzera.Text = "&Azzera"
        Me.CmdAzzera.UseVisualStyleBackColor = False
        'CmdChiudi
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(659, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(127, 24)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        'Panel3
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel3.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.EtiDataCessazioneFornita)
        Me.Panel3.Controls.Add(Me.EtiDataCessazioneCalcolata)
        Me.Panel3.Controls.Add(Me.OpzDataCessazioneFornita)
        Me.Panel3.Controls.Add(Me.OpzDataCessazioneCalcolata)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.CmbAnnoCessazioneLavoro)
        Me.Panel3.Controls.Add(Me.CmbMeseCessazioneLavoro)
        Me.Panel3.Location = New System.Drawing.Point(5, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(775, 48)
        Me.Panel3.TabIndex = 6
        'EtiDataCessazioneFornita
        Me.EtiDataCessazioneFornita.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataCessazioneFornita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazioneFornita.ForeColor = System.Drawing.Color.Black
        Me.EtiDataCessazioneFornita.Location = New System.Drawing.Point(399, 27)
        Me.EtiDataCessazioneFornita.Name = "EtiDataCessazioneFornita"
        Me.EtiDataCessazioneFornita.Size = New System.Drawing.Size(105, 19)
        Me.EtiDataCessazioneFornita.TabIndex = 84
        Me.EtiDataCessazioneFornita.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiDataCessazioneFornita.Visible = False
        'EtiDataCessazioneCalcolata
        Me.EtiDataCessazioneCalcolata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataCessazioneCalcolata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazioneCalcolata.ForeColor = System.Drawing.Color.Black
        Me.EtiDataCessazioneCalcolata.Location = New System.Drawing.Point(381, 1)
        Me.EtiDataCessazioneCalcolata.Name = "EtiDataCessazioneCalcolata"
        Me.EtiDataCessazioneCalcolata.Size = New System.Drawing.Size(129, 19)
        Me.EtiDataCessazioneCalcolata.TabIndex = 83
        Me.EtiDataCessazioneCalcolata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'OpzDataCessazioneFornita
        Me.OpzDataCessazioneFornita.BackColor = System.Drawing.Color.Honeydew
        Me.OpzDataCessazioneFornita.Location = New System.Drawing.Point(262, 12)
        Me.OpzDataCessazioneFornita.Name = "OpzDataCessazioneFornita"
        Me.OpzDataCessazioneFornita.Size = New System.Drawing.Size(90, 22)
        Me.OpzDataCessazioneFornita.TabIndex = 80
        Me.OpzDataCessazioneFornita.Text = "Fornita"
        Me.OpzDataCessazioneFornita.UseVisualStyleBackColor = False
        'OpzDataCessazioneCalcolata
        Me.OpzDataCessazioneCalcolata.BackColor = System.Drawing.Color.Honeydew
        Me.OpzDataCessazioneCalcolata.Location = New System.Drawing.Point(167, 12)
        Me.OpzDataCessazioneCalcolata.Name = "OpzDataCessazioneCalcolata"
        Me.OpzDataCessazioneCalcolata.Size = New System.Drawing.Size(90, 22)
        Me.OpzDataCessazioneCalcolata.TabIndex = 79
        Me.OpzDataCessazioneCalcolata.Text = "Calcolata"
        Me.OpzDataCessazioneCalcolata.UseVisualStyleBackColor = False
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 22)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "Data Fine Servizio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'CmbAnnoCessazioneLavoro
        Me.CmbAnnoCessazioneLavoro.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoCessazioneLavoro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAnnoCessazioneLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoCessazioneLavoro.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoCessazioneLavoro.FormattingEnabled = True
        Me.CmbAnnoCessazioneLavoro.Location = New System.Drawing.Point(654, 11)
        Me.CmbAnnoCessazioneLavoro.Name = "CmbAnnoCessazioneLavoro"
        Me.CmbAnnoCessazioneLavoro.Size = New System.Drawing.Size(95, 24)
        Me.CmbAnnoCessazioneLavoro.TabIndex = 8
        'CmbMeseCessazioneLavoro
        Me.CmbMeseCessazioneLavoro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbMeseCessazioneLavoro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMeseCessazioneLavoro.BackColor = System.Drawing.Color.Blue
        Me.CmbMeseCessazioneLavoro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMeseCessazioneLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMeseCessazioneLavoro.ForeColor = System.Drawing.Color.White
        Me.CmbMeseCessazioneLavoro.FormattingEnabled = True
        Me.CmbMeseCessazioneLavoro.Items.AddRange(New Object() {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.CmbMeseCessazioneLavoro.Location = New System.Drawing.Point(515, 11)
        Me.CmbMeseCessazioneLavoro.Name = "CmbMeseCessazioneLavoro"
        Me.CmbMeseCessazioneLavoro.Size = New System.Drawing.Size(129, 24)
        Me.CmbMeseCessazioneLavoro.TabIndex = 7
        Me.CmbMeseCessazioneLavoro.Tag = "MesePens"
        'EtiDataImmissioneEconomica
        Me.EtiDataImmissioneEconomica.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataImmissioneEconomica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataImmissioneEconomica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiDataImmissioneEconomica.Location = New System.Drawing.Point(130, 5)
        Me.EtiDataImmissioneEconomica.Name = "EtiDataImmissioneEconomica"
        Me.EtiDataImmissioneEconomica.Size = New System.Drawing.Size(90, 19)
        Me.EtiDataImmissioneEconomica.TabIndex = 77
        Me.EtiDataImmissioneEconomica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'EtiGiorniBuon
        Me.EtiGiorniBuon.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiGiorniBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniBuon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniBuon.Location = New System.Drawing.Point(437, 330)
        Me.EtiGiorniBuon.Name = "EtiGiorniBuon"
        Me.EtiGiorniBuon.Size = New System.Drawing.Size(37, 19)
        Me.EtiGiorniBuon.TabIndex = 69
        Me.EtiGiorniBuon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesiBuon
        Me.EtiMesiBuon.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiBuon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiBuon.Location = New System.Drawing.Point(397, 330)
        Me.EtiMesiBuon.Name = "EtiMesiBuon"
        Me.EtiMesiBuon.Size = New System.Drawing.Size(37, 19)
        Me.EtiMesiBuon.TabIndex = 68
        Me.EtiMesiBuon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnniBuon
        Me.EtiAnniBuon.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniBuon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniBuon.Location = New System.Drawing.Point(357, 330)
        Me.EtiAnniBuon.Name = "EtiAnniBuon"
        Me.EtiAnniBuon.Size = New System.Drawing.Size(37, 19)
        Me.EtiAnniBuon.TabIndex = 67
        Me.EtiAnniBuon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiGiorniTotPens
        Me.EtiGiorniTotPens.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiGiorniTotPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotPens.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniTotPens.Location = New System.Drawing.Point(437, 311)
        Me.EtiGiorniTotPens.Name = "EtiGiorniTotPens"
        Me.EtiGiorniTotPens.Size = New System.Drawing.Size(37, 19)
        Me.EtiGiorniTotPens.TabIndex = 66
        Me.EtiGiorniTotPens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesiTotPens
        Me.EtiMesiTotPens.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiTotPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotPens.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiTotPens.Location = New System.Drawing.Point(397, 311)
        Me.EtiMesiTotPens.Name = "EtiMesiTotPens"
        Me.EtiMesiTotPens.Size = New System.Drawing.Size(37, 19)
        Me.EtiMesiTotPens.TabIndex = 65
        Me.EtiMesiTotPens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnniTotPens
        Me.EtiAnniTotPens.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniTotPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotPens.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniTotPens.Location = New System.Drawing.Point(357, 311)
        Me.EtiAnniTotPens.Name = "EtiAnniTotPens"
        Me.EtiAnniTotPens.Size = New System.Drawing.Size(37, 19)
        Me.EtiAnniTotPens.TabIndex = 64
        Me.EtiAnniTotPens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiGiorniRuoloPensione
        Me.EtiGiorniRuoloPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiGiorniRuoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniRuoloPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniRuoloPensione.Location = New System.Drawing.Point(437, 32)
        Me.EtiGiorniRuoloPensione.Name = "EtiGiorniRuoloPensione"
        Me.EtiGiorniRuoloPensione.Size = New System.Drawing.Size(37, 19)
        Me.EtiGiorniRuoloPensione.TabIndex = 21
        Me.EtiGiorniRuoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesiRuoloPensione
        Me.EtiMesiRuoloPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiRuoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRuoloPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiRuoloPensione.Location = New System.Drawing.Point(397, 32)
        Me.EtiMesiRuoloPensione.Name = "EtiMesiRuoloPensione"
        Me.EtiMesiRuoloPensione.Size = New System.Drawing.Size(37, 19)
        Me.EtiMesiRuoloPensione.TabIndex = 20
        Me.EtiMesiRuoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Eti_15
        Me.Eti_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_15.Location = New System.Drawing.Point(8, 330)
        Me.Eti_15.Name = "Eti_15"
        Me.Eti_15.Size = New System.Drawing.Size(343, 19)
        Me.Eti_15.TabIndex = 15
        Me.Eti_15.Text = "Totale alla data di Termine Lavoro:  Buonuscita"
        Me.Eti_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Eti_14
        Me.Eti_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_14.Location = New System.Drawing.Point(8, 311)
        Me.Eti_14.Name = "Eti_14"
        Me.Eti_14.Size = New System.Drawing.Size(343, 19)
        Me.Eti_14.TabIndex = 14
        Me.Eti_14.Text = "Totale alla data di Termine Lavoro:  Pensione   "
        Me.Eti_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Eti_13
        Me.Eti_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_13.Location = New System.Drawing.Point(8, 269)
        Me.Eti_13.Name = "Eti_13"
        Me.Eti_13.Size = New System.Drawing.Size(343, 19)
        Me.Eti_13.TabIndex = 13
        Me.Eti_13.Text = "Supervalutazioni tra il 01/01/1998  ed il 31/12/2011"
        Me.Eti_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_12
        Me.Eti_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_12.Location = New System.Drawing.Point(8, 250)
        Me.Eti_12.Name = "Eti_12"
        Me.Eti_12.Size = New System.Drawing.Size(343, 19)
        Me.Eti_12.TabIndex = 12
        Me.Eti_12.Text = "Supervalutazioni tra il 01/01/1995 ed il 31/12/1997"
        Me.Eti_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_11
        Me.Eti_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_11.Location = New System.Drawing.Point(8, 231)
        Me.Eti_11.Name = "Eti_11"
        Me.Eti_11.Size = New System.Drawing.Size(343, 19)
        Me.Eti_11.TabIndex = 11
        Me.Eti_11.Text = "Supervalutazioni tra il 01/01/1993 ed il 31/12/1995"
        Me.Eti_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_10
        Me.Eti_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_10.Location = New System.Drawing.Point(8, 212)
        Me.Eti_10.Name = "Eti_10"
        Me.Eti_10.Size = New System.Drawing.Size(343, 19)
        Me.Eti_10.TabIndex = 10
        Me.Eti_10.Text = "Supervalutazioni precedenti 31/12/1992"
        Me.Eti_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_09
        Me.Eti_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_09.Location = New System.Drawing.Point(8, 190)
        Me.Eti_09.Name = "Eti_09"
        Me.Eti_09.Size = New System.Drawing.Size(343, 19)
        Me.Eti_09.TabIndex = 9
        Me.Eti_09.Text = "Servizio Militare"
        Me.Eti_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_08
        Me.Eti_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_08.Location = New System.Drawing.Point(8, 171)
        Me.Eti_08.Name = "Eti_08"
        Me.Eti_08.Size = New System.Drawing.Size(343, 19)
        Me.Eti_08.TabIndex = 8
        Me.Eti_08.Text = "Durata corso legale Studi Universitari"
        Me.Eti_08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_07
        Me.Eti_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_07.Location = New System.Drawing.Point(8, 152)
        Me.Eti_07.Name = "Eti_07"
        Me.Eti_07.Size = New System.Drawing.Size(343, 19)
        Me.Eti_07.TabIndex = 7
        Me.Eti_07.Text = "Periodi ricongiunti ai sensi L. 29/79 e 45/90"
        Me.Eti_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_06
        Me.Eti_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_06.Location = New System.Drawing.Point(7, 130)
        Me.Eti_06.Name = "Eti_06"
        Me.Eti_06.Size = New System.Drawing.Size(343, 19)
        Me.Eti_06.TabIndex = 6
        Me.Eti_06.Text = "Servizio non di ruolo computato o computabile"
        Me.Eti_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_05
        Me.Eti_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_05.Location = New System.Drawing.Point(7, 111)
        Me.Eti_05.Name = "Eti_05"
        Me.Eti_05.Size = New System.Drawing.Size(343, 19)
        Me.Eti_05.TabIndex = 5
        Me.Eti_05.Text = "Servizio di non ruolo riscattato o riscattabile"
        Me.Eti_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_04
        Me.Eti_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_04.Location = New System.Drawing.Point(7, 92)
        Me.Eti_04.Name = "Eti_04"
        Me.Eti_04.Size = New System.Drawing.Size(343, 19)
        Me.Eti_04.TabIndex = 4
        Me.Eti_04.Text = "Servizio ricongiungibile per iscrizione INPDAP"
        Me.Eti_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_03
        Me.Eti_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_03.Location = New System.Drawing.Point(7, 73)
        Me.Eti_03.Name = "Eti_03"
        Me.Eti_03.Size = New System.Drawing.Size(343, 19)
        Me.Eti_03.TabIndex = 3
        Me.Eti_03.Text = "Servizio riunito o riunibile"
        Me.Eti_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_02
        Me.Eti_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Eti_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_02.Location = New System.Drawing.Point(7, 51)
        Me.Eti_02.Name = "Eti_02"
        Me.Eti_02.Size = New System.Drawing.Size(343, 19)
        Me.Eti_02.TabIndex = 2
        Me.Eti_02.Text = "Servizio non di ruolo in conto entrata tesoro"
        Me.Eti_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Eti_01
        Me.Eti_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti_01.Location = New System.Drawing.Point(7, 32)
        Me.Eti_01.Name = "Eti_01"
        Me.Eti_01.Size = New System.Drawing.Size(343, 19)
        Me.Eti_01.TabIndex = 1
        Me.Eti_01.Text = "Servizio di ruolo  (dalla data di immissione economica)"
        Me.Eti_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiAnniRuoloPensione
        Me.EtiAnniRuoloPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniRuoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRuoloPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniRuoloPensione.Location = New System.Drawing.Point(357, 32)
        Me.EtiAnniRuoloPensione.Name = "EtiAnniRuoloPensione"
        Me.EtiAnniRuoloPensione.Size = New System.Drawing.Size(37, 19)
        Me.EtiAnniRuoloPensione.TabIndex = 19
        Me.EtiAnniRuoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(351, -19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 19)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "AA"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(393, -19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 19)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = "MM"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label22
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(437, -19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 19)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "GG"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Quadro_Testi
        Me.Quadro_Testi.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Quadro_Testi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_14)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_14)
        Me.Quadro_Testi.Controls.Add(Me.Label2)
        Me.Quadro_Testi.Controls.Add(Me.EtiGiorniTotPensConCumulo)
        Me.Quadro_Testi.Controls.Add(Me.EtiMesiTotPensConCumulo)
        Me.Quadro_Testi.Controls.Add(Me.EtiAnniTotPensConCumulo)
        Me.Quadro_Testi.Controls.Add(Me.Label8)
        Me.Quadro_Testi.Controls.Add(Me.EtiSpiega)
        Me.Quadro_Testi.Controls.Add(Me.EtiPos)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_15)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_15)
        Me.Quadro_Testi.Controls.Add(Me.MtxtGiorni_In)
        Me.Quadro_Testi.Controls.Add(Me.MtxtAnni_In)
        Me.Quadro_Testi.Controls.Add(Me.Label3)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_13)
        Me.Quadro_Testi.Controls.Add(Me.MtxtMesi_In)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_13)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_12)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_12)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_11)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_11)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_10)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_10)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_09)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_09)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_08)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_08)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_07)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_07)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_06)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_06)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_05)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_05)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_04)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_04)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_03)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_03)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_02)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_02)
        Me.Quadro_Testi.Controls.Add(Me.CkBuo_01)
        Me.Quadro_Testi.Controls.Add(Me.CkPens_01)
        Me.Quadro_Testi.Controls.Add(Me.Label26)
        Me.Quadro_Testi.Controls.Add(Me.Label27)
        Me.Quadro_Testi.Controls.Add(Me.Label25)
        Me.Quadro_Testi.Controls.Add(Me.Label24)
        Me.Quadro_Testi.Controls.Add(Me.Label23)
        Me.Quadro_Testi.Controls.Add(Me.EtiGiorniBuon)
        Me.Quadro_Testi.Controls.Add(Me.EtiMesiBuon)
        Me.Quadro_Testi.Controls.Add(Me.Label22)
        Me.Quadro_Testi.Controls.Add(Me.EtiAnniBuon)
        Me.Quadro_Testi.Controls.Add(Me.Eti_01)
        Me.Quadro_Testi.Controls.Add(Me.EtiGiorniTotPens)
        Me.Quadro_Testi.Controls.Add(Me.Label19)
        Me.Quadro_Testi.Controls.Add(Me.EtiMesiTotPens)
        Me.Quadro_Testi.Controls.Add(Me.EtiAnniRuoloPensione)
        Me.Quadro_Testi.Controls.Add(Me.EtiAnniTotPens)
        Me.Quadro_Testi.Controls.Add(Me.Label17)
        Me.Quadro_Testi.Controls.Add(Me.Eti_15)
        Me.Quadro_Testi.Controls.Add(Me.Eti_02)
        Me.Quadro_Testi.Controls.Add(Me.Eti_14)
        Me.Quadro_Testi.Controls.Add(Me.Eti_03)
        Me.Quadro_Testi.Controls.Add(Me.Eti_13)
        Me.Quadro_Testi.Controls.Add(Me.Eti_04)
        Me.Quadro_Testi.Controls.Add(Me.Eti_12)
        Me.Quadro_Testi.Controls.Add(Me.Eti_05)
        Me.Quadro_Testi.Controls.Add(Me.Eti_11)
        Me.Quadro_Testi.Controls.Add(Me.Eti_06)
        Me.Quadro_Testi.Controls.Add(Me.Eti_10)
        Me.Quadro_Testi.Controls.Add(Me.EtiMesiRuoloPensione)
        Me.Quadro_Testi.Controls.Add(Me.EtiGiorniRuoloPensione)
        Me.Quadro_Testi.Controls.Add(Me.Eti_09)
        Me.Quadro_Testi.Controls.Add(Me.Eti_08)
        Me.Quadro_Testi.Controls.Add(Me.Eti_07)
        Me.Quadro_Testi.Location = New System.Drawing.Point(5, 82)
        Me.Quadro_Testi.Name = "Quadro_Testi"
        Me.Quadro_Testi.Size = New System.Drawing.Size(547, 399)
        Me.Quadro_Testi.TabIndex = 0
        Me.Quadro_Testi.TabStop = True
        'CkBuo_14
        Me.CkBuo_14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_14.Location = New System.Drawing.Point(520, 290)
        Me.CkBuo_14.Name = "CkBuo_14"
        Me.CkBuo_14.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_14.TabIndex = 90
        Me.CkBuo_14.Tag = "CkBuo"
        Me.CkBuo_14.UseVisualStyleBackColor = True
        'CkPens_14
        Me.CkPens_14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_14.Checked = True
        Me.CkPens_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_14.Location = New System.Drawing.Point(489, 290)
        Me.CkPens_14.Name = "CkPens_14"
        Me.CkPens_14.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_14.TabIndex = 89
        Me.CkPens_14.Tag = "CkPens"
        Me.CkPens_14.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(343, 19)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Supervalut. dopo 31/12/2011 "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiGiorniTotPensConCumulo
        Me.EtiGiorniTotPensConCumulo.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiGiorniTotPensConCumulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotPensConCumulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiGiorniTotPensConCumulo.Location = New System.Drawing.Point(437, 374)
        Me.EtiGiorniTotPensConCumulo.Name = "EtiGiorniTotPensConCumulo"
        Me.EtiGiorniTotPensConCumulo.Size = New System.Drawing.Size(37, 19)
        Me.EtiGiorniTotPensConCumulo.TabIndex = 87
        Me.EtiGiorniTotPensConCumulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiGiorniTotPensConCumulo, "Giorni utili a Pensione alla data di pensione con anni di cumulo")
        'EtiMesiTotPensConCumulo
        Me.EtiMesiTotPensConCumulo.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiTotPensConCumulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotPensConCumulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiTotPensConCumulo.Location = New System.Drawing.Point(397, 374)
        Me.EtiMesiTotPensConCumulo.Name = "EtiMesiTotPensConCumulo"
        Me.EtiMesiTotPensConCumulo.Size = New System.Drawing.Size(37, 19)
        Me.EtiMesiTotPensConCumulo.TabIndex = 86
        Me.EtiMesiTotPensConCumulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiMesiTotPensConCumulo, "Mesi utili a Pensione alla data di pensione con anni di cumulo")
        'EtiAnniTotPensConCumulo
        Me.EtiAnniTotPensConCumulo.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniTotPensConCumulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotPensConCumulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniTotPensConCumulo.Location = New System.Drawing.Point(357, 374)
        Me.EtiAnniTotPensConCumulo.Name = "EtiAnniTotPensConCumulo"
        Me.EtiAnniTotPensConCumulo.Size = New System.Drawing.Size(37, 19)
        Me.EtiAnniTotPensConCumulo.TabIndex = 85
        Me.EtiAnniTotPensConCumulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiAnniTotPensConCumulo, resources.GetString("EtiAnniTotPensConCumulo.ToolTip"))
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 374)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(343, 19)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Servizi con Cumulo - data Termine Lavoro:  Pensione   "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiSpiega
        Me.EtiSpiega.BackColor = System.Drawing.SystemColors.Control
        Me.EtiSpiega.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSpiega.ForeColor = System.Drawing.Color.Black
        Me.EtiSpiega.Location = New System.Drawing.Point(9, 5)
        Me.EtiSpiega.Name = "EtiSpiega"
        Me.EtiSpiega.Size = New System.Drawing.Size(343, 19)
        Me.EtiSpiega.TabIndex = 83
        Me.EtiSpiega.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiPos
        Me.EtiPos.BackColor = System.Drawing.Color.Red
        Me.EtiPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPos.Location = New System.Drawing.Point(486, 311)
        Me.EtiPos.Name = "EtiPos"
        Me.EtiPos.Size = New System.Drawing.Size(31, 19)
        Me.EtiPos.TabIndex = 82
        Me.EtiPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiPos.Visible = False
        'CkBuo_15
        Me.CkBuo_15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_15.Enabled = False
        Me.CkBuo_15.Location = New System.Drawing.Point(519, 354)
        Me.CkBuo_15.Name = "CkBuo_15"
        Me.CkBuo_15.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_15.TabIndex = 81
        Me.CkBuo_15.Tag = "CkBuo"
        Me.CkBuo_15.UseVisualStyleBackColor = True
        'CkPens_15
        Me.CkPens_15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_15.Checked = True
        Me.CkPens_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_15.Location = New System.Drawing.Point(489, 354)
        Me.CkPens_15.Name = "CkPens_15"
        Me.CkPens_15.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_15.TabIndex = 80
        Me.CkPens_15.Tag = "CkPens"
        Me.CkPens_15.UseVisualStyleBackColor = True
        'MtxtGiorni_In
        Me.MtxtGiorni_In.BackColor = System.Drawing.Color.Blue
        Me.MtxtGiorni_In.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MtxtGiorni_In.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtGiorni_In.ForeColor = System.Drawing.Color.White
        Me.MtxtGiorni_In.Location = New System.Drawing.Point(374, 142)
        Me.MtxtGiorni_In.Margin = New System.Windows.Forms.Padding(5)
        Me.MtxtGiorni_In.MaximumSize = New System.Drawing.Size(40, 19)
        Me.MtxtGiorni_In.MaxLength = 4
        Me.MtxtGiorni_In.Multiline = True
        Me.MtxtGiorni_In.Name = "MtxtGiorni_In"
        Me.MtxtGiorni_In.Size = New System.Drawing.Size(37, 19)
        Me.MtxtGiorni_In.TabIndex = 79
        Me.MtxtGiorni_In.Tag = "Giorni"
        Me.MtxtGiorni_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtGiorni_In.Visible = False
        'MtxtAnni_In
        Me.MtxtAnni_In.BackColor = System.Drawing.Color.Blue
        Me.MtxtAnni_In.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MtxtAnni_In.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtAnni_In.ForeColor = System.Drawing.Color.White
        Me.MtxtAnni_In.Location = New System.Drawing.Point(374, 74)
        Me.MtxtAnni_In.Margin = New System.Windows.Forms.Padding(5)
        Me.MtxtAnni_In.MaximumSize = New System.Drawing.Size(40, 19)
        Me.MtxtAnni_In.MaxLength = 3
        Me.MtxtAnni_In.Multiline = True
        Me.MtxtAnni_In.Name = "MtxtAnni_In"
        Me.MtxtAnni_In.Size = New System.Drawing.Size(37, 19)
        Me.MtxtAnni_In.TabIndex = 77
        Me.MtxtAnni_In.Tag = "Anni"
        Me.MtxtAnni_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtAnni_In.Visible = False
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 19)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Totalizzazione - Cumulo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CkBuo_13
        Me.CkBuo_13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_13.Location = New System.Drawing.Point(520, 271)
        Me.CkBuo_13.Name = "CkBuo_13"
        Me.CkBuo_13.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_13.TabIndex = 73
        Me.CkBuo_13.Tag = "CkBuo"
        Me.CkBuo_13.UseVisualStyleBackColor = True
        'MtxtMesi_In
        Me.MtxtMesi_In.BackColor = System.Drawing.Color.Blue
        Me.MtxtMesi_In.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MtxtMesi_In.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtMesi_In.ForeColor = System.Drawing.Color.White
        Me.MtxtMesi_In.Location = New System.Drawing.Point(374, 111)
        Me.MtxtMesi_In.Margin = New System.Windows.Forms.Padding(5)
        Me.MtxtMesi_In.MaximumSize = New System.Drawing.Size(40, 19)
        Me.MtxtMesi_In.MaxLength = 3
        Me.MtxtMesi_In.Multiline = True
        Me.MtxtMesi_In.Name = "MtxtMesi_In"
        Me.MtxtMesi_In.Size = New System.Drawing.Size(37, 19)
        Me.MtxtMesi_In.TabIndex = 78
        Me.MtxtMesi_In.Tag = "Mesi"
        Me.MtxtMesi_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtMesi_In.Visible = False
        'CkPens_13
        Me.CkPens_13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_13.Checked = True
        Me.CkPens_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_13.Location = New System.Drawing.Point(489, 271)
        Me.CkPens_13.Name = "CkPens_13"
        Me.CkPens_13.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_13.TabIndex = 72
        Me.CkPens_13.Tag = "CkPens"
        Me.CkPens_13.UseVisualStyleBackColor = True
        'CkBuo_12
        Me.CkBuo_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_12.Location = New System.Drawing.Point(520, 252)
        Me.CkBuo_12.Name = "CkBuo_12"
        Me.CkBuo_12.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_12.TabIndex = 71
        Me.CkBuo_12.Tag = "CkBuo"
        Me.CkBuo_12.UseVisualStyleBackColor = True
        'CkPens_12
        Me.CkPens_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_12.Checked = True
        Me.CkPens_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_12.Location = New System.Drawing.Point(489, 252)
        Me.CkPens_12.Name = "CkPens_12"
        Me.CkPens_12.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_12.TabIndex = 70
        Me.CkPens_12.Tag = "CkPens"
        Me.CkPens_12.UseVisualStyleBackColor = True
        'CkBuo_11
        Me.CkBuo_11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_11.Location = New System.Drawing.Point(520, 233)
        Me.CkBuo_11.Name = "CkBuo_11"
        Me.CkBuo_11.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_11.TabIndex = 69
        Me.CkBuo_11.Tag = "CkBuo"
        Me.CkBuo_11.UseVisualStyleBackColor = True
        'CkPens_11
        Me.CkPens_11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_11.Checked = True
        Me.CkPens_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_11.Location = New System.Drawing.Point(489, 233)
        Me.CkPens_11.Name = "CkPens_11"
        Me.CkPens_11.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_11.TabIndex = 68
        Me.CkPens_11.Tag = "CkPens"
        Me.CkPens_11.UseVisualStyleBackColor = True
        'CkBuo_10
        Me.CkBuo_10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_10.Location = New System.Drawing.Point(520, 214)
        Me.CkBuo_10.Name = "CkBuo_10"
        Me.CkBuo_10.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_10.TabIndex = 67
        Me.CkBuo_10.Tag = "CkBuo"
        Me.CkBuo_10.UseVisualStyleBackColor = True
        'CkPens_10
        Me.CkPens_10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_10.Checked = True
        Me.CkPens_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_10.Location = New System.Drawing.Point(489, 214)
        Me.CkPens_10.Name = "CkPens_10"
        Me.CkPens_10.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_10.TabIndex = 66
        Me.CkPens_10.Tag = "CkPens"
        Me.CkPens_10.UseVisualStyleBackColor = True
        'CkBuo_09
        Me.CkBuo_09.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_09.Checked = True
        Me.CkBuo_09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_09.Location = New System.Drawing.Point(520, 195)
        Me.CkBuo_09.Name = "CkBuo_09"
        Me.CkBuo_09.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_09.TabIndex = 65
        Me.CkBuo_09.Tag = "CkBuo"
        Me.CkBuo_09.UseVisualStyleBackColor = True
        'CkPens_09
        Me.CkPens_09.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_09.Checked = True
        Me.CkPens_09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_09.Location = New System.Drawing.Point(489, 195)
        Me.CkPens_09.Name = "CkPens_09"
        Me.CkPens_09.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_09.TabIndex = 64
        Me.CkPens_09.Tag = "CkPens"
        Me.CkPens_09.UseVisualStyleBackColor = True
        'CkBuo_08
        Me.CkBuo_08.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_08.Checked = True
        Me.CkBuo_08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_08.Location = New System.Drawing.Point(520, 176)
        Me.CkBuo_08.Name = "CkBuo_08"
        Me.CkBuo_08.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_08.TabIndex = 63
        Me.CkBuo_08.Tag = "CkBuo"
        Me.CkBuo_08.UseVisualStyleBackColor = True
        'CkPens_08
        Me.CkPens_08.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_08.Checked = True
        Me.CkPens_08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_08.Location = New System.Drawing.Point(489, 176)
        Me.CkPens_08.Name = "CkPens_08"
        Me.CkPens_08.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_08.TabIndex = 62
        Me.CkPens_08.Tag = "CkPens"
        Me.CkPens_08.UseVisualStyleBackColor = True
        'CkBuo_07
        Me.CkBuo_07.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_07.Location = New System.Drawing.Point(520, 157)
        Me.CkBuo_07.Name = "CkBuo_07"
        Me.CkBuo_07.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_07.TabIndex = 61
        Me.CkBuo_07.Tag = "CkBuo"
        Me.CkBuo_07.UseVisualStyleBackColor = True
        Me.CkBuo_07.Visible = False
        'CkPens_07
        Me.CkPens_07.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_07.Checked = True
        Me.CkPens_07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_07.Location = New System.Drawing.Point(489, 157)
        Me.CkPens_07.Name = "CkPens_07"
        Me.CkPens_07.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_07.TabIndex = 60
        Me.CkPens_07.Tag = "CkPens"
        Me.CkPens_07.UseVisualStyleBackColor = True
        'CkBuo_06
        Me.CkBuo_06.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_06.Checked = True
        Me.CkBuo_06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_06.Location = New System.Drawing.Point(520, 135)
        Me.CkBuo_06.Name = "CkBuo_06"
        Me.CkBuo_06.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_06.TabIndex = 59
        Me.CkBuo_06.Tag = "CkBuo"
        Me.CkBuo_06.UseVisualStyleBackColor = True
        'CkPens_06
        Me.CkPens_06.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_06.Checked = True
        Me.CkPens_06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_06.Location = New System.Drawing.Point(489, 135)
        Me.CkPens_06.Name = "CkPens_06"
        Me.CkPens_06.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_06.TabIndex = 58
        Me.CkPens_06.Tag = "CkPens"
        Me.CkPens_06.UseVisualStyleBackColor = True
        'CkBuo_05
        Me.CkBuo_05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_05.Checked = True
        Me.CkBuo_05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_05.Location = New System.Drawing.Point(520, 116)
        Me.CkBuo_05.Name = "CkBuo_05"
        Me.CkBuo_05.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_05.TabIndex = 57
        Me.CkBuo_05.Tag = "CkBuo"
        Me.CkBuo_05.UseVisualStyleBackColor = True
        'CkPens_05
        Me.CkPens_05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_05.Checked = True
        Me.CkPens_05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_05.Location = New System.Drawing.Point(489, 116)
        Me.CkPens_05.Name = "CkPens_05"
        Me.CkPens_05.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_05.TabIndex = 56
        Me.CkPens_05.Tag = "CkPens"
        Me.CkPens_05.UseVisualStyleBackColor = True
        'CkBuo_04
        Me.CkBuo_04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_04.Checked = True
        Me.CkBuo_04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_04.Location = New System.Drawing.Point(520, 97)
        Me.CkBuo_04.Name = "CkBuo_04"
        Me.CkBuo_04.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_04.TabIndex = 55
        Me.CkBuo_04.Tag = "CkBuo"
        Me.CkBuo_04.UseVisualStyleBackColor = True
        'CkPens_04
        Me.CkPens_04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_04.Checked = True
        Me.CkPens_04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_04.Location = New System.Drawing.Point(489, 97)
        Me.CkPens_04.Name = "CkPens_04"
        Me.CkPens_04.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_04.TabIndex = 54
        Me.CkPens_04.Tag = "CkPens"
        Me.CkPens_04.UseVisualStyleBackColor = True
        'CkBuo_03
        Me.CkBuo_03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_03.Checked = True
        Me.CkBuo_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_03.Location = New System.Drawing.Point(520, 78)
        Me.CkBuo_03.Name = "CkBuo_03"
        Me.CkBuo_03.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_03.TabIndex = 53
        Me.CkBuo_03.Tag = "CkBuo"
        Me.CkBuo_03.UseVisualStyleBackColor = True
        'CkPens_03
        Me.CkPens_03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_03.Checked = True
        Me.CkPens_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_03.Location = New System.Drawing.Point(489, 78)
        Me.CkPens_03.Name = "CkPens_03"
        Me.CkPens_03.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_03.TabIndex = 52
        Me.CkPens_03.Tag = "CkPens"
        Me.CkPens_03.UseVisualStyleBackColor = True
        'CkBuo_02
        Me.CkBuo_02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_02.Checked = True
        Me.CkBuo_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_02.Location = New System.Drawing.Point(520, 56)
        Me.CkBuo_02.Name = "CkBuo_02"
        Me.CkBuo_02.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_02.TabIndex = 51
        Me.CkBuo_02.Tag = "CkBuo"
        Me.CkBuo_02.UseVisualStyleBackColor = True
        'CkPens_02
        Me.CkPens_02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_02.Checked = True
        Me.CkPens_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_02.Location = New System.Drawing.Point(489, 56)
        Me.CkPens_02.Name = "CkPens_02"
        Me.CkPens_02.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_02.TabIndex = 50
        Me.CkPens_02.TabStop = False
        Me.CkPens_02.Tag = "CkPens"
        Me.CkPens_02.UseVisualStyleBackColor = True
        'CkBuo_01
        Me.CkBuo_01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBuo_01.Checked = True
        Me.CkBuo_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBuo_01.Enabled = False
        Me.CkBuo_01.Location = New System.Drawing.Point(520, 34)
        Me.CkBuo_01.Name = "CkBuo_01"
        Me.CkBuo_01.Size = New System.Drawing.Size(15, 14)
        Me.CkBuo_01.TabIndex = 49
        Me.CkBuo_01.TabStop = False
        Me.CkBuo_01.UseVisualStyleBackColor = True
        'CkPens_01
        Me.CkPens_01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPens_01.Checked = True
        Me.CkPens_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPens_01.Enabled = False
        Me.CkPens_01.Location = New System.Drawing.Point(489, 34)
        Me.CkPens_01.Name = "CkPens_01"
        Me.CkPens_01.Size = New System.Drawing.Size(15, 14)
        Me.CkPens_01.TabIndex = 0
        Me.CkPens_01.TabStop = False
        Me.CkPens_01.Tag = "CkPens"
        Me.CkPens_01.UseVisualStyleBackColor = True
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(512, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 19)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Bu"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(480, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 19)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Pe"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(437, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 19)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "GG"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(397, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 19)
        Me.Label24.TabIndex = 74
        Me.Label24.Text = "MM"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label23
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(357, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 19)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "AA"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel5
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.EtiEtaMesiPensionamento)
        Me.Panel5.Controls.Add(Me.EtiEtaAnniPensionamento)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.EtiAnniDataCess)
        Me.Panel5.Controls.Add(Me.EtiDataImmissioneEconomica)
        Me.Panel5.Controls.Add(Me.EtiAnniInferioriMinimo)
        Me.Panel5.Controls.Add(Me.EtiMesiDataCess)
        Me.Panel5.Controls.Add(Me.EtiPercDataCess)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.EtiMesiPensioneFIneAnno)
        Me.Panel5.Controls.Add(Me.EtiAnniPensioneFineAnno)
        Me.Panel5.Controls.Add(Me.EtiEtaMesiFineAnno)
        Me.Panel5.Controls.Add(Me.EtiAnniBuonuscita)
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Controls.Add(Me.EtiPercContributivo)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.EtiAnni2011)
        Me.Panel5.Controls.Add(Me.EtiMesi2011)
        Me.Panel5.Controls.Add(Me.EtiPerc2011)
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.EtiAnni97)
        Me.Panel5.Controls.Add(Me.EtiAnni95)
        Me.Panel5.Controls.Add(Me.EtiAnni92)
        Me.Panel5.Controls.Add(Me.Etimesi97)
        Me.Panel5.Controls.Add(Me.EtiPerc97)
        Me.Panel5.Controls.Add(Me.EtiPerc95)
        Me.Panel5.Controls.Add(Me.EtiMesi95)
        Me.Panel5.Controls.Add(Me.EtiPerc92)
        Me.Panel5.Controls.Add(Me.EtiMesi92)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.EtiMesiPartTime)
        Me.Panel5.Controls.Add(Me.EtiAnniPartTime)
        Me.Panel5.Controls.Add(Me.CkPartTime)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.EtiEtaAnniFineAnno)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.EtiTipoCalcoloPensione)
        Me.Panel5.Controls.Add(Me.EtiDataPensione)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Location = New System.Drawing.Point(558, 82)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(225, 399)
        Me.Panel5.TabIndex = 9
        'EtiEtaMesiPensionamento
        Me.EtiEtaMesiPensionamento.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiEtaMesiPensionamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaMesiPensionamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiEtaMesiPensionamento.Location = New System.Drawing.Point(130, 260)
        Me.EtiEtaMesiPensionamento.Name = "EtiEtaMesiPensionamento"
        Me.EtiEtaMesiPensionamento.Size = New System.Drawing.Size(35, 19)
        Me.EtiEtaMesiPensionamento.TabIndex = 128
        Me.EtiEtaMesiPensionamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiEtaAnniPensionamento
        Me.EtiEtaAnniPensionamento.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiEtaAnniPensionamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaAnniPensionamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiEtaAnniPensionamento.Location = New System.Drawing.Point(90, 260)
        Me.EtiEtaAnniPensionamento.Name = "EtiEtaAnniPensionamento"
        Me.EtiEtaAnniPensionamento.Size = New System.Drawing.Size(35, 19)
        Me.EtiEtaAnniPensionamento.TabIndex = 127
        Me.EtiEtaAnniPensionamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Data Imm. Ruolo Ec."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiAnniDataCess
        Me.EtiAnniDataCess.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniDataCess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniDataCess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniDataCess.Location = New System.Drawing.Point(90, 240)
        Me.EtiAnniDataCess.Name = "EtiAnniDataCess"
        Me.EtiAnniDataCess.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnniDataCess.TabIndex = 124
        Me.EtiAnniDataCess.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnniInferioriMinimo
        Me.EtiAnniInferioriMinimo.BackColor = System.Drawing.Color.Red
        Me.EtiAnniInferioriMinimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiAnniInferioriMinimo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniInferioriMinimo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniInferioriMinimo.Location = New System.Drawing.Point(6, 326)
        Me.EtiAnniInferioriMinimo.Name = "EtiAnniInferioriMinimo"
        Me.EtiAnniInferioriMinimo.Size = New System.Drawing.Size(212, 50)
        Me.EtiAnniInferioriMinimo.TabIndex = 125
        Me.EtiAnniInferioriMinimo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiAnniInferioriMinimo.Visible = False
        'EtiMesiDataCess
        Me.EtiMesiDataCess.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiDataCess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiDataCess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiDataCess.Location = New System.Drawing.Point(130, 240)
        Me.EtiMesiDataCess.Name = "EtiMesiDataCess"
        Me.EtiMesiDataCess.Size = New System.Drawing.Size(35, 19)
        Me.EtiMesiDataCess.TabIndex = 123
        Me.EtiMesiDataCess.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiPercDataCess
        Me.EtiPercDataCess.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPercDataCess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercDataCess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPercDataCess.Location = New System.Drawing.Point(170, 240)
        Me.EtiPercDataCess.Name = "EtiPercDataCess"
        Me.EtiPercDataCess.Size = New System.Drawing.Size(50, 19)
        Me.EtiPercDataCess.TabIndex = 122
        Me.EtiPercDataCess.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 15)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "Fine Lav."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label37
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 87)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 15)
        Me.Label37.TabIndex = 120
        Me.Label37.Text = "Pens. (Fine Anno)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiMesiPensioneFIneAnno
        Me.EtiMesiPensioneFIneAnno.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiPensioneFIneAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensioneFIneAnno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiPensioneFIneAnno.Location = New System.Drawing.Point(185, 85)
        Me.EtiMesiPensioneFIneAnno.Name = "EtiMesiPensioneFIneAnno"
        Me.EtiMesiPensioneFIneAnno.Size = New System.Drawing.Size(35, 19)
        Me.EtiMesiPensioneFIneAnno.TabIndex = 119
        Me.EtiMesiPensioneFIneAnno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiMesiPensioneFIneAnno, "Mesi utili a pensione calcolati a fine anno")
        'EtiAnniPensioneFineAnno
        Me.EtiAnniPensioneFineAnno.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniPensioneFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensioneFineAnno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniPensioneFineAnno.Location = New System.Drawing.Point(130, 85)
        Me.EtiAnniPensioneFineAnno.Name = "EtiAnniPensioneFineAnno"
        Me.EtiAnniPensioneFineAnno.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnniPensioneFineAnno.TabIndex = 118
        Me.EtiAnniPensioneFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiAnniPensioneFineAnno, "Anni utili a pensione calcolati a fine anno")
        'EtiEtaMesiFineAnno
        Me.EtiEtaMesiFineAnno.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiEtaMesiFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaMesiFineAnno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiEtaMesiFineAnno.Location = New System.Drawing.Point(185, 65)
        Me.EtiEtaMesiFineAnno.Name = "EtiEtaMesiFineAnno"
        Me.EtiEtaMesiFineAnno.Size = New System.Drawing.Size(35, 19)
        Me.EtiEtaMesiFineAnno.TabIndex = 117
        Me.EtiEtaMesiFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnniBuonuscita
        Me.EtiAnniBuonuscita.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniBuonuscita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniBuonuscita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniBuonuscita.Location = New System.Drawing.Point(170, 280)
        Me.EtiAnniBuonuscita.Name = "EtiAnniBuonuscita"
        Me.EtiAnniBuonuscita.Size = New System.Drawing.Size(50, 19)
        Me.EtiAnniBuonuscita.TabIndex = 112
        Me.EtiAnniBuonuscita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label65
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(3, 280)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(119, 19)
        Me.Label65.TabIndex = 111
        Me.Label65.Text = "Anni Buonuscita"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiPercContributivo
        Me.EtiPercContributivo.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPercContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercContributivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPercContributivo.Location = New System.Drawing.Point(170, 260)
        Me.EtiPercContributivo.Name = "EtiPercContributivo"
        Me.EtiPercContributivo.Size = New System.Drawing.Size(50, 19)
        Me.EtiPercContributivo.TabIndex = 110
        Me.EtiPercContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label63
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(3, 260)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(83, 19)
        Me.Label63.TabIndex = 109
        Me.Label63.Text = "Contributivo"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiAnni2011
        Me.EtiAnni2011.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnni2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni2011.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnni2011.Location = New System.Drawing.Point(90, 220)
        Me.EtiAnni2011.Name = "EtiAnni2011"
        Me.EtiAnni2011.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnni2011.TabIndex = 108
        Me.EtiAnni2011.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesi2011
        Me.EtiMesi2011.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesi2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesi2011.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesi2011.Location = New System.Drawing.Point(130, 220)
        Me.EtiMesi2011.Name = "EtiMesi2011"
        Me.EtiMesi2011.Size = New System.Drawing.Size(35, 19)
        Me.EtiMesi2011.TabIndex = 107
        Me.EtiMesi2011.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiPerc2011
        Me.EtiPerc2011.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPerc2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPerc2011.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPerc2011.Location = New System.Drawing.Point(170, 220)
        Me.EtiPerc2011.Name = "EtiPerc2011"
        Me.EtiPerc2011.Size = New System.Drawing.Size(50, 19)
        Me.EtiPerc2011.TabIndex = 106
        Me.EtiPerc2011.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(3, 222)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 15)
        Me.Label61.TabIndex = 105
        Me.Label61.Text = "Fine 2011"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiAnni97
        Me.EtiAnni97.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnni97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnni97.Location = New System.Drawing.Point(90, 200)
        Me.EtiAnni97.Name = "EtiAnni97"
        Me.EtiAnni97.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnni97.TabIndex = 104
        Me.EtiAnni97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnni95
        Me.EtiAnni95.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnni95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnni95.Location = New System.Drawing.Point(90, 180)
        Me.EtiAnni95.Name = "EtiAnni95"
        Me.EtiAnni95.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnni95.TabIndex = 103
        Me.EtiAnni95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnni92
        Me.EtiAnni92.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnni92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnni92.Location = New System.Drawing.Point(90, 160)
        Me.EtiAnni92.Name = "EtiAnni92"
        Me.EtiAnni92.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnni92.TabIndex = 102
        Me.EtiAnni92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Etimesi97
        Me.Etimesi97.BackColor = System.Drawing.Color.LimeGreen
        Me.Etimesi97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etimesi97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Etimesi97.Location = New System.Drawing.Point(130, 200)
        Me.Etimesi97.Name = "Etimesi97"
        Me.Etimesi97.Size = New System.Drawing.Size(35, 19)
        Me.Etimesi97.TabIndex = 101
        Me.Etimesi97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiPerc97
        Me.EtiPerc97.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPerc97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPerc97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPerc97.Location = New System.Drawing.Point(170, 200)
        Me.EtiPerc97.Name = "EtiPerc97"
        Me.EtiPerc97.Size = New System.Drawing.Size(50, 19)
        Me.EtiPerc97.TabIndex = 100
        Me.EtiPerc97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiPerc95
        Me.EtiPerc95.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPerc95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPerc95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPerc95.Location = New System.Drawing.Point(170, 180)
        Me.EtiPerc95.Name = "EtiPerc95"
        Me.EtiPerc95.Size = New System.Drawing.Size(50, 19)
        Me.EtiPerc95.TabIndex = 99
        Me.EtiPerc95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesi95
        Me.EtiMesi95.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesi95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesi95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesi95.Location = New System.Drawing.Point(130, 180)
        Me.EtiMesi95.Name = "EtiMesi95"
        Me.EtiMesi95.Size = New System.Drawing.Size(35, 19)
        Me.EtiMesi95.TabIndex = 98
        Me.EtiMesi95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiPerc92
        Me.EtiPerc92.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiPerc92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPerc92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiPerc92.Location = New System.Drawing.Point(170, 160)
        Me.EtiPerc92.Name = "EtiPerc92"
        Me.EtiPerc92.Size = New System.Drawing.Size(50, 19)
        Me.EtiPerc92.TabIndex = 97
        Me.EtiPerc92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiMesi92
        Me.EtiMesi92.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesi92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesi92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesi92.Location = New System.Drawing.Point(130, 160)
        Me.EtiMesi92.Name = "EtiMesi92"
        Me.EtiMesi92.Size = New System.Drawing.Size(35, 19)
        Me.EtiMesi92.TabIndex = 96
        Me.EtiMesi92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label45
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(3, 202)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 15)
        Me.Label45.TabIndex = 95
        Me.Label45.Text = "Fine 97"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label46
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(3, 182)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 14)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Fine 95"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label47
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 162)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 15)
        Me.Label47.TabIndex = 93
        Me.Label47.Text = "Fine 92"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiMesiPartTime
        Me.EtiMesiPartTime.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiMesiPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPartTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiMesiPartTime.Location = New System.Drawing.Point(170, 140)
        Me.EtiMesiPartTime.Name = "EtiMesiPartTime"
        Me.EtiMesiPartTime.Size = New System.Drawing.Size(50, 19)
        Me.EtiMesiPartTime.TabIndex = 89
        Me.EtiMesiPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EtiAnniPartTime
        Me.EtiAnniPartTime.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiAnniPartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPartTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiAnniPartTime.Location = New System.Drawing.Point(130, 140)
        Me.EtiAnniPartTime.Name = "EtiAnniPartTime"
        Me.EtiAnniPartTime.Size = New System.Drawing.Size(35, 19)
        Me.EtiAnniPartTime.TabIndex = 88
        Me.EtiAnniPartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'CkPartTime
        Me.CkPartTime.AutoSize = True
        Me.CkPartTime.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPartTime.Checked = True
        Me.CkPartTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkPartTime.Location = New System.Drawing.Point(111, 142)
        Me.CkPartTime.Name = "CkPartTime"
        Me.CkPartTime.Size = New System.Drawing.Size(15, 14)
        Me.CkPartTime.TabIndex = 85
        Me.CkPartTime.UseVisualStyleBackColor = True
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 140)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 19)
        Me.Label31.TabIndex = 83
        Me.Label31.Text = "Part time"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label29
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 115)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(215, 20)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "Anzianità e Percentuali "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'EtiEtaAnniFineAnno
        Me.EtiEtaAnniFineAnno.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiEtaAnniFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaAnniFineAnno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiEtaAnniFineAnno.Location = New System.Drawing.Point(130, 65)
        Me.EtiEtaAnniFineAnno.Name = "EtiEtaAnniFineAnno"
        Me.EtiEtaAnniFineAnno.Size = New System.Drawing.Size(35, 19)
        Me.EtiEtaAnniFineAnno.TabIndex = 80
        Me.EtiEtaAnniFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 15)
        Me.Label21.TabIndex = 79
        Me.Label21.Text = "Età     (Fine Anno)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 47)
        Me.Label28.Margin = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 15)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Tipo Pensione"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiTipoCalcoloPensione
        Me.EtiTipoCalcoloPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiTipoCalcoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoCalcoloPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiTipoCalcoloPensione.Location = New System.Drawing.Point(130, 45)
        Me.EtiTipoCalcoloPensione.Name = "EtiTipoCalcoloPensione"
        Me.EtiTipoCalcoloPensione.Size = New System.Drawing.Size(90, 19)
        Me.EtiTipoCalcoloPensione.TabIndex = 77
        Me.EtiTipoCalcoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'EtiDataPensione
        Me.EtiDataPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiDataPensione.Location = New System.Drawing.Point(130, 25)
        Me.EtiDataPensione.Name = "EtiDataPensione"
        Me.EtiDataPensione.Size = New System.Drawing.Size(90, 19)
        Me.EtiDataPensione.TabIndex = 76
        Me.EtiDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 15)
        Me.Label20.TabIndex = 75
        Me.Label20.Text = "Data Pensione"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label68
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(6, 27)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 19)
        Me.Label68.TabIndex = 116
        Me.Label68.Text = "Data Ant / Q100"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiDataPensioneAnticipata_Q100
        Me.EtiDataPensioneAnticipata_Q100.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataPensioneAnticipata_Q100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneAnticipata_Q100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiDataPensioneAnticipata_Q100.Location = New System.Drawing.Point(118, 27)
        Me.EtiDataPensioneAnticipata_Q100.Name = "EtiDataPensioneAnticipata_Q100"
        Me.EtiDataPensioneAnticipata_Q100.Size = New System.Drawing.Size(100, 19)
        Me.EtiDataPensioneAnticipata_Q100.TabIndex = 115
        Me.EtiDataPensioneAnticipata_Q100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiDataPensioneAnticipata_Q100, "Data Pensionamento Anticiapata o Quota 100 (se possibile)")
        'Label66
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(6, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(106, 19)
        Me.Label66.TabIndex = 114
        Me.Label66.Text = "Data Vecchiaia"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'EtiDataPensioneVecchiaia
        Me.EtiDataPensioneVecchiaia.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataPensioneVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiDataPensioneVecchiaia.Location = New System.Drawing.Point(118, 5)
        Me.EtiDataPensioneVecchiaia.Name = "EtiDataPensioneVecchiaia"
        Me.EtiDataPensioneVecchiaia.Size = New System.Drawing.Size(100, 19)
        Me.EtiDataPensioneVecchiaia.TabIndex = 113
        Me.EtiDataPensioneVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel6
        Me.Panel6.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.CkOrfanoDiGuerra)
        Me.Panel6.Controls.Add(Me.CkInserisci)
        Me.Panel6.Controls.Add(Me.MesiConvenzionaliBuon)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Location = New System.Drawing.Point(5, 484)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(547, 50)
        Me.Panel6.TabIndex = 10
        'CkOrfanoDiGuerra
        Me.CkOrfanoDiGuerra.BackColor = System.Drawing.Color.Transparent
        Me.CkOrfanoDiGuerra.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkOrfanoDiGuerra.Location = New System.Drawing.Point(435, 5)
        Me.CkOrfanoDiGuerra.Name = "CkOrfanoDiGuerra"
        Me.CkOrfanoDiGuerra.Size = New System.Drawing.Size(37, 19)
        Me.CkOrfanoDiGuerra.TabIndex = 75
        Me.CkOrfanoDiGuerra.Tag = "CkInserisci"
        Me.CkOrfanoDiGuerra.UseVisualStyleBackColor = False
        'CkInserisci
        Me.CkInserisci.BackColor = System.Drawing.Color.Transparent
        Me.CkInserisci.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkInserisci.Location = New System.Drawing.Point(489, 5)
        Me.CkInserisci.Name = "CkInserisci"
        Me.CkInserisci.Size = New System.Drawing.Size(37, 19)
        Me.CkInserisci.TabIndex = 74
        Me.CkInserisci.Tag = "CkInserisci"
        Me.CkInserisci.UseVisualStyleBackColor = False
        'MesiConvenzionaliBuon
        Me.MesiConvenzionaliBuon.BackColor = System.Drawing.Color.Blue
        Me.MesiConvenzionaliBuon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MesiConvenzionaliBuon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesiConvenzionaliBuon.ForeColor = System.Drawing.Color.White
        Me.MesiConvenzionaliBuon.Location = New System.Drawing.Point(435, 26)
        Me.MesiConvenzionaliBuon.Margin = New System.Windows.Forms.Padding(5)
        Me.MesiConvenzionaliBuon.MaximumSize = New System.Drawing.Size(40, 19)
        Me.MesiConvenzionaliBuon.MaxLength = 3
        Me.MesiConvenzionaliBuon.Multiline = True
        Me.MesiConvenzionaliBuon.Name = "MesiConvenzionaliBuon"
        Me.MesiConvenzionaliBuon.Size = New System.Drawing.Size(37, 19)
        Me.MesiConvenzionaliBuon.TabIndex = 47
        Me.MesiConvenzionaliBuon.Tag = "Anni"
        Me.MesiConvenzionaliBuon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipDatiUtili.SetToolTip(Me.MesiConvenzionaliBuon, "Mesi convenzionale per tenere conto nella TFS (buonuscita)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " del preu" &
        "rolo inferiore alle ore previste per la funzione.")
        'Label33
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(416, 19)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = " &Mesi Convenzionali per il TFS (Buonuscita)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label34
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(9, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(416, 19)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "Maggiorazione Pensione Legge 336/70 (Orfani di Guerra)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel4
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.EtiTipoDataPensioneAnticipata_Q100)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.EtiDataPensioneAnticipata_Q100)
        Me.Panel4.Controls.Add(Me.EtiDataPensioneVecchiaia)
        Me.Panel4.Location = New System.Drawing.Point(558, 484)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(225, 50)
        Me.Panel4.TabIndex = 117
        'EtiTipoDataPensioneAnticipata_Q100
        Me.EtiTipoDataPensioneAnticipata_Q100.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiTipoDataPensioneAnticipata_Q100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoDataPensioneAnticipata_Q100.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoDataPensioneAnticipata_Q100.Location = New System.Drawing.Point(99, 27)
        Me.EtiTipoDataPensioneAnticipata_Q100.Name = "EtiTipoDataPensioneAnticipata_Q100"
        Me.EtiTipoDataPensioneAnticipata_Q100.Size = New System.Drawing.Size(18, 19)
        Me.EtiTipoDataPensioneAnticipata_Q100.TabIndex = 117
        Me.EtiTipoDataPensioneAnticipata_Q100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipDatiUtili.SetToolTip(Me.EtiTipoDataPensioneAnticipata_Q100, "F:  Legge Fornero" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Q: Quota 100")
        'BarraStato
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 537)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Messaggio, Me.Tipo, Me.Quota, Me.CodiceDipende, Me.StatusBarPanel1})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(788, 25)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 118
        'Messaggio
        Me.Messaggio.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Messaggio.Name = "Messaggio"
        Me.Messaggio.Text = "Pronto"
        Me.Messaggio.Width = 500
        'Tipo
        Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.Tipo.Width = 50
        'Quota
        Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Quota.Name = "Quota"
        Me.Quota.Width = 50
        'CodiceDipende
        Me.CodiceDipende.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.CodiceDipende.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.CodiceDipende.Name = "CodiceDipende"
        'StatusBarPanel1
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.StatusBarPanel1.Text = "GG"
        'GrdDatiUtiliPensione
        Me.GrdDatiUtiliPensione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiUtiliPensione.Location = New System.Drawing.Point(-2, 650)
        Me.GrdDatiUtiliPensione.Name = "GrdDatiUtiliPensione"
        Me.GrdDatiUtiliPensione.Size = New System.Drawing.Size(778, 90)
        Me.GrdDatiUtiliPensione.TabIndex = 119
        Me.GrdDatiUtiliPensione.Visible = False
        'CmdStampaQuadro
        Me.CmdStampaQuadro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdStampaQuadro.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaQuadro.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaQuadro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaQuadro.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaQuadro.Location = New System.Drawing.Point(660, 537)
        Me.CmdStampaQuadro.Name = "CmdStampaQuadro"
        Me.CmdStampaQuadro.Size = New System.Drawing.Size(128, 24)
        Me.CmdStampaQuadro.TabIndex = 129
        Me.CmdStampaQuadro.Text = "Stampa Quadro"
        Me.CmdStampaQuadro.UseVisualStyleBackColor = False
        'FrmServiziUtiliPensione
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(788, 562)
        Me.Controls.Add(Me.CmdStampaQuadro)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Quadro_Testi)
        Me.Controls.Add(Me.GrdDatiUtiliPensione)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmServiziUtiliPensione"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.[Show]
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servizi Utili Pensione"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Quadro_Testi.ResumeLayout(False)
        Me.Quadro_Testi.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.Messaggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodiceDipende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdDatiUtiliPensione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
