Partial Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdDatiInizialiCarriera = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtGiorniFunzione = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtGiorniEconomici = New System.Windows.Forms.TextBox()
        Me.TxtGiorniGiuridici = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EtiDataCalcolo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMesiFunzione = New System.Windows.Forms.TextBox()
        Me.TxtAnniFunzione = New System.Windows.Forms.TextBox()
        Me.TxtMesiEconomici = New System.Windows.Forms.TextBox()
        Me.TxtAnniEconomici = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtMesiGiuridici = New System.Windows.Forms.TextBox()
        Me.TxtAnniGiuridici = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiStipGodRespAmm2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiDifStipRes = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EtiStipMatRes01 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.EtiMatStipRes01 = New System.Windows.Forms.Label()
        Me.EtiStipTotAssegn = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EtiStipInRespAmm1 = New System.Windows.Forms.Label()
        Me.EtiStipMatRes = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.EtiStipInquadroIniziale01 = New System.Windows.Forms.Label()
        Me.EtiMesiClasse = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.EtiRateoMatStipRes = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.EtiMesiMaturati = New System.Windows.Forms.Label()
        Me.EtiDiffStipIn7001 = New System.Windows.Forms.Label()
        Me.EtiStipInquadroIniziale = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EtiStipClasseSuccRes2 = New System.Windows.Forms.Label()
        Me.EtiStipInRespAmm01 = New System.Windows.Forms.Label()
        Me.EtiStipGodRespAmm1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EtiAnniTemp = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EtiDifStipDir1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.EtiDiffStipTemporizza1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EtiClasseDirSup = New System.Windows.Forms.Label()
        Me.EtiMesiTemp = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EtiGiorniTemp = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiGiorniTot = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.EtiMesiTot = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.EtiAnniTot = New System.Windows.Forms.Label()
        Me.EtiGiorniTemp1 = New System.Windows.Forms.Label()
        Me.EtiAnniTemp1 = New System.Windows.Forms.Label()
        Me.EtiMesiTemp1 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.EtiClasseDirInf1 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.EtiDataCambioClasse = New System.Windows.Forms.Label()
        Me.EtiClasseAssegnata = New System.Windows.Forms.Label()
        Me.EtiAdPesona = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.EtiGiorniDellaClasse1i = New System.Windows.Forms.Label()
        Me.EtiGiorniMaturati = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.EtiDiffStipTemporizza = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.EtiDifStipDir = New System.Windows.Forms.Label()
        Me.EtiClasseDirInf = New System.Windows.Forms.Label()
        Me.EtiStipInfDir = New System.Windows.Forms.Label()
        Me.EtiGiorniDellaClasse = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.EtiStipSupDir = New System.Windows.Forms.Label()
        Me.EtiGiorniDellaClasse1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.EtiDiffStipIn70 = New System.Windows.Forms.Label()
        Me.EtiStipInRespAmm = New System.Windows.Forms.Label()
        Me.EtiStipClasseSuccRes = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EtiDiffStipIn = New System.Windows.Forms.Label()
        Me.EtiStipInDirettAmm = New System.Windows.Forms.Label()
        Me.EtiStipGodRespAmm = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdDatiInizialiCarriera)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(837, 36)
        Me.Panel1.TabIndex = 8
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(441, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(147, 32)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(294, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(147, 32)
        Me.CmdInserisci.TabIndex = 2
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(147, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(147, 32)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdDatiInizialiCarriera
        '
        Me.CmdDatiInizialiCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDatiInizialiCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdDatiInizialiCarriera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDatiInizialiCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDatiInizialiCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdDatiInizialiCarriera.Location = New System.Drawing.Point(0, 0)
        Me.CmdDatiInizialiCarriera.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdDatiInizialiCarriera.Name = "CmdDatiInizialiCarriera"
        Me.CmdDatiInizialiCarriera.Size = New System.Drawing.Size(147, 32)
        Me.CmdDatiInizialiCarriera.TabIndex = 1
        Me.CmdDatiInizialiCarriera.Text = "Dati Iniziali"
        Me.CmdDatiInizialiCarriera.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(685, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(148, 32)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniFunzione)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniEconomici)
        Me.GroupBox2.Controls.Add(Me.TxtGiorniGiuridici)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.EtiDataCalcolo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtMesiFunzione)
        Me.GroupBox2.Controls.Add(Me.TxtAnniFunzione)
        Me.GroupBox2.Controls.Add(Me.TxtMesiEconomici)
        Me.GroupBox2.Controls.Add(Me.TxtAnniEconomici)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtMesiGiuridici)
        Me.GroupBox2.Controls.Add(Me.TxtAnniGiuridici)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(815, 100)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(756, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 22)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "GG"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtGiorniFunzione
        '
        Me.TxtGiorniFunzione.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniFunzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniFunzione.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniFunzione.Location = New System.Drawing.Point(756, 38)
        Me.TxtGiorniFunzione.MaxLength = 15
        Me.TxtGiorniFunzione.Name = "TxtGiorniFunzione"
        Me.TxtGiorniFunzione.Size = New System.Drawing.Size(35, 22)
        Me.TxtGiorniFunzione.TabIndex = 51
        Me.TxtGiorniFunzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(442, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 22)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "GG"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtGiorniEconomici
        '
        Me.TxtGiorniEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniEconomici.Location = New System.Drawing.Point(442, 60)
        Me.TxtGiorniEconomici.MaxLength = 15
        Me.TxtGiorniEconomici.Name = "TxtGiorniEconomici"
        Me.TxtGiorniEconomici.Size = New System.Drawing.Size(35, 22)
        Me.TxtGiorniEconomici.TabIndex = 49
        Me.TxtGiorniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtGiorniGiuridici
        '
        Me.TxtGiorniGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniGiuridici.Location = New System.Drawing.Point(442, 35)
        Me.TxtGiorniGiuridici.MaxLength = 15
        Me.TxtGiorniGiuridici.Name = "TxtGiorniGiuridici"
        Me.TxtGiorniGiuridici.Size = New System.Drawing.Size(35, 22)
        Me.TxtGiorniGiuridici.TabIndex = 48
        Me.TxtGiorniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(675, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 22)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "AA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(715, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 22)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "MM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EtiDataCalcolo
        '
        Me.EtiDataCalcolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataCalcolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCalcolo.Location = New System.Drawing.Point(24, 35)
        Me.EtiDataCalcolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataCalcolo.Name = "EtiDataCalcolo"
        Me.EtiDataCalcolo.Size = New System.Drawing.Size(141, 22)
        Me.EtiDataCalcolo.TabIndex = 45
        Me.EtiDataCalcolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 22)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Data Calcolo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(503, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 22)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Anzianità"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(189, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 22)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Anzianità"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(361, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 22)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "AA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(401, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 22)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "MM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtMesiFunzione
        '
        Me.TxtMesiFunzione.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiFunzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiFunzione.ForeColor = System.Drawing.Color.White
        Me.TxtMesiFunzione.Location = New System.Drawing.Point(715, 38)
        Me.TxtMesiFunzione.MaxLength = 15
        Me.TxtMesiFunzione.Name = "TxtMesiFunzione"
        Me.TxtMesiFunzione.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiFunzione.TabIndex = 6
        Me.TxtMesiFunzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniFunzione
        '
        Me.TxtAnniFunzione.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniFunzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniFunzione.ForeColor = System.Drawing.Color.White
        Me.TxtAnniFunzione.Location = New System.Drawing.Point(675, 38)
        Me.TxtAnniFunzione.MaxLength = 15
        Me.TxtAnniFunzione.Name = "TxtAnniFunzione"
        Me.TxtAnniFunzione.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniFunzione.TabIndex = 5
        Me.TxtAnniFunzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiEconomici
        '
        Me.TxtMesiEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiEconomici.Location = New System.Drawing.Point(401, 60)
        Me.TxtMesiEconomici.MaxLength = 15
        Me.TxtMesiEconomici.Name = "TxtMesiEconomici"
        Me.TxtMesiEconomici.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiEconomici.TabIndex = 4
        Me.TxtMesiEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniEconomici
        '
        Me.TxtAnniEconomici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniEconomici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniEconomici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniEconomici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniEconomici.Location = New System.Drawing.Point(361, 60)
        Me.TxtAnniEconomici.MaxLength = 15
        Me.TxtAnniEconomici.Name = "TxtAnniEconomici"
        Me.TxtAnniEconomici.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniEconomici.TabIndex = 3
        Me.TxtAnniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(503, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 22)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Nella Funzione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMesiGiuridici
        '
        Me.TxtMesiGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtMesiGiuridici.Location = New System.Drawing.Point(401, 35)
        Me.TxtMesiGiuridici.MaxLength = 15
        Me.TxtMesiGiuridici.Name = "TxtMesiGiuridici"
        Me.TxtMesiGiuridici.Size = New System.Drawing.Size(35, 22)
        Me.TxtMesiGiuridici.TabIndex = 2
        Me.TxtMesiGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniGiuridici
        '
        Me.TxtAnniGiuridici.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniGiuridici.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniGiuridici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniGiuridici.ForeColor = System.Drawing.Color.White
        Me.TxtAnniGiuridici.Location = New System.Drawing.Point(361, 35)
        Me.TxtAnniGiuridici.MaxLength = 15
        Me.TxtAnniGiuridici.Name = "TxtAnniGiuridici"
        Me.TxtAnniGiuridici.Size = New System.Drawing.Size(35, 22)
        Me.TxtAnniGiuridici.TabIndex = 1
        Me.TxtAnniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(189, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 22)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Solo Economica"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(189, 35)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Giuridica ed economica"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(516, 5)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 22)
        Me.Label28.TabIndex = 100
        Me.Label28.Text = "+"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(375, 31)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 22)
        Me.Label29.TabIndex = 99
        Me.Label29.Text = "="
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipGodRespAmm2
        '
        Me.EtiStipGodRespAmm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipGodRespAmm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipGodRespAmm2.Location = New System.Drawing.Point(271, 31)
        Me.EtiStipGodRespAmm2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipGodRespAmm2.Name = "EtiStipGodRespAmm2"
        Me.EtiStipGodRespAmm2.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipGodRespAmm2.Size = New System.Drawing.Size(100, 22)
        Me.EtiStipGodRespAmm2.TabIndex = 98
        Me.EtiStipGodRespAmm2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(242, 31)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 22)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "-"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(669, 5)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 22)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "="
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDifStipRes
        '
        Me.EtiDifStipRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDifStipRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDifStipRes.Location = New System.Drawing.Point(407, 31)
        Me.EtiDifStipRes.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDifStipRes.Name = "EtiDifStipRes"
        Me.EtiDifStipRes.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDifStipRes.Size = New System.Drawing.Size(105, 22)
        Me.EtiDifStipRes.TabIndex = 92
        Me.EtiDifStipRes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.EtiStipMatRes01)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.EtiMatStipRes01)
        Me.Panel4.Controls.Add(Me.EtiStipTotAssegn)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.EtiStipInRespAmm1)
        Me.Panel4.Controls.Add(Me.EtiStipMatRes)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Controls.Add(Me.EtiStipInquadroIniziale01)
        Me.Panel4.Controls.Add(Me.EtiMesiClasse)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.EtiRateoMatStipRes)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.EtiMesiMaturati)
        Me.Panel4.Controls.Add(Me.EtiDifStipRes)
        Me.Panel4.Controls.Add(Me.EtiDiffStipIn7001)
        Me.Panel4.Controls.Add(Me.EtiStipInquadroIniziale)
        Me.Panel4.Controls.Add(Me.EtiStipGodRespAmm2)
        Me.Panel4.Controls.Add(Me.Label44)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.EtiStipClasseSuccRes2)
        Me.Panel4.Controls.Add(Me.EtiStipInRespAmm01)
        Me.Panel4.Controls.Add(Me.EtiStipGodRespAmm1)
        Me.Panel4.Location = New System.Drawing.Point(12, 242)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(813, 116)
        Me.Panel4.TabIndex = 101
        '
        'EtiStipMatRes01
        '
        Me.EtiStipMatRes01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipMatRes01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipMatRes01.Location = New System.Drawing.Point(407, 84)
        Me.EtiStipMatRes01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipMatRes01.Name = "EtiStipMatRes01"
        Me.EtiStipMatRes01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipMatRes01.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipMatRes01.TabIndex = 116
        Me.EtiStipMatRes01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(515, 84)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(35, 22)
        Me.Label59.TabIndex = 115
        Me.Label59.Text = "+"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMatStipRes01
        '
        Me.EtiMatStipRes01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMatStipRes01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMatStipRes01.Location = New System.Drawing.Point(554, 84)
        Me.EtiMatStipRes01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMatStipRes01.Name = "EtiMatStipRes01"
        Me.EtiMatStipRes01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMatStipRes01.Size = New System.Drawing.Size(110, 22)
        Me.EtiMatStipRes01.TabIndex = 112
        Me.EtiMatStipRes01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipTotAssegn
        '
        Me.EtiStipTotAssegn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipTotAssegn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipTotAssegn.Location = New System.Drawing.Point(697, 84)
        Me.EtiStipTotAssegn.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipTotAssegn.Name = "EtiStipTotAssegn"
        Me.EtiStipTotAssegn.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipTotAssegn.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipTotAssegn.TabIndex = 113
        Me.EtiStipTotAssegn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(668, 84)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(25, 22)
        Me.Label62.TabIndex = 114
        Me.Label62.Text = "="
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(515, 57)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(35, 22)
        Me.Label55.TabIndex = 111
        Me.Label55.Text = "-"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipInRespAmm1
        '
        Me.EtiStipInRespAmm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInRespAmm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInRespAmm1.Location = New System.Drawing.Point(554, 57)
        Me.EtiStipInRespAmm1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInRespAmm1.Name = "EtiStipInRespAmm1"
        Me.EtiStipInRespAmm1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInRespAmm1.Size = New System.Drawing.Size(110, 22)
        Me.EtiStipInRespAmm1.TabIndex = 108
        Me.EtiStipInRespAmm1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipMatRes
        '
        Me.EtiStipMatRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipMatRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipMatRes.Location = New System.Drawing.Point(697, 57)
        Me.EtiStipMatRes.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipMatRes.Name = "EtiStipMatRes"
        Me.EtiStipMatRes.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipMatRes.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipMatRes.TabIndex = 109
        Me.EtiStipMatRes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(668, 57)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(25, 22)
        Me.Label58.TabIndex = 110
        Me.Label58.Text = "="
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(375, 84)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(25, 22)
        Me.Label53.TabIndex = 107
        Me.Label53.Text = "+"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiStipInquadroIniziale01
        '
        Me.EtiStipInquadroIniziale01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipInquadroIniziale01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInquadroIniziale01.Location = New System.Drawing.Point(271, 84)
        Me.EtiStipInquadroIniziale01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInquadroIniziale01.Name = "EtiStipInquadroIniziale01"
        Me.EtiStipInquadroIniziale01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInquadroIniziale01.Size = New System.Drawing.Size(100, 22)
        Me.EtiStipInquadroIniziale01.TabIndex = 106
        Me.EtiStipInquadroIniziale01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiClasse
        '
        Me.EtiMesiClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiClasse.Location = New System.Drawing.Point(619, 31)
        Me.EtiMesiClasse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiClasse.Name = "EtiMesiClasse"
        Me.EtiMesiClasse.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiClasse.Size = New System.Drawing.Size(45, 22)
        Me.EtiMesiClasse.TabIndex = 105
        Me.EtiMesiClasse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(669, 31)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 22)
        Me.Label40.TabIndex = 104
        Me.Label40.Text = "="
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiRateoMatStipRes
        '
        Me.EtiRateoMatStipRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRateoMatStipRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRateoMatStipRes.Location = New System.Drawing.Point(698, 31)
        Me.EtiRateoMatStipRes.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRateoMatStipRes.Name = "EtiRateoMatStipRes"
        Me.EtiRateoMatStipRes.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiRateoMatStipRes.Size = New System.Drawing.Size(105, 22)
        Me.EtiRateoMatStipRes.TabIndex = 103
        Me.EtiRateoMatStipRes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(602, 31)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 22)
        Me.Label39.TabIndex = 102
        Me.Label39.Text = "/"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(516, 31)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 22)
        Me.Label38.TabIndex = 101
        Me.Label38.Text = "*"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(4, 84)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(263, 22)
        Me.Label50.TabIndex = 84
        Me.Label50.Text = "Stipendio Assegnato"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiMaturati
        '
        Me.EtiMesiMaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiMaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiMaturati.Location = New System.Drawing.Point(555, 31)
        Me.EtiMesiMaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiMaturati.Name = "EtiMesiMaturati"
        Me.EtiMesiMaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiMaturati.Size = New System.Drawing.Size(45, 22)
        Me.EtiMesiMaturati.TabIndex = 81
        Me.EtiMesiMaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiffStipIn7001
        '
        Me.EtiDiffStipIn7001.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiffStipIn7001.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStipIn7001.Location = New System.Drawing.Point(555, 5)
        Me.EtiDiffStipIn7001.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStipIn7001.Name = "EtiDiffStipIn7001"
        Me.EtiDiffStipIn7001.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStipIn7001.Size = New System.Drawing.Size(110, 22)
        Me.EtiDiffStipIn7001.TabIndex = 82
        Me.EtiDiffStipIn7001.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInquadroIniziale
        '
        Me.EtiStipInquadroIniziale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInquadroIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInquadroIniziale.Location = New System.Drawing.Point(698, 5)
        Me.EtiStipInquadroIniziale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInquadroIniziale.Name = "EtiStipInquadroIniziale"
        Me.EtiStipInquadroIniziale.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInquadroIniziale.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipInquadroIniziale.TabIndex = 83
        Me.EtiStipInquadroIniziale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 5)
        Me.Label44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(394, 22)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Stipendio Inquadramento inziale DSGA"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 31)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(128, 22)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Rateo Maturato"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(6, 57)
        Me.Label46.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(394, 22)
        Me.Label46.TabIndex = 48
        Me.Label46.Text = "Anzianità maturata  Resp. Amm. vo"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiStipClasseSuccRes2
        '
        Me.EtiStipClasseSuccRes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipClasseSuccRes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipClasseSuccRes2.Location = New System.Drawing.Point(138, 31)
        Me.EtiStipClasseSuccRes2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipClasseSuccRes2.Name = "EtiStipClasseSuccRes2"
        Me.EtiStipClasseSuccRes2.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipClasseSuccRes2.Size = New System.Drawing.Size(100, 22)
        Me.EtiStipClasseSuccRes2.TabIndex = 68
        Me.EtiStipClasseSuccRes2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInRespAmm01
        '
        Me.EtiStipInRespAmm01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInRespAmm01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInRespAmm01.Location = New System.Drawing.Point(407, 5)
        Me.EtiStipInRespAmm01.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInRespAmm01.Name = "EtiStipInRespAmm01"
        Me.EtiStipInRespAmm01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInRespAmm01.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipInRespAmm01.TabIndex = 73
        Me.EtiStipInRespAmm01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipGodRespAmm1
        '
        Me.EtiStipGodRespAmm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipGodRespAmm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipGodRespAmm1.Location = New System.Drawing.Point(407, 57)
        Me.EtiStipGodRespAmm1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipGodRespAmm1.Name = "EtiStipGodRespAmm1"
        Me.EtiStipGodRespAmm1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipGodRespAmm1.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipGodRespAmm1.TabIndex = 77
        Me.EtiStipGodRespAmm1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.EtiAnniTemp)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.EtiDifStipDir1)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.EtiDiffStipTemporizza1)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.EtiClasseDirSup)
        Me.Panel5.Controls.Add(Me.EtiMesiTemp)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.EtiGiorniTemp)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.EtiGiorniTot)
        Me.Panel5.Controls.Add(Me.Label108)
        Me.Panel5.Controls.Add(Me.EtiMesiTot)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.Label111)
        Me.Panel5.Controls.Add(Me.EtiAnniTot)
        Me.Panel5.Controls.Add(Me.EtiGiorniTemp1)
        Me.Panel5.Controls.Add(Me.EtiAnniTemp1)
        Me.Panel5.Controls.Add(Me.EtiMesiTemp1)
        Me.Panel5.Controls.Add(Me.Label104)
        Me.Panel5.Controls.Add(Me.Label105)
        Me.Panel5.Controls.Add(Me.Label106)
        Me.Panel5.Controls.Add(Me.Label73)
        Me.Panel5.Controls.Add(Me.EtiClasseDirInf1)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.EtiDataCambioClasse)
        Me.Panel5.Controls.Add(Me.EtiClasseAssegnata)
        Me.Panel5.Controls.Add(Me.EtiAdPesona)
        Me.Panel5.Controls.Add(Me.Label100)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.Label93)
        Me.Panel5.Controls.Add(Me.EtiGiorniDellaClasse1i)
        Me.Panel5.Controls.Add(Me.EtiGiorniMaturati)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.Label74)
        Me.Panel5.Controls.Add(Me.EtiDiffStipTemporizza)
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Controls.Add(Me.EtiDifStipDir)
        Me.Panel5.Controls.Add(Me.EtiClasseDirInf)
        Me.Panel5.Controls.Add(Me.EtiStipInfDir)
        Me.Panel5.Controls.Add(Me.EtiGiorniDellaClasse)
        Me.Panel5.Controls.Add(Me.Label88)
        Me.Panel5.Controls.Add(Me.Label89)
        Me.Panel5.Controls.Add(Me.Label91)
        Me.Panel5.Controls.Add(Me.EtiStipSupDir)
        Me.Panel5.Controls.Add(Me.EtiGiorniDellaClasse1)
        Me.Panel5.Location = New System.Drawing.Point(12, 364)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(813, 222)
        Me.Panel5.TabIndex = 117
        '
        'EtiAnniTemp
        '
        Me.EtiAnniTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTemp.Location = New System.Drawing.Point(595, 55)
        Me.EtiAnniTemp.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTemp.Name = "EtiAnniTemp"
        Me.EtiAnniTemp.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniTemp.Size = New System.Drawing.Size(49, 22)
        Me.EtiAnniTemp.TabIndex = 152
        Me.EtiAnniTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(470, 56)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 22)
        Me.Label20.TabIndex = 151
        Me.Label20.Text = "="
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDifStipDir1
        '
        Me.EtiDifStipDir1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDifStipDir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDifStipDir1.Location = New System.Drawing.Point(360, 56)
        Me.EtiDifStipDir1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDifStipDir1.Name = "EtiDifStipDir1"
        Me.EtiDifStipDir1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDifStipDir1.Size = New System.Drawing.Size(105, 22)
        Me.EtiDifStipDir1.TabIndex = 150
        Me.EtiDifStipDir1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(338, 59)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 22)
        Me.Label18.TabIndex = 117
        Me.Label18.Text = "/"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiffStipTemporizza1
        '
        Me.EtiDiffStipTemporizza1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiffStipTemporizza1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStipTemporizza1.Location = New System.Drawing.Point(130, 55)
        Me.EtiDiffStipTemporizza1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStipTemporizza1.Name = "EtiDiffStipTemporizza1"
        Me.EtiDiffStipTemporizza1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStipTemporizza1.Size = New System.Drawing.Size(73, 22)
        Me.EtiDiffStipTemporizza1.TabIndex = 149
        Me.EtiDiffStipTemporizza1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(406, 31)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(287, 22)
        Me.Label16.TabIndex = 148
        Me.Label16.Text = "Differenza da temporizzare"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(406, 4)
        Me.Label15.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(218, 22)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "Stipendio Inferiore DSGA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiClasseDirSup
        '
        Me.EtiClasseDirSup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseDirSup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseDirSup.Location = New System.Drawing.Point(221, 4)
        Me.EtiClasseDirSup.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseDirSup.Name = "EtiClasseDirSup"
        Me.EtiClasseDirSup.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiClasseDirSup.Size = New System.Drawing.Size(72, 22)
        Me.EtiClasseDirSup.TabIndex = 146
        Me.EtiClasseDirSup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiTemp
        '
        Me.EtiMesiTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTemp.Location = New System.Drawing.Point(702, 57)
        Me.EtiMesiTemp.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTemp.Name = "EtiMesiTemp"
        Me.EtiMesiTemp.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiTemp.Size = New System.Drawing.Size(52, 22)
        Me.EtiMesiTemp.TabIndex = 145
        Me.EtiMesiTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(646, 57)
        Me.Label14.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label14.Size = New System.Drawing.Size(54, 22)
        Me.Label14.TabIndex = 144
        Me.Label14.Text = "Mesi"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniTemp
        '
        Me.EtiGiorniTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTemp.Location = New System.Drawing.Point(704, 84)
        Me.EtiGiorniTemp.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTemp.Name = "EtiGiorniTemp"
        Me.EtiGiorniTemp.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniTemp.Size = New System.Drawing.Size(43, 22)
        Me.EtiGiorniTemp.TabIndex = 143
        Me.EtiGiorniTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(749, 84)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label13.Size = New System.Drawing.Size(54, 22)
        Me.Label13.TabIndex = 142
        Me.Label13.Text = "Giorni"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniTot
        '
        Me.EtiGiorniTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTot.Location = New System.Drawing.Point(554, 134)
        Me.EtiGiorniTot.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTot.Name = "EtiGiorniTot"
        Me.EtiGiorniTot.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniTot.Size = New System.Drawing.Size(63, 22)
        Me.EtiGiorniTot.TabIndex = 140
        Me.EtiGiorniTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(525, 134)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(25, 22)
        Me.Label108.TabIndex = 141
        Me.Label108.Text = "="
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiTot
        '
        Me.EtiMesiTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTot.Location = New System.Drawing.Point(554, 107)
        Me.EtiMesiTot.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTot.Name = "EtiMesiTot"
        Me.EtiMesiTot.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiTot.Size = New System.Drawing.Size(63, 22)
        Me.EtiMesiTot.TabIndex = 138
        Me.EtiMesiTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(525, 107)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(25, 22)
        Me.Label110.TabIndex = 139
        Me.Label110.Text = "="
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(526, 81)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(25, 22)
        Me.Label111.TabIndex = 137
        Me.Label111.Text = "="
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTot
        '
        Me.EtiAnniTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTot.Location = New System.Drawing.Point(555, 81)
        Me.EtiAnniTot.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTot.Name = "EtiAnniTot"
        Me.EtiAnniTot.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniTot.Size = New System.Drawing.Size(62, 22)
        Me.EtiAnniTot.TabIndex = 136
        Me.EtiAnniTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniTemp1
        '
        Me.EtiGiorniTemp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTemp1.Location = New System.Drawing.Point(445, 134)
        Me.EtiGiorniTemp1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTemp1.Name = "EtiGiorniTemp1"
        Me.EtiGiorniTemp1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniTemp1.Size = New System.Drawing.Size(72, 22)
        Me.EtiGiorniTemp1.TabIndex = 135
        Me.EtiGiorniTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAnniTemp1
        '
        Me.EtiAnniTemp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTemp1.Location = New System.Drawing.Point(445, 81)
        Me.EtiAnniTemp1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTemp1.Name = "EtiAnniTemp1"
        Me.EtiAnniTemp1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAnniTemp1.Size = New System.Drawing.Size(72, 22)
        Me.EtiAnniTemp1.TabIndex = 134
        Me.EtiAnniTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiTemp1
        '
        Me.EtiMesiTemp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTemp1.Location = New System.Drawing.Point(445, 107)
        Me.EtiMesiTemp1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTemp1.Name = "EtiMesiTemp1"
        Me.EtiMesiTemp1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiMesiTemp1.Size = New System.Drawing.Size(72, 22)
        Me.EtiMesiTemp1.TabIndex = 133
        Me.EtiMesiTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(405, 134)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(35, 22)
        Me.Label104.TabIndex = 132
        Me.Label104.Text = "+"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(405, 107)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(35, 22)
        Me.Label105.TabIndex = 131
        Me.Label105.Text = "+"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(406, 81)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(35, 25)
        Me.Label106.TabIndex = 130
        Me.Label106.Text = "+"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(328, 134)
        Me.Label73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label73.Size = New System.Drawing.Size(72, 22)
        Me.Label73.TabIndex = 129
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiClasseDirInf1
        '
        Me.EtiClasseDirInf1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiClasseDirInf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseDirInf1.Location = New System.Drawing.Point(328, 81)
        Me.EtiClasseDirInf1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseDirInf1.Name = "EtiClasseDirInf1"
        Me.EtiClasseDirInf1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiClasseDirInf1.Size = New System.Drawing.Size(72, 22)
        Me.EtiClasseDirInf1.TabIndex = 128
        Me.EtiClasseDirInf1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(328, 107)
        Me.Label96.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label96.Size = New System.Drawing.Size(72, 22)
        Me.Label96.TabIndex = 127
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataCambioClasse
        '
        Me.EtiDataCambioClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataCambioClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCambioClasse.Location = New System.Drawing.Point(271, 188)
        Me.EtiDataCambioClasse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataCambioClasse.Name = "EtiDataCambioClasse"
        Me.EtiDataCambioClasse.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDataCambioClasse.Size = New System.Drawing.Size(100, 22)
        Me.EtiDataCambioClasse.TabIndex = 126
        Me.EtiDataCambioClasse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiClasseAssegnata
        '
        Me.EtiClasseAssegnata.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseAssegnata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseAssegnata.Location = New System.Drawing.Point(271, 161)
        Me.EtiClasseAssegnata.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseAssegnata.Name = "EtiClasseAssegnata"
        Me.EtiClasseAssegnata.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiClasseAssegnata.Size = New System.Drawing.Size(100, 22)
        Me.EtiClasseAssegnata.TabIndex = 125
        Me.EtiClasseAssegnata.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdPesona
        '
        Me.EtiAdPesona.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdPesona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdPesona.Location = New System.Drawing.Point(697, 161)
        Me.EtiAdPesona.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAdPesona.Name = "EtiAdPesona"
        Me.EtiAdPesona.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiAdPesona.Size = New System.Drawing.Size(105, 22)
        Me.EtiAdPesona.TabIndex = 124
        Me.EtiAdPesona.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(409, 161)
        Me.Label100.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(285, 22)
        Me.Label100.TabIndex = 123
        Me.Label100.Text = "Importo ad personam"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(2, 188)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(263, 22)
        Me.Label98.TabIndex = 122
        Me.Label98.Text = "Data Prossimo Cambio Classe"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(4, 161)
        Me.Label99.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(263, 22)
        Me.Label99.TabIndex = 121
        Me.Label99.Text = "Classe Assegnata"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(271, 134)
        Me.Label97.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label97.Size = New System.Drawing.Size(54, 22)
        Me.Label97.TabIndex = 119
        Me.Label97.Text = "Giorni"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(271, 107)
        Me.Label93.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label93.Size = New System.Drawing.Size(54, 22)
        Me.Label93.TabIndex = 117
        Me.Label93.Text = "Mesi"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniDellaClasse1i
        '
        Me.EtiGiorniDellaClasse1i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniDellaClasse1i.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniDellaClasse1i.Location = New System.Drawing.Point(661, 118)
        Me.EtiGiorniDellaClasse1i.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniDellaClasse1i.Name = "EtiGiorniDellaClasse1i"
        Me.EtiGiorniDellaClasse1i.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniDellaClasse1i.Size = New System.Drawing.Size(110, 22)
        Me.EtiGiorniDellaClasse1i.TabIndex = 108
        Me.EtiGiorniDellaClasse1i.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniMaturati
        '
        Me.EtiGiorniMaturati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniMaturati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniMaturati.Location = New System.Drawing.Point(502, 56)
        Me.EtiGiorniMaturati.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniMaturati.Name = "EtiGiorniMaturati"
        Me.EtiGiorniMaturati.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniMaturati.Size = New System.Drawing.Size(58, 22)
        Me.EtiGiorniMaturati.TabIndex = 109
        Me.EtiGiorniMaturati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(565, 53)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(25, 22)
        Me.Label72.TabIndex = 110
        Me.Label72.Text = "="
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(271, 81)
        Me.Label74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label74.Size = New System.Drawing.Size(54, 22)
        Me.Label74.TabIndex = 106
        Me.Label74.Text = "Anni"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiffStipTemporizza
        '
        Me.EtiDiffStipTemporizza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffStipTemporizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStipTemporizza.Location = New System.Drawing.Point(698, 30)
        Me.EtiDiffStipTemporizza.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStipTemporizza.Name = "EtiDiffStipTemporizza"
        Me.EtiDiffStipTemporizza.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStipTemporizza.Size = New System.Drawing.Size(105, 22)
        Me.EtiDiffStipTemporizza.TabIndex = 103
        Me.EtiDiffStipTemporizza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(220, 56)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 22)
        Me.Label79.TabIndex = 101
        Me.Label79.Text = "*"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(4, 81)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(263, 22)
        Me.Label80.TabIndex = 84
        Me.Label80.Text = "Anzianità assegnata"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDifStipDir
        '
        Me.EtiDifStipDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDifStipDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDifStipDir.Location = New System.Drawing.Point(296, 31)
        Me.EtiDifStipDir.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDifStipDir.Name = "EtiDifStipDir"
        Me.EtiDifStipDir.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDifStipDir.Size = New System.Drawing.Size(105, 22)
        Me.EtiDifStipDir.TabIndex = 92
        Me.EtiDifStipDir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiClasseDirInf
        '
        Me.EtiClasseDirInf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseDirInf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseDirInf.Location = New System.Drawing.Point(635, 4)
        Me.EtiClasseDirInf.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseDirInf.Name = "EtiClasseDirInf"
        Me.EtiClasseDirInf.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiClasseDirInf.Size = New System.Drawing.Size(59, 22)
        Me.EtiClasseDirInf.TabIndex = 82
        Me.EtiClasseDirInf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInfDir
        '
        Me.EtiStipInfDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInfDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInfDir.Location = New System.Drawing.Point(698, 4)
        Me.EtiStipInfDir.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInfDir.Name = "EtiStipInfDir"
        Me.EtiStipInfDir.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInfDir.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipInfDir.TabIndex = 83
        Me.EtiStipInfDir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniDellaClasse
        '
        Me.EtiGiorniDellaClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniDellaClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniDellaClasse.Location = New System.Drawing.Point(221, 30)
        Me.EtiGiorniDellaClasse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniDellaClasse.Name = "EtiGiorniDellaClasse"
        Me.EtiGiorniDellaClasse.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniDellaClasse.Size = New System.Drawing.Size(72, 22)
        Me.EtiGiorniDellaClasse.TabIndex = 98
        Me.EtiGiorniDellaClasse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(6, 4)
        Me.Label88.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(197, 22)
        Me.Label88.TabIndex = 45
        Me.Label88.Text = "Stipendio Superiore DSGA"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 30)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(197, 22)
        Me.Label89.TabIndex = 47
        Me.Label89.Text = "Differenza della Classe"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 55)
        Me.Label91.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(119, 22)
        Me.Label91.TabIndex = 48
        Me.Label91.Text = "Giorni Maturati"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiStipSupDir
        '
        Me.EtiStipSupDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipSupDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipSupDir.Location = New System.Drawing.Point(296, 4)
        Me.EtiStipSupDir.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipSupDir.Name = "EtiStipSupDir"
        Me.EtiStipSupDir.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipSupDir.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipSupDir.TabIndex = 73
        Me.EtiStipSupDir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiGiorniDellaClasse1
        '
        Me.EtiGiorniDellaClasse1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniDellaClasse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniDellaClasse1.Location = New System.Drawing.Point(260, 57)
        Me.EtiGiorniDellaClasse1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniDellaClasse1.Name = "EtiGiorniDellaClasse1"
        Me.EtiGiorniDellaClasse1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiGiorniDellaClasse1.Size = New System.Drawing.Size(65, 22)
        Me.EtiGiorniDellaClasse1.TabIndex = 77
        Me.EtiGiorniDellaClasse1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.EtiDiffStipIn70)
        Me.Panel3.Controls.Add(Me.EtiStipInRespAmm)
        Me.Panel3.Controls.Add(Me.EtiStipClasseSuccRes)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.EtiDiffStipIn)
        Me.Panel3.Controls.Add(Me.EtiStipInDirettAmm)
        Me.Panel3.Controls.Add(Me.EtiStipGodRespAmm)
        Me.Panel3.Location = New System.Drawing.Point(12, 149)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(813, 87)
        Me.Panel3.TabIndex = 94
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(407, 6)
        Me.Label24.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(287, 22)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Stipendio Iniziale Resp. Amm.vo"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(407, 31)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(287, 22)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "70%Differenza "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(407, 57)
        Me.Label26.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(287, 22)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "Stipendio Classe Success. Resp. Amm."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiffStipIn70
        '
        Me.EtiDiffStipIn70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffStipIn70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStipIn70.Location = New System.Drawing.Point(698, 31)
        Me.EtiDiffStipIn70.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStipIn70.Name = "EtiDiffStipIn70"
        Me.EtiDiffStipIn70.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStipIn70.Size = New System.Drawing.Size(105, 22)
        Me.EtiDiffStipIn70.TabIndex = 81
        Me.EtiDiffStipIn70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInRespAmm
        '
        Me.EtiStipInRespAmm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInRespAmm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInRespAmm.Location = New System.Drawing.Point(698, 6)
        Me.EtiStipInRespAmm.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInRespAmm.Name = "EtiStipInRespAmm"
        Me.EtiStipInRespAmm.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInRespAmm.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipInRespAmm.TabIndex = 82
        Me.EtiStipInRespAmm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipClasseSuccRes
        '
        Me.EtiStipClasseSuccRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipClasseSuccRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipClasseSuccRes.Location = New System.Drawing.Point(698, 57)
        Me.EtiStipClasseSuccRes.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipClasseSuccRes.Name = "EtiStipClasseSuccRes"
        Me.EtiStipClasseSuccRes.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipClasseSuccRes.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipClasseSuccRes.TabIndex = 83
        Me.EtiStipClasseSuccRes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 6)
        Me.Label32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(287, 22)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "Stipendio Iniziale Dirett. Accademie"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 31)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(287, 22)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "Differenza Stpendi Iniziali"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 57)
        Me.Label34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(287, 22)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "Stipendio in godimento Resp. Amm."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiffStipIn
        '
        Me.EtiDiffStipIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffStipIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffStipIn.Location = New System.Drawing.Point(296, 31)
        Me.EtiDiffStipIn.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffStipIn.Name = "EtiDiffStipIn"
        Me.EtiDiffStipIn.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiDiffStipIn.Size = New System.Drawing.Size(105, 22)
        Me.EtiDiffStipIn.TabIndex = 68
        Me.EtiDiffStipIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipInDirettAmm
        '
        Me.EtiStipInDirettAmm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipInDirettAmm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipInDirettAmm.Location = New System.Drawing.Point(296, 6)
        Me.EtiStipInDirettAmm.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipInDirettAmm.Name = "EtiStipInDirettAmm"
        Me.EtiStipInDirettAmm.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipInDirettAmm.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipInDirettAmm.TabIndex = 73
        Me.EtiStipInDirettAmm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipGodRespAmm
        '
        Me.EtiStipGodRespAmm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipGodRespAmm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipGodRespAmm.Location = New System.Drawing.Point(296, 57)
        Me.EtiStipGodRespAmm.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiStipGodRespAmm.Name = "EtiStipGodRespAmm"
        Me.EtiStipGodRespAmm.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiStipGodRespAmm.Size = New System.Drawing.Size(105, 22)
        Me.EtiStipGodRespAmm.TabIndex = 77
        Me.EtiStipGodRespAmm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmInquadroDSGA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 599)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmInquadroDSGA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmInquadroDSGA"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
