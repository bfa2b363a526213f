<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmServiziPreruolo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmServiziPreruolo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSalva_e_Nuovo = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MOrarioSvolto = New System.Windows.Forms.MaskedTextBox()
        Me.EtiGiorniCorrenti = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EtiMesiCorrenti = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EtiAnniCorrenti = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MtxtDataFinale = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtDataIniziale = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DbcTipoPreruolo = New System.Windows.Forms.ComboBox()
        Me.EtiOrarioMansione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DbcMansione = New System.Windows.Forms.ComboBox()
        Me.GrdServiziPreruolo = New System.Windows.Forms.DataGridView()
        Me.Mansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrarioSvolto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPreruolo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbcTipoFiltro = New System.Windows.Forms.ComboBox()
        Me.EtiTipo = New System.Windows.Forms.Label()
        Me.EtiPos = New System.Windows.Forms.Label()
        Me.PanelEti = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EtiMesiConvenzionali = New System.Windows.Forms.Label()
        Me.EtiMesi29 = New System.Windows.Forms.Label()
        Me.EtiGiorni29 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.EtiAnni29 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OpzFiltroPreruoloTutti = New System.Windows.Forms.RadioButton()
        Me.OpzFiltroPreruoloSingolo = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BdnPreruolo = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BdnAnniScolastici = New System.Windows.Forms.ToolStripComboBox()
        Me.BdnCkFiltro = New System.Windows.Forms.ToolStripButton()
        Me.BdnDataInizio = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnDataFine = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BdnDataInizioAnnoCorrente = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnDataFineAnnoCorrente = New System.Windows.Forms.ToolStripTextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GrdServiziPreruolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEti.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.BdnPreruolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnPreruolo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdSalva_e_Nuovo)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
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
        Me.Panel1.TabIndex = 2
        Me.Panel1.TabStop = True
        '
        'CmdSalva_e_Nuovo
        '
        Me.CmdSalva_e_Nuovo.AutoSize = True
        Me.CmdSalva_e_Nuovo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdSalva_e_Nuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva_e_Nuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva_e_Nuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva_e_Nuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva_e_Nuovo.Location = New System.Drawing.Point(540, 0)
        Me.CmdSalva_e_Nuovo.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva_e_Nuovo.Name = "CmdSalva_e_Nuovo"
        Me.CmdSalva_e_Nuovo.Size = New System.Drawing.Size(104, 26)
        Me.CmdSalva_e_Nuovo.TabIndex = 8
        Me.CmdSalva_e_Nuovo.Text = "sal&Va e nuovo"
        Me.CmdSalva_e_Nuovo.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(470, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(70, 26)
        Me.CmdCalcola.TabIndex = 7
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Enabled = False
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(400, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(70, 26)
        Me.CmdInserisci.TabIndex = 6
        Me.CmdInserisci.Text = "&Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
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
        Me.CmdElimina.Enabled = False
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
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel3.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.MOrarioSvolto)
        Me.Panel3.Controls.Add(Me.EtiGiorniCorrenti)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.EtiMesiCorrenti)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.EtiAnniCorrenti)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.MtxtDataFinale)
        Me.Panel3.Controls.Add(Me.MtxtDataIniziale)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.DbcTipoPreruolo)
        Me.Panel3.Controls.Add(Me.EtiOrarioMansione)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.DbcMansione)
        Me.Panel3.Location = New System.Drawing.Point(4, 82)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(787, 67)
        Me.Panel3.TabIndex = 7
        '
        'MOrarioSvolto
        '
        Me.MOrarioSvolto.BackColor = System.Drawing.Color.Blue
        Me.MOrarioSvolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOrarioSvolto.ForeColor = System.Drawing.Color.White
        Me.MOrarioSvolto.Location = New System.Drawing.Point(429, 32)
        Me.MOrarioSvolto.Margin = New System.Windows.Forms.Padding(0)
        Me.MOrarioSvolto.Mask = "00"
        Me.MOrarioSvolto.Name = "MOrarioSvolto"
        Me.MOrarioSvolto.Size = New System.Drawing.Size(32, 22)
        Me.MOrarioSvolto.TabIndex = 3
        Me.MOrarioSvolto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MOrarioSvolto.ValidatingType = GetType(Date)
        '
        'EtiGiorniCorrenti
        '
        Me.EtiGiorniCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiGiorniCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniCorrenti.Location = New System.Drawing.Point(749, 33)
        Me.EtiGiorniCorrenti.Name = "EtiGiorniCorrenti"
        Me.EtiGiorniCorrenti.Size = New System.Drawing.Size(32, 22)
        Me.EtiGiorniCorrenti.TabIndex = 39
        Me.EtiGiorniCorrenti.Text = "35"
        Me.EtiGiorniCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(750, 4)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 22)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "G"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiCorrenti
        '
        Me.EtiMesiCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiMesiCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiCorrenti.Location = New System.Drawing.Point(714, 33)
        Me.EtiMesiCorrenti.Name = "EtiMesiCorrenti"
        Me.EtiMesiCorrenti.Size = New System.Drawing.Size(32, 22)
        Me.EtiMesiCorrenti.TabIndex = 37
        Me.EtiMesiCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(715, 4)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 22)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "M"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniCorrenti
        '
        Me.EtiAnniCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAnniCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniCorrenti.Location = New System.Drawing.Point(680, 33)
        Me.EtiAnniCorrenti.Name = "EtiAnniCorrenti"
        Me.EtiAnniCorrenti.Size = New System.Drawing.Size(32, 22)
        Me.EtiAnniCorrenti.TabIndex = 35
        Me.EtiAnniCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(681, 4)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 22)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "A"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(502, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 22)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Tipo Preruolo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(466, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 22)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "O.M"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(330, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 22)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Fine"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 22)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Inizio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MtxtDataFinale
        '
        Me.MtxtDataFinale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataFinale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataFinale.Location = New System.Drawing.Point(331, 33)
        Me.MtxtDataFinale.Mask = "00/00/0000"
        Me.MtxtDataFinale.Name = "MtxtDataFinale"
        Me.MtxtDataFinale.Size = New System.Drawing.Size(95, 22)
        Me.MtxtDataFinale.TabIndex = 2
        Me.MtxtDataFinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataFinale.ValidatingType = GetType(Date)
        '
        'MtxtDataIniziale
        '
        Me.MtxtDataIniziale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataIniziale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataIniziale.Location = New System.Drawing.Point(234, 33)
        Me.MtxtDataIniziale.Mask = "00/00/0000"
        Me.MtxtDataIniziale.Name = "MtxtDataIniziale"
        Me.MtxtDataIniziale.Size = New System.Drawing.Size(95, 22)
        Me.MtxtDataIniziale.TabIndex = 1
        Me.MtxtDataIniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataIniziale.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(429, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "O.S"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DbcTipoPreruolo
        '
        Me.DbcTipoPreruolo.BackColor = System.Drawing.Color.Blue
        Me.DbcTipoPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcTipoPreruolo.ForeColor = System.Drawing.Color.White
        Me.DbcTipoPreruolo.FormattingEnabled = True
        Me.DbcTipoPreruolo.Location = New System.Drawing.Point(500, 32)
        Me.DbcTipoPreruolo.Name = "DbcTipoPreruolo"
        Me.DbcTipoPreruolo.Size = New System.Drawing.Size(176, 24)
        Me.DbcTipoPreruolo.TabIndex = 4
        '
        'EtiOrarioMansione
        '
        Me.EtiOrarioMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiOrarioMansione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiOrarioMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOrarioMansione.Location = New System.Drawing.Point(466, 33)
        Me.EtiOrarioMansione.Name = "EtiOrarioMansione"
        Me.EtiOrarioMansione.Size = New System.Drawing.Size(32, 22)
        Me.EtiOrarioMansione.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Qualifica"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DbcMansione
        '
        Me.DbcMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DbcMansione.BackColor = System.Drawing.Color.Blue
        Me.DbcMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcMansione.ForeColor = System.Drawing.Color.White
        Me.DbcMansione.FormattingEnabled = True
        Me.DbcMansione.Location = New System.Drawing.Point(1, 32)
        Me.DbcMansione.Name = "DbcMansione"
        Me.DbcMansione.Size = New System.Drawing.Size(229, 24)
        Me.DbcMansione.TabIndex = 0
        '
        'GrdServiziPreruolo
        '
        Me.GrdServiziPreruolo.AllowUserToAddRows = False
        Me.GrdServiziPreruolo.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdServiziPreruolo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.GrdServiziPreruolo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdServiziPreruolo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdServiziPreruolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GrdServiziPreruolo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdServiziPreruolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Mansione, Me.DataInizio, Me.DataFine, Me.OrarioSvolto, Me.OreMansione, Me.TipoPreruolo, Me.Anni, Me.Mesi, Me.Giorni})
        Me.GrdServiziPreruolo.Location = New System.Drawing.Point(4, 155)
        Me.GrdServiziPreruolo.MultiSelect = False
        Me.GrdServiziPreruolo.Name = "GrdServiziPreruolo"
        Me.GrdServiziPreruolo.RowHeadersWidth = 20
        Me.GrdServiziPreruolo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdServiziPreruolo.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdServiziPreruolo.RowTemplate.Height = 20
        Me.GrdServiziPreruolo.Size = New System.Drawing.Size(785, 253)
        Me.GrdServiziPreruolo.TabIndex = 8
        '
        'Mansione
        '
        Me.Mansione.DataPropertyName = "NomeMansione"
        Me.Mansione.HeaderText = "Mansione"
        Me.Mansione.Name = "Mansione"
        Me.Mansione.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mansione.Width = 200
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataInizio.HeaderText = "Data Inizio"
        Me.DataInizio.MaxInputLength = 15
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.ReadOnly = True
        Me.DataInizio.Width = 84
        '
        'DataFine
        '
        Me.DataFine.DataPropertyName = "DataFine"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataFine.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataFine.HeaderText = "Data Finale"
        Me.DataFine.Name = "DataFine"
        Me.DataFine.Width = 84
        '
        'OrarioSvolto
        '
        Me.OrarioSvolto.DataPropertyName = "OrarioSvolto"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OrarioSvolto.DefaultCellStyle = DataGridViewCellStyle4
        Me.OrarioSvolto.HeaderText = "Ore Fatte"
        Me.OrarioSvolto.Name = "OrarioSvolto"
        Me.OrarioSvolto.ReadOnly = True
        Me.OrarioSvolto.Width = 42
        '
        'OreMansione
        '
        Me.OreMansione.DataPropertyName = "OreMansione"
        Me.OreMansione.HeaderText = "Ore Mans."
        Me.OreMansione.Name = "OreMansione"
        Me.OreMansione.Width = 42
        '
        'TipoPreruolo
        '
        Me.TipoPreruolo.DataPropertyName = "TipoPreruolo"
        Me.TipoPreruolo.HeaderText = "Tipo Preruolo"
        Me.TipoPreruolo.Name = "TipoPreruolo"
        Me.TipoPreruolo.Width = 170
        '
        'Anni
        '
        Me.Anni.DataPropertyName = "Anni"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Anni.DefaultCellStyle = DataGridViewCellStyle9
        Me.Anni.HeaderText = "Anni"
        Me.Anni.Name = "Anni"
        Me.Anni.Width = 40
        '
        'Mesi
        '
        Me.Mesi.DataPropertyName = "Mesi"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Mesi.DefaultCellStyle = DataGridViewCellStyle10
        Me.Mesi.HeaderText = "Mesi"
        Me.Mesi.Name = "Mesi"
        Me.Mesi.Width = 40
        '
        'Giorni
        '
        Me.Giorni.DataPropertyName = "Giorni"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Giorni.DefaultCellStyle = DataGridViewCellStyle7
        Me.Giorni.HeaderText = "Gior."
        Me.Giorni.Name = "Giorni"
        Me.Giorni.Width = 40
        '
        'DbcTipoFiltro
        '
        Me.DbcTipoFiltro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DbcTipoFiltro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DbcTipoFiltro.BackColor = System.Drawing.Color.Blue
        Me.DbcTipoFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbcTipoFiltro.ForeColor = System.Drawing.Color.White
        Me.DbcTipoFiltro.FormattingEnabled = True
        Me.DbcTipoFiltro.Location = New System.Drawing.Point(525, 6)
        Me.DbcTipoFiltro.Name = "DbcTipoFiltro"
        Me.DbcTipoFiltro.Size = New System.Drawing.Size(249, 24)
        Me.DbcTipoFiltro.TabIndex = 41
        '
        'EtiTipo
        '
        Me.EtiTipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiTipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipo.Location = New System.Drawing.Point(644, 82)
        Me.EtiTipo.Name = "EtiTipo"
        Me.EtiTipo.Size = New System.Drawing.Size(63, 22)
        Me.EtiTipo.TabIndex = 42
        Me.EtiTipo.Text = "Tipo"
        Me.EtiTipo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPos
        '
        Me.EtiPos.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPos.Location = New System.Drawing.Point(713, 82)
        Me.EtiPos.Name = "EtiPos"
        Me.EtiPos.Size = New System.Drawing.Size(62, 22)
        Me.EtiPos.TabIndex = 43
        Me.EtiPos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEti
        '
        Me.PanelEti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelEti.Controls.Add(Me.Label15)
        Me.PanelEti.Controls.Add(Me.EtiMesiConvenzionali)
        Me.PanelEti.Controls.Add(Me.EtiMesi29)
        Me.PanelEti.Controls.Add(Me.EtiTipo)
        Me.PanelEti.Controls.Add(Me.EtiPos)
        Me.PanelEti.Controls.Add(Me.EtiGiorni29)
        Me.PanelEti.Controls.Add(Me.Label38)
        Me.PanelEti.Controls.Add(Me.EtiAnni29)
        Me.PanelEti.Controls.Add(Me.Label34)
        Me.PanelEti.Controls.Add(Me.Label30)
        Me.PanelEti.Controls.Add(Me.Label22)
        Me.PanelEti.Controls.Add(Me.Label18)
        Me.PanelEti.Controls.Add(Me.Label26)
        Me.PanelEti.Controls.Add(Me.Label13)
        Me.PanelEti.Controls.Add(Me.Label8)
        Me.PanelEti.Controls.Add(Me.Label9)
        Me.PanelEti.Controls.Add(Me.Label11)
        Me.PanelEti.Location = New System.Drawing.Point(4, 414)
        Me.PanelEti.Name = "PanelEti"
        Me.PanelEti.Size = New System.Drawing.Size(785, 110)
        Me.PanelEti.TabIndex = 45
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(615, 18)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 29)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Mesi Convenzionali"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiConvenzionali
        '
        Me.EtiMesiConvenzionali.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiConvenzionali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiConvenzionali.Location = New System.Drawing.Point(733, 18)
        Me.EtiMesiConvenzionali.Name = "EtiMesiConvenzionali"
        Me.EtiMesiConvenzionali.Size = New System.Drawing.Size(40, 29)
        Me.EtiMesiConvenzionali.TabIndex = 73
        Me.EtiMesiConvenzionali.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesi29
        '
        Me.EtiMesi29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesi29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesi29.Location = New System.Drawing.Point(489, 53)
        Me.EtiMesi29.Name = "EtiMesi29"
        Me.EtiMesi29.Size = New System.Drawing.Size(64, 22)
        Me.EtiMesi29.TabIndex = 72
        Me.EtiMesi29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorni29
        '
        Me.EtiGiorni29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorni29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorni29.Location = New System.Drawing.Point(489, 75)
        Me.EtiGiorni29.Name = "EtiGiorni29"
        Me.EtiGiorni29.Size = New System.Drawing.Size(64, 22)
        Me.EtiGiorni29.TabIndex = 71
        Me.EtiGiorni29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(489, 9)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 22)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "Legge29"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnni29
        '
        Me.EtiAnni29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnni29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni29.Location = New System.Drawing.Point(489, 31)
        Me.EtiAnni29.Name = "EtiAnni29"
        Me.EtiAnni29.Size = New System.Drawing.Size(64, 22)
        Me.EtiAnni29.TabIndex = 69
        Me.EtiAnni29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(408, 9)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 22)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Totale"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(326, 9)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 22)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Computato"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(259, 9)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 22)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "Riscattato"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(192, 9)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 22)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Ricongiu."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(125, 9)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 22)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Riunito"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(58, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 22)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "EXSE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 75)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 22)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Giorni"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 53)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 22)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Mesi"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 31)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 22)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Anni"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpzFiltroPreruoloTutti
        '
        Me.OpzFiltroPreruoloTutti.Checked = True
        Me.OpzFiltroPreruoloTutti.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzFiltroPreruoloTutti.Location = New System.Drawing.Point(326, 9)
        Me.OpzFiltroPreruoloTutti.Name = "OpzFiltroPreruoloTutti"
        Me.OpzFiltroPreruoloTutti.Size = New System.Drawing.Size(63, 23)
        Me.OpzFiltroPreruoloTutti.TabIndex = 46
        Me.OpzFiltroPreruoloTutti.TabStop = True
        Me.OpzFiltroPreruoloTutti.Text = "Tutti"
        Me.OpzFiltroPreruoloTutti.UseVisualStyleBackColor = True
        '
        'OpzFiltroPreruoloSingolo
        '
        Me.OpzFiltroPreruoloSingolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzFiltroPreruoloSingolo.Location = New System.Drawing.Point(415, 9)
        Me.OpzFiltroPreruoloSingolo.Name = "OpzFiltroPreruoloSingolo"
        Me.OpzFiltroPreruoloSingolo.Size = New System.Drawing.Size(99, 23)
        Me.OpzFiltroPreruoloSingolo.TabIndex = 47
        Me.OpzFiltroPreruoloSingolo.Text = "Singolo"
        Me.OpzFiltroPreruoloSingolo.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.OpzFiltroPreruoloSingolo)
        Me.Panel4.Controls.Add(Me.DbcTipoFiltro)
        Me.Panel4.Controls.Add(Me.OpzFiltroPreruoloTutti)
        Me.Panel4.Location = New System.Drawing.Point(5, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(785, 40)
        Me.Panel4.TabIndex = 48
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(222, 22)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Filtro preruolo"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BdnPreruolo
        '
        Me.BdnPreruolo.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnPreruolo.AutoSize = False
        Me.BdnPreruolo.CountItem = Me.BindingNavigatorCountItem
        Me.BdnPreruolo.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnPreruolo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnPreruolo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnPreruolo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.BdnAnniScolastici, Me.BdnCkFiltro, Me.BdnDataInizio, Me.BdnDataFine, Me.ToolStripSeparator2, Me.BdnDataInizioAnnoCorrente, Me.BdnDataFineAnnoCorrente})
        Me.BdnPreruolo.Location = New System.Drawing.Point(0, 528)
        Me.BdnPreruolo.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnPreruolo.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnPreruolo.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnPreruolo.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnPreruolo.Name = "BdnPreruolo"
        Me.BdnPreruolo.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnPreruolo.Size = New System.Drawing.Size(792, 22)
        Me.BdnPreruolo.TabIndex = 143
        Me.BdnPreruolo.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 19)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 22)
        '
        'BdnAnniScolastici
        '
        Me.BdnAnniScolastici.AutoSize = False
        Me.BdnAnniScolastici.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnAnniScolastici.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnAnniScolastici.Name = "BdnAnniScolastici"
        Me.BdnAnniScolastici.Size = New System.Drawing.Size(100, 23)
        '
        'BdnCkFiltro
        '
        Me.BdnCkFiltro.AutoSize = False
        Me.BdnCkFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.BdnCkFiltro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BdnCkFiltro.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnCkFiltro.Image = CType(resources.GetObject("BdnCkFiltro.Image"), System.Drawing.Image)
        Me.BdnCkFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BdnCkFiltro.Name = "BdnCkFiltro"
        Me.BdnCkFiltro.Size = New System.Drawing.Size(50, 22)
        Me.BdnCkFiltro.Text = "Filtro"
        Me.BdnCkFiltro.ToolTipText = "Filtra i dati inseriti per anno scolastico"
        '
        'BdnDataInizio
        '
        Me.BdnDataInizio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BdnDataInizio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataInizio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataInizio.Name = "BdnDataInizio"
        Me.BdnDataInizio.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataInizio.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BdnDataFine
        '
        Me.BdnDataFine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataFine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataFine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFine.Name = "BdnDataFine"
        Me.BdnDataFine.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataFine.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'BdnDataInizioAnnoCorrente
        '
        Me.BdnDataInizioAnnoCorrente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataInizioAnnoCorrente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataInizioAnnoCorrente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataInizioAnnoCorrente.Name = "BdnDataInizioAnnoCorrente"
        Me.BdnDataInizioAnnoCorrente.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataInizioAnnoCorrente.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BdnDataInizioAnnoCorrente.ToolTipText = "Data inizio Anno Scolastico"
        '
        'BdnDataFineAnnoCorrente
        '
        Me.BdnDataFineAnnoCorrente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataFineAnnoCorrente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataFineAnnoCorrente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFineAnnoCorrente.Name = "BdnDataFineAnnoCorrente"
        Me.BdnDataFineAnnoCorrente.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataFineAnnoCorrente.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmServiziPreruolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 550)
        Me.Controls.Add(Me.BdnPreruolo)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PanelEti)
        Me.Controls.Add(Me.GrdServiziPreruolo)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmServiziPreruolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servizi Preruolo"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GrdServiziPreruolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEti.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.BdnPreruolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnPreruolo.ResumeLayout(False)
        Me.BdnPreruolo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MtxtDataIniziale As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DbcTipoPreruolo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DbcMansione As System.Windows.Forms.ComboBox
    Friend WithEvents EtiOrarioMansione As System.Windows.Forms.Label
    Friend WithEvents MtxtDataFinale As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniCorrenti As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiCorrenti As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniCorrenti As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MOrarioSvolto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Private WithEvents GrdServiziPreruolo As System.Windows.Forms.DataGridView
    Friend WithEvents DbcTipoFiltro As System.Windows.Forms.ComboBox
    Friend WithEvents EtiTipo As System.Windows.Forms.Label
    Friend WithEvents EtiPos As System.Windows.Forms.Label
    Friend WithEvents PanelEti As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiConvenzionali As System.Windows.Forms.Label
    Friend WithEvents EtiMesi29 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorni29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents EtiAnni29 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents OpzFiltroPreruoloTutti As System.Windows.Forms.RadioButton
    Friend WithEvents OpzFiltroPreruoloSingolo As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Mansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrarioSvolto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoPreruolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giorni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BdnPreruolo As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BdnAnniScolastici As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BdnCkFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents BdnDataInizio As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnDataFine As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BdnDataInizioAnnoCorrente As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnDataFineAnnoCorrente As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CmdSalva_e_Nuovo As System.Windows.Forms.Button
End Class
