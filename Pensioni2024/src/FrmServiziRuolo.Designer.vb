<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmServiziRuolo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmServiziRuolo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdAzzera = New System.Windows.Forms.Button()
        Me.CmdCarriera = New System.Windows.Forms.Button()
        Me.CmdGradoni = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdServizi = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnnoClasseStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrarioSvolto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoAdPersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Classe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DbcMansione = New System.Windows.Forms.ComboBox()
        Me.EtiPosizioneStipendio = New System.Windows.Forms.Label()
        Me.EtiNomeClasse = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtOreAggiuntive = New System.Windows.Forms.TextBox()
        Me.EtiCodiceMotivazione = New System.Windows.Forms.Label()
        Me.EtiCodiceDipende = New System.Windows.Forms.Label()
        Me.CmbAnnoClasseStipendio = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtOre = New System.Windows.Forms.TextBox()
        Me.TxtScattoStipendio = New System.Windows.Forms.TextBox()
        Me.TxtAdPersonam = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiOreMansione = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label035 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MtxtDataIniziale = New System.Windows.Forms.MaskedTextBox()
        Me.TxtAnnoClasseStipendio = New System.Windows.Forms.TextBox()
        Me.EtiStipendi = New System.Windows.Forms.Label()
        Me.EtiFunzione = New System.Windows.Forms.Label()
        Me.EtiContingenza = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BdvServiziRuolo = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripFiltroDipende = New System.Windows.Forms.ToolStripTextBox()
        Me.TSNomeTabellaRipristinata = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdServizi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BdvServiziRuolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvServiziRuolo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdAzzera)
        Me.Panel1.Controls.Add(Me.CmdCarriera)
        Me.Panel1.Controls.Add(Me.CmdGradoni)
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdStampa)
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
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 28)
        Me.Panel1.TabIndex = 1
        Me.Panel1.TabStop = True
        '
        'CmdAzzera
        '
        Me.CmdAzzera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAzzera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAzzera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAzzera.ForeColor = System.Drawing.Color.Black
        Me.CmdAzzera.Location = New System.Drawing.Point(540, 0)
        Me.CmdAzzera.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAzzera.Name = "CmdAzzera"
        Me.CmdAzzera.Size = New System.Drawing.Size(70, 26)
        Me.CmdAzzera.TabIndex = 8
        Me.CmdAzzera.Text = "Azzera"
        Me.CmdAzzera.UseVisualStyleBackColor = False
        '
        'CmdCarriera
        '
        Me.CmdCarriera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCarriera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCarriera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCarriera.ForeColor = System.Drawing.Color.Black
        Me.CmdCarriera.Location = New System.Drawing.Point(470, 0)
        Me.CmdCarriera.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCarriera.Name = "CmdCarriera"
        Me.CmdCarriera.Size = New System.Drawing.Size(70, 26)
        Me.CmdCarriera.TabIndex = 7
        Me.CmdCarriera.Text = "Carriera"
        Me.CmdCarriera.UseVisualStyleBackColor = False
        '
        'CmdGradoni
        '
        Me.CmdGradoni.BackColor = System.Drawing.SystemColors.Control
        Me.CmdGradoni.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdGradoni.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdGradoni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdGradoni.ForeColor = System.Drawing.Color.Black
        Me.CmdGradoni.Location = New System.Drawing.Point(400, 0)
        Me.CmdGradoni.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdGradoni.Name = "CmdGradoni"
        Me.CmdGradoni.Size = New System.Drawing.Size(70, 26)
        Me.CmdGradoni.TabIndex = 6
        Me.CmdGradoni.Text = "&Gradoni"
        Me.CmdGradoni.UseVisualStyleBackColor = False
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(330, 0)
        Me.CmdAnnulla.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(70, 26)
        Me.CmdAnnulla.TabIndex = 5
        Me.CmdAnnulla.Text = "&Annulla"
        Me.CmdAnnulla.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(245, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(85, 26)
        Me.CmdStampa.TabIndex = 4
        Me.CmdStampa.Text = "stam&Pa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(160, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(85, 26)
        Me.CmdElimina.TabIndex = 3
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 60)
        Me.Panel2.TabIndex = 3
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(75, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(85, 26)
        Me.CmdSalva.TabIndex = 2
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdNuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdNuovo.Location = New System.Drawing.Point(0, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(75, 26)
        Me.CmdNuovo.TabIndex = 1
        Me.CmdNuovo.Text = "&Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(688, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(102, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdServizi
        '
        Me.GrdServizi.AllowUserToAddRows = False
        Me.GrdServizi.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdServizi.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdServizi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdServizi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GrdServizi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdServizi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdServizi.ColumnHeadersHeight = 42
        Me.GrdServizi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataInizio, Me.NomeMansione, Me.AnnoClasseStipendio, Me.PosizioneStipendio, Me.OrarioSvolto, Me.OreAggiuntive, Me.ImportoAdPersonam, Me.Classe, Me.CodiceLavoratore})
        Me.GrdServizi.Location = New System.Drawing.Point(4, 141)
        Me.GrdServizi.MultiSelect = False
        Me.GrdServizi.Name = "GrdServizi"
        Me.GrdServizi.RowHeadersWidth = 25
        Me.GrdServizi.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdServizi.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GrdServizi.RowTemplate.Height = 20
        Me.GrdServizi.Size = New System.Drawing.Size(787, 299)
        Me.GrdServizi.TabIndex = 2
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
        Me.DataInizio.Width = 90
        '
        'NomeMansione
        '
        Me.NomeMansione.DataPropertyName = "NomeMansione"
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.NomeMansione.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomeMansione.HeaderText = "Mansione"
        Me.NomeMansione.MaxInputLength = 200
        Me.NomeMansione.Name = "NomeMansione"
        Me.NomeMansione.ReadOnly = True
        Me.NomeMansione.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NomeMansione.Width = 250
        '
        'AnnoClasseStipendio
        '
        Me.AnnoClasseStipendio.DataPropertyName = "AnnoClasseStipendio"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AnnoClasseStipendio.DefaultCellStyle = DataGridViewCellStyle7
        Me.AnnoClasseStipendio.HeaderText = "Posiz. Retrib."
        Me.AnnoClasseStipendio.Name = "AnnoClasseStipendio"
        Me.AnnoClasseStipendio.ReadOnly = True
        Me.AnnoClasseStipendio.Width = 55
        '
        'PosizioneStipendio
        '
        Me.PosizioneStipendio.DataPropertyName = "PosizioneStipendio"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PosizioneStipendio.DefaultCellStyle = DataGridViewCellStyle8
        Me.PosizioneStipendio.HeaderText = "Scatto"
        Me.PosizioneStipendio.Name = "PosizioneStipendio"
        Me.PosizioneStipendio.Width = 55
        '
        'OrarioSvolto
        '
        Me.OrarioSvolto.DataPropertyName = "OrarioSvolto"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OrarioSvolto.DefaultCellStyle = DataGridViewCellStyle9
        Me.OrarioSvolto.HeaderText = "Ore Fatte"
        Me.OrarioSvolto.Name = "OrarioSvolto"
        Me.OrarioSvolto.ReadOnly = True
        Me.OrarioSvolto.Width = 55
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "oreaggiuntive"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.OreAggiuntive.DefaultCellStyle = DataGridViewCellStyle10
        Me.OreAggiuntive.HeaderText = "Ore Agg."
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.Width = 40
        '
        'ImportoAdPersonam
        '
        Me.ImportoAdPersonam.DataPropertyName = "ImportoAdPersonam"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ImportoAdPersonam.DefaultCellStyle = DataGridViewCellStyle11
        Me.ImportoAdPersonam.HeaderText = "Importo Ad Personam"
        Me.ImportoAdPersonam.Name = "ImportoAdPersonam"
        Me.ImportoAdPersonam.ReadOnly = True
        Me.ImportoAdPersonam.Width = 90
        '
        'Classe
        '
        Me.Classe.DataPropertyName = "NomeClasseStipendio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Classe.DefaultCellStyle = DataGridViewCellStyle12
        Me.Classe.HeaderText = "Classe"
        Me.Classe.Name = "Classe"
        Me.Classe.ReadOnly = True
        Me.Classe.Width = 50
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceLavoratore"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceLavoratore.DefaultCellStyle = DataGridViewCellStyle13
        Me.CodiceLavoratore.HeaderText = "Codice"
        Me.CodiceLavoratore.Name = "CodiceLavoratore"
        Me.CodiceLavoratore.Visible = False
        Me.CodiceLavoratore.Width = 80
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.DbcMansione)
        Me.GroupBox2.Controls.Add(Me.EtiPosizioneStipendio)
        Me.GroupBox2.Controls.Add(Me.EtiNomeClasse)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TxtOreAggiuntive)
        Me.GroupBox2.Controls.Add(Me.EtiCodiceMotivazione)
        Me.GroupBox2.Controls.Add(Me.EtiCodiceDipende)
        Me.GroupBox2.Controls.Add(Me.CmbAnnoClasseStipendio)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtOre)
        Me.GroupBox2.Controls.Add(Me.TxtScattoStipendio)
        Me.GroupBox2.Controls.Add(Me.TxtAdPersonam)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.EtiOreMansione)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label035)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.MtxtDataIniziale)
        Me.GroupBox2.Controls.Add(Me.TxtAnnoClasseStipendio)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(2, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(789, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'DbcMansione
        '
        Me.DbcMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DbcMansione.BackColor = System.Drawing.Color.Blue
        Me.DbcMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcMansione.ForeColor = System.Drawing.Color.White
        Me.DbcMansione.FormattingEnabled = True
        Me.DbcMansione.Location = New System.Drawing.Point(94, 38)
        Me.DbcMansione.Name = "DbcMansione"
        Me.DbcMansione.Size = New System.Drawing.Size(257, 24)
        Me.DbcMansione.TabIndex = 1
        '
        'EtiPosizioneStipendio
        '
        Me.EtiPosizioneStipendio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPosizioneStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPosizioneStipendio.Location = New System.Drawing.Point(569, 51)
        Me.EtiPosizioneStipendio.Name = "EtiPosizioneStipendio"
        Me.EtiPosizioneStipendio.Size = New System.Drawing.Size(42, 16)
        Me.EtiPosizioneStipendio.TabIndex = 41
        Me.EtiPosizioneStipendio.Visible = False
        '
        'EtiNomeClasse
        '
        Me.EtiNomeClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeClasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeClasse.Location = New System.Drawing.Point(679, 42)
        Me.EtiNomeClasse.Name = "EtiNomeClasse"
        Me.EtiNomeClasse.Size = New System.Drawing.Size(95, 22)
        Me.EtiNomeClasse.TabIndex = 40
        Me.EtiNomeClasse.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(360, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 22)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "agg."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtOreAggiuntive
        '
        Me.TxtOreAggiuntive.BackColor = System.Drawing.Color.Blue
        Me.TxtOreAggiuntive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOreAggiuntive.ForeColor = System.Drawing.Color.White
        Me.TxtOreAggiuntive.Location = New System.Drawing.Point(407, 67)
        Me.TxtOreAggiuntive.MaxLength = 3
        Me.TxtOreAggiuntive.Name = "TxtOreAggiuntive"
        Me.TxtOreAggiuntive.Size = New System.Drawing.Size(35, 22)
        Me.TxtOreAggiuntive.TabIndex = 8
        Me.TxtOreAggiuntive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiCodiceMotivazione
        '
        Me.EtiCodiceMotivazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCodiceMotivazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceMotivazione.Location = New System.Drawing.Point(560, 15)
        Me.EtiCodiceMotivazione.Name = "EtiCodiceMotivazione"
        Me.EtiCodiceMotivazione.Size = New System.Drawing.Size(84, 16)
        Me.EtiCodiceMotivazione.TabIndex = 37
        Me.EtiCodiceMotivazione.Visible = False
        '
        'EtiCodiceDipende
        '
        Me.EtiCodiceDipende.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCodiceDipende.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceDipende.Location = New System.Drawing.Point(679, 16)
        Me.EtiCodiceDipende.Name = "EtiCodiceDipende"
        Me.EtiCodiceDipende.Size = New System.Drawing.Size(95, 22)
        Me.EtiCodiceDipende.TabIndex = 36
        '
        'CmbAnnoClasseStipendio
        '
        Me.CmbAnnoClasseStipendio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CmbAnnoClasseStipendio.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoClasseStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoClasseStipendio.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoClasseStipendio.Location = New System.Drawing.Point(94, 67)
        Me.CmbAnnoClasseStipendio.Name = "CmbAnnoClasseStipendio"
        Me.CmbAnnoClasseStipendio.Size = New System.Drawing.Size(79, 24)
        Me.CmbAnnoClasseStipendio.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(174, 67)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "scatto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtOre
        '
        Me.TxtOre.BackColor = System.Drawing.Color.Blue
        Me.TxtOre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOre.ForeColor = System.Drawing.Color.White
        Me.TxtOre.Location = New System.Drawing.Point(316, 67)
        Me.TxtOre.MaxLength = 3
        Me.TxtOre.Name = "TxtOre"
        Me.TxtOre.Size = New System.Drawing.Size(35, 22)
        Me.TxtOre.TabIndex = 6
        Me.TxtOre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtScattoStipendio
        '
        Me.TxtScattoStipendio.BackColor = System.Drawing.Color.Blue
        Me.TxtScattoStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtScattoStipendio.ForeColor = System.Drawing.Color.White
        Me.TxtScattoStipendio.Location = New System.Drawing.Point(225, 67)
        Me.TxtScattoStipendio.MaxLength = 2
        Me.TxtScattoStipendio.Name = "TxtScattoStipendio"
        Me.TxtScattoStipendio.Size = New System.Drawing.Size(36, 22)
        Me.TxtScattoStipendio.TabIndex = 4
        Me.TxtScattoStipendio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAdPersonam
        '
        Me.TxtAdPersonam.BackColor = System.Drawing.Color.Blue
        Me.TxtAdPersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdPersonam.ForeColor = System.Drawing.Color.White
        Me.TxtAdPersonam.Location = New System.Drawing.Point(679, 67)
        Me.TxtAdPersonam.MaxLength = 15
        Me.TxtAdPersonam.Name = "TxtAdPersonam"
        Me.TxtAdPersonam.Size = New System.Drawing.Size(95, 22)
        Me.TxtAdPersonam.TabIndex = 10
        Me.TxtAdPersonam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 22)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOreMansione
        '
        Me.EtiOreMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiOreMansione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiOreMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreMansione.Location = New System.Drawing.Point(407, 44)
        Me.EtiOreMansione.Name = "EtiOreMansione"
        Me.EtiOreMansione.Size = New System.Drawing.Size(35, 20)
        Me.EtiOreMansione.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(262, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 22)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "orario"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label035
        '
        Me.Label035.BackColor = System.Drawing.Color.Transparent
        Me.Label035.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label035.ForeColor = System.Drawing.Color.Black
        Me.Label035.Location = New System.Drawing.Point(444, 67)
        Me.Label035.Name = "Label035"
        Me.Label035.Size = New System.Drawing.Size(229, 22)
        Me.Label035.TabIndex = 9
        Me.Label035.Text = "Importo ad personam e/o rateo"
        Me.Label035.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 22)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Data"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Pos. Ret."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MtxtDataIniziale
        '
        Me.MtxtDataIniziale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataIniziale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataIniziale.Location = New System.Drawing.Point(96, 15)
        Me.MtxtDataIniziale.Mask = "00/00/0000"
        Me.MtxtDataIniziale.Name = "MtxtDataIniziale"
        Me.MtxtDataIniziale.Size = New System.Drawing.Size(110, 22)
        Me.MtxtDataIniziale.TabIndex = 0
        Me.MtxtDataIniziale.Tag = "tagdatain"
        Me.MtxtDataIniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataIniziale.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataIniziale.ValidatingType = GetType(Date)
        '
        'TxtAnnoClasseStipendio
        '
        Me.TxtAnnoClasseStipendio.BackColor = System.Drawing.Color.Blue
        Me.TxtAnnoClasseStipendio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnnoClasseStipendio.Enabled = False
        Me.TxtAnnoClasseStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnnoClasseStipendio.ForeColor = System.Drawing.Color.White
        Me.TxtAnnoClasseStipendio.Location = New System.Drawing.Point(503, 39)
        Me.TxtAnnoClasseStipendio.MaxLength = 2
        Me.TxtAnnoClasseStipendio.Name = "TxtAnnoClasseStipendio"
        Me.TxtAnnoClasseStipendio.Size = New System.Drawing.Size(36, 22)
        Me.TxtAnnoClasseStipendio.TabIndex = 42
        Me.TxtAnnoClasseStipendio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtAnnoClasseStipendio.Visible = False
        '
        'EtiStipendi
        '
        Me.EtiStipendi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipendi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipendi.Location = New System.Drawing.Point(102, 448)
        Me.EtiStipendi.Name = "EtiStipendi"
        Me.EtiStipendi.Size = New System.Drawing.Size(97, 20)
        Me.EtiStipendi.TabIndex = 37
        Me.EtiStipendi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiFunzione
        '
        Me.EtiFunzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiFunzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiFunzione.Location = New System.Drawing.Point(365, 448)
        Me.EtiFunzione.Name = "EtiFunzione"
        Me.EtiFunzione.Size = New System.Drawing.Size(120, 20)
        Me.EtiFunzione.TabIndex = 38
        Me.EtiFunzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiContingenza
        '
        Me.EtiContingenza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiContingenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiContingenza.Location = New System.Drawing.Point(592, 448)
        Me.EtiContingenza.Name = "EtiContingenza"
        Me.EtiContingenza.Size = New System.Drawing.Size(120, 20)
        Me.EtiContingenza.TabIndex = 39
        Me.EtiContingenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 448)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 20)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Stipendio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BdvServiziRuolo
        '
        Me.BdvServiziRuolo.AddNewItem = Me.ToolStripButton1
        Me.BdvServiziRuolo.CountItem = Me.ToolStripLabel1
        Me.BdvServiziRuolo.DeleteItem = Me.ToolStripButton2
        Me.BdvServiziRuolo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvServiziRuolo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripFiltroDipende, Me.TSNomeTabellaRipristinata, Me.ToolStripTextBox2, Me.ToolStripTextBox3})
        Me.BdvServiziRuolo.Location = New System.Drawing.Point(0, 475)
        Me.BdvServiziRuolo.MoveFirstItem = Me.ToolStripButton3
        Me.BdvServiziRuolo.MoveLastItem = Me.ToolStripButton6
        Me.BdvServiziRuolo.MoveNextItem = Me.ToolStripButton5
        Me.BdvServiziRuolo.MovePreviousItem = Me.ToolStripButton4
        Me.BdvServiziRuolo.Name = "BdvServiziRuolo"
        Me.BdvServiziRuolo.PositionItem = Me.ToolStripTextBox1
        Me.BdvServiziRuolo.Size = New System.Drawing.Size(792, 25)
        Me.BdvServiziRuolo.TabIndex = 41
        Me.BdvServiziRuolo.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Aggiungi nuovo"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel1.Text = "di {0}"
        Me.ToolStripLabel1.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Elimina"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Sposta in prima posizione"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Sposta indietro"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Posizione"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Sposta avanti"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripFiltroDipende
        '
        Me.ToolStripFiltroDipende.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripFiltroDipende.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripFiltroDipende.Name = "ToolStripFiltroDipende"
        Me.ToolStripFiltroDipende.Size = New System.Drawing.Size(150, 25)
        '
        'TSNomeTabellaRipristinata
        '
        Me.TSNomeTabellaRipristinata.Name = "TSNomeTabellaRipristinata"
        Me.TSNomeTabellaRipristinata.Size = New System.Drawing.Size(150, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'FrmServiziRuolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 500)
        Me.Controls.Add(Me.BdvServiziRuolo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiContingenza)
        Me.Controls.Add(Me.EtiFunzione)
        Me.Controls.Add(Me.EtiStipendi)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrdServizi)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmServiziRuolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servizi Ruolo"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdServizi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BdvServiziRuolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvServiziRuolo.ResumeLayout(False)
        Me.BdvServiziRuolo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents GrdServizi As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EtiOreMansione As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label035 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataIniziale As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents TxtOre As System.Windows.Forms.TextBox
    Friend WithEvents TxtScattoStipendio As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdPersonam As System.Windows.Forms.TextBox
    Friend WithEvents EtiCodiceDipende As System.Windows.Forms.Label
    Friend WithEvents EtiCodiceMotivazione As System.Windows.Forms.Label
    Friend WithEvents EtiStipendi As System.Windows.Forms.Label
    Friend WithEvents EtiFunzione As System.Windows.Forms.Label
    Friend WithEvents EtiContingenza As System.Windows.Forms.Label
    Friend WithEvents CmdGradoni As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClasseStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents TxtOreAggiuntive As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EtiNomeClasse As System.Windows.Forms.Label
    Friend WithEvents EtiPosizioneStipendio As System.Windows.Forms.Label
    Friend WithEvents TxtAnnoClasseStipendio As System.Windows.Forms.TextBox
    Friend WithEvents CmdCarriera As System.Windows.Forms.Button
    Friend WithEvents CmdAzzera As System.Windows.Forms.Button
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnoClasseStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosizioneStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrarioSvolto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreAggiuntive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoAdPersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Classe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceLavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmbAnnoClasseStipendio As System.Windows.Forms.ComboBox
    Friend WithEvents BdvServiziRuolo As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripFiltroDipende As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TSNomeTabellaRipristinata As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DbcMansione As System.Windows.Forms.ComboBox
End Class
