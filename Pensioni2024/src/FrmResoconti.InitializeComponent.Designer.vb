Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GrdCarriera = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScattoStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreFatte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabTabelle = New System.Windows.Forms.TabControl()
        Me.TabCarriera = New System.Windows.Forms.TabPage()
        Me.TabStipendio = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EtiSipendioNetto = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.EtiStipIrpefRegionale = New System.Windows.Forms.Label()
        Me.EtiIrpefSuStip = New System.Windows.Forms.Label()
        Me.EtiStipDetFigli = New System.Windows.Forms.Label()
        Me.EtiStipDetAltri = New System.Windows.Forms.Label()
        Me.EtiStipDetLavDip = New System.Windows.Forms.Label()
        Me.EtiStipDetConiuge = New System.Windows.Forms.Label()
        Me.EtiStipImponibileIrpef = New System.Windows.Forms.Label()
        Me.EtiDeduzioneBase = New System.Windows.Forms.Label()
        Me.EtiDeduzioniFamiliari = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EtiTotRitStip = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiImpRitTredicesima = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni02 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni02 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni02 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiRitTredicesima = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni02 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EtiTotaleImpStipendio = New System.Windows.Forms.Label()
        Me.Imp07 = New System.Windows.Forms.Label()
        Me.EtiStipImpTredicesima = New System.Windows.Forms.Label()
        Me.EtiAdpersonam = New System.Windows.Forms.Label()
        Me.Imp06 = New System.Windows.Forms.Label()
        Me.EtiAumentoContratto = New System.Windows.Forms.Label()
        Me.EtiOreAggiuntive = New System.Windows.Forms.Label()
        Me.EtiRetribuzioneProfessionale = New System.Windows.Forms.Label()
        Me.EtiVacanzaContratto = New System.Windows.Forms.Label()
        Me.EtiStipendioBase = New System.Windows.Forms.Label()
        Me.EtiContingenzaBase = New System.Windows.Forms.Label()
        Me.EtiImp07 = New System.Windows.Forms.Label()
        Me.EtiImp08 = New System.Windows.Forms.Label()
        Me.EtiImp05 = New System.Windows.Forms.Label()
        Me.EtiImp06 = New System.Windows.Forms.Label()
        Me.EtiImp03 = New System.Windows.Forms.Label()
        Me.Eti001 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.EtiImp02 = New System.Windows.Forms.Label()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TabPensione = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EtiAnnoPens = New System.Windows.Forms.Label()
        Me.Etipensfinale = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.EtiDataPensione = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EtiPensDetLavDip = New System.Windows.Forms.Label()
        Me.EtiIrpefSuPens = New System.Windows.Forms.Label()
        Me.EtiPensDetAltriFam = New System.Windows.Forms.Label()
        Me.EtiPensIrpefRegionale = New System.Windows.Forms.Label()
        Me.EtiPensDetConiuge = New System.Windows.Forms.Label()
        Me.EtiPensDetFigli = New System.Windows.Forms.Label()
        Me.EtiPensImponibileIrpef = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EtiTipoPensione = New System.Windows.Forms.Label()
        Me.EtiTipoCalcolo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Eti12_13 = New System.Windows.Forms.Label()
        Me.EtiPercIIS = New System.Windows.Forms.Label()
        Me.EtiPensIIS = New System.Windows.Forms.Label()
        Me.EtiImpIIS = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.EtiPercContributivo = New System.Windows.Forms.Label()
        Me.EtiDetrazioni = New System.Windows.Forms.Label()
        Me.ImportoDetrazPartime = New System.Windows.Forms.Label()
        Me.EtiAggiuntaOrfani = New System.Windows.Forms.Label()
        Me.EtiPercQuotaA = New System.Windows.Forms.Label()
        Me.EtiPercQuotaB = New System.Windows.Forms.Label()
        Me.EtiPercDetrazioni = New System.Windows.Forms.Label()
        Me.EtiPercDetrazione = New System.Windows.Forms.Label()
        Me.EtiPercOrfani = New System.Windows.Forms.Label()
        Me.EtiPensioneTotaleLorda = New System.Windows.Forms.Label()
        Me.EtiPensioneTotale = New System.Windows.Forms.Label()
        Me.EtiPensContributivo = New System.Windows.Forms.Label()
        Me.EtiPensQuotaA = New System.Windows.Forms.Label()
        Me.EtiPensQuotaB = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EtiPensionePrivilegiata = New System.Windows.Forms.Label()
        Me.EtiBaseDetrazioni = New System.Windows.Forms.Label()
        Me.EtiImpMontanteContributivo = New System.Windows.Forms.Label()
        Me.EtiBaseDetrazione = New System.Windows.Forms.Label()
        Me.EtiBaseOrfani336 = New System.Windows.Forms.Label()
        Me.EtiStipQuotaA = New System.Windows.Forms.Label()
        Me.EtiStipMedQuotaB = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EtiTipoDetrazione = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabTFS_TFR = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EtiTFRTFSFinale = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.EtiDataTFS_TFR = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.EtiTFRInteressiAccantonati_1 = New System.Windows.Forms.Label()
        Me.EtiTFRIrpefSuAccantonamento = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.EtiTFRLordo_1 = New System.Windows.Forms.Label()
        Me.EtiTFRIrpefSuInteressi = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.EtiTFRPercAccantonamento = New System.Windows.Forms.Label()
        Me.EtiTfrNetto = New System.Windows.Forms.Label()
        Me.EtiTFRLordo = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.EtiTFRInteressiAccantonati = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.EtiTfrAccantonato = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiBuonIrpef = New System.Windows.Forms.Label()
        Me.EtiTotalePerRiduzione = New System.Windows.Forms.Label()
        Me.EtiBuonImponibileIrpef0 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.EtiBuonRiduzione = New System.Windows.Forms.Label()
        Me.EtiBuonNetto = New System.Windows.Forms.Label()
        Me.EtiBuonImponibileIrpef = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.EtiBuonPercMed = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.EtiBuonEsente = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.EtiBuonTotale1 = New System.Windows.Forms.Label()
        Me.EtiBuonRiduzione0 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EtiBuonAnniRuolo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EtiBuonBuonuscitaAnniRuolo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiBuonStipUtile = New System.Windows.Forms.Label()
        Me.EtiBuonTotale = New System.Windows.Forms.Label()
        Me.EtiBuonTFSLordo = New System.Windows.Forms.Label()
        Me.EtiBuonAnniValidi = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.EtiBuonStipUtile_01 = New System.Windows.Forms.Label()
        Me.EtiStip92 = New System.Windows.Forms.Label()
        Me.EtiBuonStipendioBase = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TabDate = New System.Windows.Forms.TabPage()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.EtiFigliOpzioneDonna = New System.Windows.Forms.Label()
        Me.EtiEtaNecessariaOpzioneDonna = New System.Windows.Forms.Label()
        Me.EtiDataPensioneQuota103 = New System.Windows.Forms.Label()
        Me.Etichetta103 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneQuota102 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.EtiDataOpzioneDonna = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.EtiMesiPerVecchiaia = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.EtiAnniPerVecchiaia = New System.Windows.Forms.Label()
        Me.EtiAnniPerAnticipata = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.EtiMesiPerAnticipata = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.EtiData35AnniOpzioneDonna = New System.Windows.Forms.Label()
        Me.EtiDataEtaOpzioneDonna = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneQuota100 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.EtiSpiega = New System.Windows.Forms.Label()
        Me.EtiData65Anni = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneDufficio = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.EtiDataCessazione = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneVecchiaiaDufficio = New System.Windows.Forms.Label()
        Me.EtiDataPensioneVecchiaiaDomanda = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.EtiMesiTotalizzazione = New System.Windows.Forms.Label()
        Me.EtiAnniTotalizzazione = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.EtiMesiPensione = New System.Windows.Forms.Label()
        Me.EtiAnniPensione = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.EtiDataPensione_D = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EtiDataPensioneVecchiaia = New System.Windows.Forms.Label()
        Me.EtiDataPensioneAnticipata = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabTabelle.SuspendLayout()
        Me.TabCarriera.SuspendLayout()
        Me.TabStipendio.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPensione.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabTFS_TFR.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TabDate.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrdCarriera
        '
        Me.GrdCarriera.AllowUserToAddRows = False
        Me.GrdCarriera.AllowUserToDeleteRows = False
        Me.GrdCarriera.AllowUserToResizeColumns = False
        Me.GrdCarriera.AllowUserToResizeRows = False
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GrdCarriera.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle46
        Me.GrdCarriera.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdCarriera.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdCarriera.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCarriera.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.GrdCarriera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCarriera.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.Motivazione, Me.NomeClasseStip, Me.ScattoStip, Me.NomeMansione, Me.OreFatte, Me.OreAggiuntive})
        Me.GrdCarriera.Cursor = System.Windows.Forms.Cursors.Default
        Me.GrdCarriera.Location = New System.Drawing.Point(3, 37)
        Me.GrdCarriera.Name = "GrdCarriera"
        Me.GrdCarriera.RowHeadersVisible = False
        Me.GrdCarriera.RowHeadersWidth = 20
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCarriera.RowsDefaultCellStyle = DataGridViewCellStyle48
        Me.GrdCarriera.Size = New System.Drawing.Size(780, 285)
        Me.GrdCarriera.TabIndex = 0
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.CodiceMotivazione.DefaultCellStyle = DataGridViewCellStyle49
        Me.CodiceMotivazione.HeaderText = "Mot"
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Width = 40
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.Width = 85
        '
        'Motivazione
        '
        Me.Motivazione.DataPropertyName = "C_NomeMotivazione"
        Me.Motivazione.HeaderText = "Motivazione"
        Me.Motivazione.Name = "Motivazione"
        Me.Motivazione.Width = 220
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NomeClasseStip.DefaultCellStyle = DataGridViewCellStyle51
        Me.NomeClasseStip.HeaderText = "Classe Stip."
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.Width = 60
        '
        'ScattoStip
        '
        Me.ScattoStip.DataPropertyName = "ScattoStip"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ScattoStip.DefaultCellStyle = DataGridViewCellStyle52
        Me.ScattoStip.HeaderText = "Pos. Stip"
        Me.ScattoStip.Name = "ScattoStip"
        Me.ScattoStip.Width = 40
        '
        'NomeMansione
        '
        Me.NomeMansione.DataPropertyName = "NomeMansione"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.NomeMansione.DefaultCellStyle = DataGridViewCellStyle53
        Me.NomeMansione.HeaderText = "Mansione"
        Me.NomeMansione.Name = "NomeMansione"
        Me.NomeMansione.Width = 220
        '
        'OreFatte
        '
        Me.OreFatte.DataPropertyName = "OreFatte"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreFatte.DefaultCellStyle = DataGridViewCellStyle54
        Me.OreFatte.HeaderText = "Ore Fatte"
        Me.OreFatte.Name = "OreFatte"
        Me.OreFatte.Width = 45
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "OreAggiuntive"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N0"
        DataGridViewCellStyle55.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.OreAggiuntive.DefaultCellStyle = DataGridViewCellStyle55
        Me.OreAggiuntive.HeaderText = "Ore Agg."
        Me.OreAggiuntive.MaxInputLength = 5
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.Width = 40
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(775, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Carriera"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabTabelle
        '
        Me.TabTabelle.Controls.Add(Me.TabCarriera)
        Me.TabTabelle.Controls.Add(Me.TabStipendio)
        Me.TabTabelle.Controls.Add(Me.TabPensione)
        Me.TabTabelle.Controls.Add(Me.TabTFS_TFR)
        Me.TabTabelle.Controls.Add(Me.TabDate)
        Me.TabTabelle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabTabelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTabelle.HotTrack = True
        Me.TabTabelle.ItemSize = New System.Drawing.Size(100, 21)
        Me.TabTabelle.Location = New System.Drawing.Point(0, 0)
        Me.TabTabelle.Name = "TabTabelle"
        Me.TabTabelle.Padding = New System.Drawing.Point(30, 3)
        Me.TabTabelle.SelectedIndex = 0
        Me.TabTabelle.Size = New System.Drawing.Size(800, 362)
        Me.TabTabelle.TabIndex = 1
        '
        'TabCarriera
        '
        Me.TabCarriera.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabCarriera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabCarriera.Controls.Add(Me.GrdCarriera)
        Me.TabCarriera.Controls.Add(Me.Label1)
        Me.TabCarriera.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabCarriera.Location = New System.Drawing.Point(4, 25)
        Me.TabCarriera.Name = "TabCarriera"
        Me.TabCarriera.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCarriera.Size = New System.Drawing.Size(792, 333)
        Me.TabCarriera.TabIndex = 0
        Me.TabCarriera.Text = "Carriera"
        '
        'TabStipendio
        '
        Me.TabStipendio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabStipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabStipendio.Controls.Add(Me.Label2)
        Me.TabStipendio.Controls.Add(Me.Panel1)
        Me.TabStipendio.Location = New System.Drawing.Point(4, 25)
        Me.TabStipendio.Name = "TabStipendio"
        Me.TabStipendio.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStipendio.Size = New System.Drawing.Size(792, 333)
        Me.TabStipendio.TabIndex = 1
        Me.TabStipendio.Text = "Stipendio"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(775, 22)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Stipendio Mensile"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseWaitCursor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.EtiSipendioNetto)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Location = New System.Drawing.Point(6, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 270)
        Me.Panel1.TabIndex = 31
        '
        'EtiSipendioNetto
        '
        Me.EtiSipendioNetto.BackColor = System.Drawing.Color.Red
        Me.EtiSipendioNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSipendioNetto.ForeColor = System.Drawing.Color.Yellow
        Me.EtiSipendioNetto.Location = New System.Drawing.Point(671, 225)
        Me.EtiSipendioNetto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiSipendioNetto.Name = "EtiSipendioNetto"
        Me.EtiSipendioNetto.Size = New System.Drawing.Size(102, 22)
        Me.EtiSipendioNetto.TabIndex = 22
        Me.EtiSipendioNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.EtiStipIrpefRegionale)
        Me.GroupBox3.Controls.Add(Me.EtiIrpefSuStip)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetFigli)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetAltri)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetLavDip)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetConiuge)
        Me.GroupBox3.Controls.Add(Me.EtiStipImponibileIrpef)
        Me.GroupBox3.Controls.Add(Me.EtiDeduzioneBase)
        Me.GroupBox3.Controls.Add(Me.EtiDeduzioniFamiliari)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.Label100)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.Label98)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.Label93)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(539, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(237, 209)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Irpef"
        '
        'EtiStipIrpefRegionale
        '
        Me.EtiStipIrpefRegionale.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiStipIrpefRegionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipIrpefRegionale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiStipIrpefRegionale.Location = New System.Drawing.Point(153, 165)
        Me.EtiStipIrpefRegionale.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipIrpefRegionale.Name = "EtiStipIrpefRegionale"
        Me.EtiStipIrpefRegionale.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipIrpefRegionale.TabIndex = 19
        Me.EtiStipIrpefRegionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIrpefSuStip
        '
        Me.EtiIrpefSuStip.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiIrpefSuStip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIrpefSuStip.ForeColor = System.Drawing.Color.Yellow
        Me.EtiIrpefSuStip.Location = New System.Drawing.Point(153, 183)
        Me.EtiIrpefSuStip.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiIrpefSuStip.Name = "EtiIrpefSuStip"
        Me.EtiIrpefSuStip.Size = New System.Drawing.Size(80, 18)
        Me.EtiIrpefSuStip.TabIndex = 20
        Me.EtiIrpefSuStip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetFigli
        '
        Me.EtiStipDetFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipDetFigli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetFigli.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetFigli.Location = New System.Drawing.Point(153, 129)
        Me.EtiStipDetFigli.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetFigli.Name = "EtiStipDetFigli"
        Me.EtiStipDetFigli.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetFigli.TabIndex = 17
        Me.EtiStipDetFigli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetAltri
        '
        Me.EtiStipDetAltri.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipDetAltri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetAltri.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetAltri.Location = New System.Drawing.Point(153, 147)
        Me.EtiStipDetAltri.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetAltri.Name = "EtiStipDetAltri"
        Me.EtiStipDetAltri.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetAltri.TabIndex = 18
        Me.EtiStipDetAltri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetLavDip
        '
        Me.EtiStipDetLavDip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipDetLavDip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetLavDip.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetLavDip.Location = New System.Drawing.Point(153, 93)
        Me.EtiStipDetLavDip.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetLavDip.Name = "EtiStipDetLavDip"
        Me.EtiStipDetLavDip.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetLavDip.TabIndex = 15
        Me.EtiStipDetLavDip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetConiuge
        '
        Me.EtiStipDetConiuge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipDetConiuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetConiuge.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetConiuge.Location = New System.Drawing.Point(153, 111)
        Me.EtiStipDetConiuge.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetConiuge.Name = "EtiStipDetConiuge"
        Me.EtiStipDetConiuge.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetConiuge.TabIndex = 16
        Me.EtiStipDetConiuge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipImponibileIrpef
        '
        Me.EtiStipImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipImponibileIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiStipImponibileIrpef.Location = New System.Drawing.Point(153, 75)
        Me.EtiStipImponibileIrpef.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipImponibileIrpef.Name = "EtiStipImponibileIrpef"
        Me.EtiStipImponibileIrpef.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipImponibileIrpef.TabIndex = 14
        Me.EtiStipImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDeduzioneBase
        '
        Me.EtiDeduzioneBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDeduzioneBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDeduzioneBase.ForeColor = System.Drawing.Color.Black
        Me.EtiDeduzioneBase.Location = New System.Drawing.Point(153, 21)
        Me.EtiDeduzioneBase.Name = "EtiDeduzioneBase"
        Me.EtiDeduzioneBase.Size = New System.Drawing.Size(80, 18)
        Me.EtiDeduzioneBase.TabIndex = 11
        Me.EtiDeduzioneBase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDeduzioniFamiliari
        '
        Me.EtiDeduzioniFamiliari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDeduzioniFamiliari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDeduzioniFamiliari.ForeColor = System.Drawing.Color.Black
        Me.EtiDeduzioniFamiliari.Location = New System.Drawing.Point(153, 39)
        Me.EtiDeduzioniFamiliari.Name = "EtiDeduzioniFamiliari"
        Me.EtiDeduzioniFamiliari.Size = New System.Drawing.Size(80, 18)
        Me.EtiDeduzioniFamiliari.TabIndex = 12
        Me.EtiDeduzioniFamiliari.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Fuchsia
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Yellow
        Me.Label99.Location = New System.Drawing.Point(6, 165)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(145, 18)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "IRPEF Regionale"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Fuchsia
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Yellow
        Me.Label100.Location = New System.Drawing.Point(6, 183)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(145, 18)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "IRPEF"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(6, 129)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(145, 18)
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "Ded. Figli"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(6, 147)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(145, 18)
        Me.Label98.TabIndex = 8
        Me.Label98.Text = "Ded. Altri"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(6, 93)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(145, 18)
        Me.Label95.TabIndex = 5
        Me.Label95.Text = "Ded. Lav. Dipendente"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(6, 111)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(145, 18)
        Me.Label96.TabIndex = 6
        Me.Label96.Text = "Ded. Coniuge"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(6, 75)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(145, 18)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "ImponibileIrpef"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(6, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(145, 18)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Deduzione Base"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(6, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(145, 18)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Deduzioni familiari"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.EtiTotRitStip)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiImpRitTredicesima)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiRitTredicesima)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(210, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 243)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ritenute previdenziali"
        '
        'EtiTotRitStip
        '
        Me.EtiTotRitStip.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTotRitStip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotRitStip.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTotRitStip.Location = New System.Drawing.Point(223, 205)
        Me.EtiTotRitStip.Name = "EtiTotRitStip"
        Me.EtiTotRitStip.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiTotRitStip.Size = New System.Drawing.Size(97, 20)
        Me.EtiTotRitStip.TabIndex = 51
        Me.EtiTotRitStip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni09
        '
        Me.EtiImpRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni09.Location = New System.Drawing.Point(262, 165)
        Me.EtiImpRiduzioni09.Name = "EtiImpRiduzioni09"
        Me.EtiImpRiduzioni09.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni09.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni09.TabIndex = 44
        Me.EtiImpRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRitTredicesima
        '
        Me.EtiImpRitTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRitTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRitTredicesima.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRitTredicesima.Location = New System.Drawing.Point(262, 183)
        Me.EtiImpRitTredicesima.Name = "EtiImpRitTredicesima"
        Me.EtiImpRitTredicesima.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRitTredicesima.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRitTredicesima.TabIndex = 49
        Me.EtiImpRitTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni07
        '
        Me.EtiImpRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni07.Location = New System.Drawing.Point(262, 129)
        Me.EtiImpRiduzioni07.Name = "EtiImpRiduzioni07"
        Me.EtiImpRiduzioni07.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni07.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni07.TabIndex = 34
        Me.EtiImpRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni08
        '
        Me.EtiImpRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni08.Location = New System.Drawing.Point(262, 147)
        Me.EtiImpRiduzioni08.Name = "EtiImpRiduzioni08"
        Me.EtiImpRiduzioni08.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni08.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni08.TabIndex = 39
        Me.EtiImpRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni05
        '
        Me.EtiImpRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni05.Location = New System.Drawing.Point(262, 93)
        Me.EtiImpRiduzioni05.Name = "EtiImpRiduzioni05"
        Me.EtiImpRiduzioni05.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni05.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni05.TabIndex = 24
        Me.EtiImpRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni06
        '
        Me.EtiImpRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni06.Location = New System.Drawing.Point(262, 111)
        Me.EtiImpRiduzioni06.Name = "EtiImpRiduzioni06"
        Me.EtiImpRiduzioni06.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni06.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni06.TabIndex = 29
        Me.EtiImpRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni03
        '
        Me.EtiImpRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni03.Location = New System.Drawing.Point(262, 57)
        Me.EtiImpRiduzioni03.Name = "EtiImpRiduzioni03"
        Me.EtiImpRiduzioni03.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni03.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni03.TabIndex = 14
        Me.EtiImpRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni04
        '
        Me.EtiImpRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni04.Location = New System.Drawing.Point(262, 75)
        Me.EtiImpRiduzioni04.Name = "EtiImpRiduzioni04"
        Me.EtiImpRiduzioni04.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni04.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni04.TabIndex = 19
        Me.EtiImpRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni01
        '
        Me.EtiImpRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni01.Location = New System.Drawing.Point(262, 21)
        Me.EtiImpRiduzioni01.Name = "EtiImpRiduzioni01"
        Me.EtiImpRiduzioni01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni01.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni01.TabIndex = 4
        Me.EtiImpRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni02
        '
        Me.EtiImpRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni02.Location = New System.Drawing.Point(262, 39)
        Me.EtiImpRiduzioni02.Name = "EtiImpRiduzioni02"
        Me.EtiImpRiduzioni02.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni02.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni02.TabIndex = 9
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
