<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDGSARicostruzioneCarriera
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampaQuadro = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdDatiInizialiCarriera = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdDipende = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADpersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.DatoErrore = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox2.TabIndex = 21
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdStampaQuadro)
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
        Me.Panel1.Size = New System.Drawing.Size(831, 30)
        Me.Panel1.TabIndex = 20
        '
        'CmdStampaQuadro
        '
        Me.CmdStampaQuadro.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdStampaQuadro.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaQuadro.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampaQuadro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaQuadro.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaQuadro.Location = New System.Drawing.Point(512, 0)
        Me.CmdStampaQuadro.Name = "CmdStampaQuadro"
        Me.CmdStampaQuadro.Size = New System.Drawing.Size(128, 26)
        Me.CmdStampaQuadro.TabIndex = 130
        Me.CmdStampaQuadro.Text = "Stampa Quadro"
        Me.CmdStampaQuadro.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Enabled = False
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(384, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(128, 26)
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
        Me.CmdInserisci.Location = New System.Drawing.Point(256, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(128, 26)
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
        Me.CmdCalcola.Location = New System.Drawing.Point(128, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(128, 26)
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
        Me.CmdDatiInizialiCarriera.Size = New System.Drawing.Size(128, 26)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(699, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(128, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdDipende
        '
        Me.GrdDipende.AllowUserToAddRows = False
        Me.GrdDipende.AllowUserToDeleteRows = False
        Me.GrdDipende.AllowUserToOrderColumns = True
        Me.GrdDipende.AllowUserToResizeColumns = False
        Me.GrdDipende.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.GrdDipende.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDipende.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDipende.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdDipende.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDipende.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.NomeClasseStip, Me.Motivazione, Me.Mansione, Me.AnniGiuridici, Me.MesiGiuridici, Me.AnniEconomici, Me.MesiEconomici, Me.ADpersonam})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDipende.DefaultCellStyle = DataGridViewCellStyle3
        Me.GrdDipende.Location = New System.Drawing.Point(13, 149)
        Me.GrdDipende.MultiSelect = False
        Me.GrdDipende.Name = "GrdDipende"
        Me.GrdDipende.ReadOnly = True
        Me.GrdDipende.RowHeadersVisible = False
        Me.GrdDipende.RowHeadersWidth = 30
        Me.GrdDipende.Size = New System.Drawing.Size(806, 286)
        Me.GrdDipende.TabIndex = 57
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.FillWeight = 9.390445!
        Me.CodiceMotivazione.HeaderText = "Mot."
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.ReadOnly = True
        Me.CodiceMotivazione.Width = 30
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataCorrente.FillWeight = 37.48186!
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.ReadOnly = True
        Me.DataCorrente.Width = 70
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeClasseStip.DefaultCellStyle = DataGridViewCellStyle5
        Me.NomeClasseStip.FillWeight = 334.6274!
        Me.NomeClasseStip.HeaderText = "Classe /ab"
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.ReadOnly = True
        Me.NomeClasseStip.Width = 49
        '
        'Motivazione
        '
        Me.Motivazione.DataPropertyName = "C_NomeMotivazione"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Motivazione.DefaultCellStyle = DataGridViewCellStyle6
        Me.Motivazione.FillWeight = 130.1621!
        Me.Motivazione.HeaderText = "Motivazione"
        Me.Motivazione.Name = "Motivazione"
        Me.Motivazione.ReadOnly = True
        Me.Motivazione.Width = 188
        '
        'Mansione
        '
        Me.Mansione.DataPropertyName = "Mansione"
        Me.Mansione.FillWeight = 57.88138!
        Me.Mansione.HeaderText = "Qualifica"
        Me.Mansione.Name = "Mansione"
        Me.Mansione.ReadOnly = True
        Me.Mansione.Width = 180
        '
        'AnniGiuridici
        '
        Me.AnniGiuridici.DataPropertyName = "AnniGiuridici"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniGiuridici.DefaultCellStyle = DataGridViewCellStyle7
        Me.AnniGiuridici.FillWeight = 30.45686!
        Me.AnniGiuridici.HeaderText = "Anni  Giu/Ec"
        Me.AnniGiuridici.Name = "AnniGiuridici"
        Me.AnniGiuridici.ReadOnly = True
        Me.AnniGiuridici.Width = 45
        '
        'MesiGiuridici
        '
        Me.MesiGiuridici.DataPropertyName = "MesiGiuridici"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiGiuridici.DefaultCellStyle = DataGridViewCellStyle8
        Me.MesiGiuridici.HeaderText = "Mesi Giu/Ec"
        Me.MesiGiuridici.Name = "MesiGiuridici"
        Me.MesiGiuridici.ReadOnly = True
        Me.MesiGiuridici.Width = 45
        '
        'AnniEconomici
        '
        Me.AnniEconomici.DataPropertyName = "AnniEconomici"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniEconomici.DefaultCellStyle = DataGridViewCellStyle9
        Me.AnniEconomici.HeaderText = "Anni SoloEc"
        Me.AnniEconomici.Name = "AnniEconomici"
        Me.AnniEconomici.ReadOnly = True
        Me.AnniEconomici.Width = 45
        '
        'MesiEconomici
        '
        Me.MesiEconomici.DataPropertyName = "MesiEconomici"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiEconomici.DefaultCellStyle = DataGridViewCellStyle10
        Me.MesiEconomici.HeaderText = "Mesi SoloEc"
        Me.MesiEconomici.Name = "MesiEconomici"
        Me.MesiEconomici.ReadOnly = True
        Me.MesiEconomici.Width = 45
        '
        'ADpersonam
        '
        Me.ADpersonam.DataPropertyName = "AdPersonam"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ADpersonam.DefaultCellStyle = DataGridViewCellStyle11
        Me.ADpersonam.HeaderText = "Ad Personam"
        Me.ADpersonam.Name = "ADpersonam"
        Me.ADpersonam.ReadOnly = True
        Me.ADpersonam.Width = 71
        '
        'BarraStato
        '
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 443)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DatoErrore, Me.Tipo, Me.Quota, Me.Codice_Trasformazione, Me.StatusBarPanel1})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(831, 25)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 59
        '
        'DatoErrore
        '
        Me.DatoErrore.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.DatoErrore.Name = "DatoErrore"
        Me.DatoErrore.Text = "Pronto"
        Me.DatoErrore.Width = 500
        '
        'Tipo
        '
        Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.Tipo.Width = 50
        '
        'Quota
        '
        Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Quota.Name = "Quota"
        Me.Quota.Width = 50
        '
        'Codice_Trasformazione
        '
        Me.Codice_Trasformazione.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Codice_Trasformazione.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Codice_Trasformazione.Name = "Codice_Trasformazione"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.StatusBarPanel1.Text = "GG"
        Me.StatusBarPanel1.Width = 50
        '
        'FrmDGSARicostruzioneCarriera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 468)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.GrdDipende)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmDGSARicostruzioneCarriera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ricostruzione Carriera DSGA (anno 2000)"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniFunzione As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents TxtGiorniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EtiDataCalcolo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniFunzione As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiEconomici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMesiGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdDatiInizialiCarriera As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdDipende As System.Windows.Forms.DataGridView
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataCorrente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClasseStip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Motivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADpersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampaQuadro As System.Windows.Forms.Button
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Public WithEvents DatoErrore As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
    Public WithEvents Quota As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Codice_Trasformazione As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
End Class
