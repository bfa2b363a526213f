<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIrpef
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
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdEdit = New System.Windows.Forms.Button()
        Me.CmdAggiungi = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Sscelta = New System.Windows.Forms.TabControl()
        Me.TabIrpef = New System.Windows.Forms.TabPage()
        Me.GrdAliquoteIrpef = New System.Windows.Forms.DataGridView()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoIniziale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoFinale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpostaMassima = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabRiduzioni = New System.Windows.Forms.TabPage()
        Me.GrdRiduzioni = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDetrazioniLavDip = New System.Windows.Forms.TabPage()
        Me.GrdDetrazioniLav_Dip = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDetrazioniLav_Pens = New System.Windows.Forms.TabPage()
        Me.GrdDetrazioniLav_Pens = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDetrazioniMoglie = New System.Windows.Forms.TabPage()
        Me.GrdDetrazioneMoglie = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetrtazioneMoglie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetrazioneMassima = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDetrazioniFigli = New System.Windows.Forms.TabPage()
        Me.GrdDetrazioneFigli = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetrazioneFiglio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabDetrazioniAltriFam = New System.Windows.Forms.TabPage()
        Me.GrdDetrazioneAltriFam = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoDetrazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetrazioneMinima = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstDate = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CkTutti = New System.Windows.Forms.RadioButton()
        Me.CkPerData = New System.Windows.Forms.RadioButton()
        Me.PnlCalcolo = New System.Windows.Forms.Panel()
        Me.EtiRisultatoCalcolo_Mensile = New System.Windows.Forms.Label()
        Me.EtiRisultatoCalcolo = New System.Windows.Forms.Label()
        Me.EtiTipoCalcolo = New System.Windows.Forms.Label()
        Me.MtxtData = New System.Windows.Forms.MaskedTextBox()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.MTxtImporto = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiImponibile = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Sscelta.SuspendLayout()
        Me.TabIrpef.SuspendLayout()
        CType(Me.GrdAliquoteIrpef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabRiduzioni.SuspendLayout()
        CType(Me.GrdRiduzioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDetrazioniLavDip.SuspendLayout()
        CType(Me.GrdDetrazioniLav_Dip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDetrazioniLav_Pens.SuspendLayout()
        CType(Me.GrdDetrazioniLav_Pens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDetrazioniMoglie.SuspendLayout()
        CType(Me.GrdDetrazioneMoglie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDetrazioniFigli.SuspendLayout()
        CType(Me.GrdDetrazioneFigli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDetrazioniAltriFam.SuspendLayout()
        CType(Me.GrdDetrazioneAltriFam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCalcolo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdEdit)
        Me.Panel1.Controls.Add(Me.CmdAggiungi)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 30)
        Me.Panel1.TabIndex = 23
        '
        'CmdEdit
        '
        Me.CmdEdit.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEdit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdEdit.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEdit.ForeColor = System.Drawing.Color.Black
        Me.CmdEdit.Location = New System.Drawing.Point(304, 0)
        Me.CmdEdit.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(76, 26)
        Me.CmdEdit.TabIndex = 6
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = False
        '
        'CmdAggiungi
        '
        Me.CmdAggiungi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAggiungi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAggiungi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAggiungi.ForeColor = System.Drawing.Color.Black
        Me.CmdAggiungi.Location = New System.Drawing.Point(228, 0)
        Me.CmdAggiungi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAggiungi.Name = "CmdAggiungi"
        Me.CmdAggiungi.Size = New System.Drawing.Size(76, 26)
        Me.CmdAggiungi.TabIndex = 4
        Me.CmdAggiungi.Text = "Aggiungi"
        Me.CmdAggiungi.UseVisualStyleBackColor = False
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(152, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(76, 26)
        Me.CmdSalva.TabIndex = 3
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.Control
        Me.CmdNuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdNuovo.Location = New System.Drawing.Point(76, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(76, 26)
        Me.CmdNuovo.TabIndex = 2
        Me.CmdNuovo.Text = "Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.Control
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(0, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(76, 26)
        Me.CmdElimina.TabIndex = 1
        Me.CmdElimina.Text = "Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(698, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(100, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Sscelta
        '
        Me.Sscelta.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.Sscelta.Controls.Add(Me.TabIrpef)
        Me.Sscelta.Controls.Add(Me.TabRiduzioni)
        Me.Sscelta.Controls.Add(Me.TabDetrazioniLavDip)
        Me.Sscelta.Controls.Add(Me.TabDetrazioniLav_Pens)
        Me.Sscelta.Controls.Add(Me.TabDetrazioniMoglie)
        Me.Sscelta.Controls.Add(Me.TabDetrazioniFigli)
        Me.Sscelta.Controls.Add(Me.TabDetrazioniAltriFam)
        Me.Sscelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sscelta.HotTrack = True
        Me.Sscelta.ItemSize = New System.Drawing.Size(150, 30)
        Me.Sscelta.Location = New System.Drawing.Point(154, 134)
        Me.Sscelta.Margin = New System.Windows.Forms.Padding(0)
        Me.Sscelta.Multiline = True
        Me.Sscelta.Name = "Sscelta"
        Me.Sscelta.SelectedIndex = 0
        Me.Sscelta.Size = New System.Drawing.Size(643, 337)
        Me.Sscelta.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Sscelta.TabIndex = 24
        '
        'TabIrpef
        '
        Me.TabIrpef.AllowDrop = True
        Me.TabIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabIrpef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabIrpef.Controls.Add(Me.GrdAliquoteIrpef)
        Me.TabIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabIrpef.Location = New System.Drawing.Point(4, 67)
        Me.TabIrpef.Margin = New System.Windows.Forms.Padding(4)
        Me.TabIrpef.Name = "TabIrpef"
        Me.TabIrpef.Padding = New System.Windows.Forms.Padding(4)
        Me.TabIrpef.Size = New System.Drawing.Size(635, 266)
        Me.TabIrpef.TabIndex = 0
        Me.TabIrpef.Text = "Scaglioni Irpef"
        '
        'GrdAliquoteIrpef
        '
        Me.GrdAliquoteIrpef.AllowUserToAddRows = False
        Me.GrdAliquoteIrpef.AllowUserToDeleteRows = False
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdAliquoteIrpef.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        Me.GrdAliquoteIrpef.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdAliquoteIrpef.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdAliquoteIrpef.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.GrdAliquoteIrpef.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdAliquoteIrpef.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataCorrente, Me.ImportoIniziale, Me.ImportoFinale, Me.Percentuale, Me.ImpostaMassima})
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdAliquoteIrpef.DefaultCellStyle = DataGridViewCellStyle33
        Me.GrdAliquoteIrpef.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdAliquoteIrpef.Location = New System.Drawing.Point(7, 7)
        Me.GrdAliquoteIrpef.Name = "GrdAliquoteIrpef"
        Me.GrdAliquoteIrpef.RowHeadersWidth = 30
        Me.GrdAliquoteIrpef.Size = New System.Drawing.Size(614, 236)
        Me.GrdAliquoteIrpef.TabIndex = 0
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataInizio"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.Format = "d"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataCorrente.HeaderText = "Data Inizio Val."
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.Width = 90
        '
        'ImportoIniziale
        '
        Me.ImportoIniziale.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Format = "N2"
        DataGridViewCellStyle35.NullValue = Nothing
        DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ImportoIniziale.DefaultCellStyle = DataGridViewCellStyle35
        Me.ImportoIniziale.HeaderText = "Importo Iniziale"
        Me.ImportoIniziale.Name = "ImportoIniziale"
        Me.ImportoIniziale.ReadOnly = True
        Me.ImportoIniziale.Width = 120
        '
        'ImportoFinale
        '
        Me.ImportoFinale.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = Nothing
        DataGridViewCellStyle36.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ImportoFinale.DefaultCellStyle = DataGridViewCellStyle36
        Me.ImportoFinale.HeaderText = "Importo Finale"
        Me.ImportoFinale.Name = "ImportoFinale"
        Me.ImportoFinale.Width = 125
        '
        'Percentuale
        '
        Me.Percentuale.DataPropertyName = "Percentuale"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N0"
        DataGridViewCellStyle37.NullValue = Nothing
        DataGridViewCellStyle37.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.Percentuale.DefaultCellStyle = DataGridViewCellStyle37
        Me.Percentuale.HeaderText = "%"
        Me.Percentuale.Name = "Percentuale"
        Me.Percentuale.Width = 40
        '
        'ImpostaMassima
        '
        Me.ImpostaMassima.DataPropertyName = "ImpostaMassima"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        DataGridViewCellStyle38.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ImpostaMassima.DefaultCellStyle = DataGridViewCellStyle38
        Me.ImpostaMassima.HeaderText = "Imposta Massima"
        Me.ImpostaMassima.Name = "ImpostaMassima"
        '
        'TabRiduzioni
        '
        Me.TabRiduzioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabRiduzioni.Controls.Add(Me.GrdRiduzioni)
        Me.TabRiduzioni.Location = New System.Drawing.Point(4, 67)
        Me.TabRiduzioni.Margin = New System.Windows.Forms.Padding(4)
        Me.TabRiduzioni.Name = "TabRiduzioni"
        Me.TabRiduzioni.Padding = New System.Windows.Forms.Padding(4)
        Me.TabRiduzioni.Size = New System.Drawing.Size(635, 266)
        Me.TabRiduzioni.TabIndex = 1
        Me.TabRiduzioni.Text = "Riduzioni Previdenza"
        '
        'GrdRiduzioni
        '
        Me.GrdRiduzioni.AllowUserToAddRows = False
        Me.GrdRiduzioni.AllowUserToDeleteRows = False
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdRiduzioni.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle39
        Me.GrdRiduzioni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRiduzioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.GrdRiduzioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRiduzioni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.GrdRiduzioni.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRiduzioni.Location = New System.Drawing.Point(14, 10)
        Me.GrdRiduzioni.Name = "GrdRiduzioni"
        Me.GrdRiduzioni.RowHeadersWidth = 30
        Me.GrdRiduzioni.Size = New System.Drawing.Size(607, 244)
        Me.GrdRiduzioni.TabIndex = 3
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DataInizio"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.Format = "d"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn6.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NomeRiduzione"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 160
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PercStipendio"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = Nothing
        DataGridViewCellStyle42.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn8.HeaderText = "Stipendi Percent."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PercSuStipendio"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N0"
        DataGridViewCellStyle43.NullValue = Nothing
        DataGridViewCellStyle43.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn9.HeaderText = "Stipendi Su."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PercContingenza"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        DataGridViewCellStyle44.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn10.HeaderText = "I.I.S.   Percent."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PercSuContingenza"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N0"
        DataGridViewCellStyle45.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn11.HeaderText = "I.I.S.  Su"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'TabDetrazioniLavDip
        '
        Me.TabDetrazioniLavDip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabDetrazioniLavDip.Controls.Add(Me.GrdDetrazioniLav_Dip)
        Me.TabDetrazioniLavDip.Location = New System.Drawing.Point(4, 67)
        Me.TabDetrazioniLavDip.Name = "TabDetrazioniLavDip"
        Me.TabDetrazioniLavDip.Size = New System.Drawing.Size(635, 266)
        Me.TabDetrazioniLavDip.TabIndex = 2
        Me.TabDetrazioniLavDip.Text = "Detrazioni Lavoratori"
        '
        'GrdDetrazioniLav_Dip
        '
        Me.GrdDetrazioniLav_Dip.AllowUserToAddRows = False
        Me.GrdDetrazioniLav_Dip.AllowUserToDeleteRows = False
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdDetrazioniLav_Dip.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle46
        Me.GrdDetrazioniLav_Dip.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDetrazioniLav_Dip.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDetrazioniLav_Dip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.GrdDetrazioniLav_Dip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDetrazioniLav_Dip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDetrazioniLav_Dip.DefaultCellStyle = DataGridViewCellStyle48
        Me.GrdDetrazioniLav_Dip.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDetrazioniLav_Dip.Location = New System.Drawing.Point(6, 8)
        Me.GrdDetrazioniLav_Dip.Name = "GrdDetrazioniLav_Dip"
        Me.GrdDetrazioniLav_Dip.RowHeadersWidth = 30
        Me.GrdDetrazioniLav_Dip.Size = New System.Drawing.Size(624, 251)
        Me.GrdDetrazioniLav_Dip.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DataInizio"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.Format = "d"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn1.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 90
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle50.Format = "N2"
        DataGridViewCellStyle50.NullValue = Nothing
        DataGridViewCellStyle50.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn2.HeaderText = "Importo Iniziale"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "N2"
        DataGridViewCellStyle51.NullValue = Nothing
        DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn3.HeaderText = "Importo Finale"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ImportoDetrazione"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N0"
        DataGridViewCellStyle52.NullValue = Nothing
        DataGridViewCellStyle52.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn4.HeaderText = "Importo Detrazione"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 110
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DetrazioneMinima"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Format = "N2"
        DataGridViewCellStyle53.NullValue = Nothing
        DataGridViewCellStyle53.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn5.HeaderText = "Detrazione Minima"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'TabDetrazioniLav_Pens
        '
        Me.TabDetrazioniLav_Pens.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabDetrazioniLav_Pens.Controls.Add(Me.GrdDetrazioniLav_Pens)
        Me.TabDetrazioniLav_Pens.Location = New System.Drawing.Point(4, 67)
        Me.TabDetrazioniLav_Pens.Name = "TabDetrazioniLav_Pens"
        Me.TabDetrazioniLav_Pens.Size = New System.Drawing.Size(635, 266)
        Me.TabDetrazioniLav_Pens.TabIndex = 3
        Me.TabDetrazioniLav_Pens.Text = "Detrazioni Pensionati"
        '
        'GrdDetrazioniLav_Pens
        '
        Me.GrdDetrazioniLav_Pens.AllowUserToAddRows = False
        Me.GrdDetrazioniLav_Pens.AllowUserToDeleteRows = False
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdDetrazioniLav_Pens.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle54
        Me.GrdDetrazioniLav_Pens.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDetrazioniLav_Pens.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDetrazioniLav_Pens.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.GrdDetrazioniLav_Pens.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDetrazioniLav_Pens.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDetrazioniLav_Pens.DefaultCellStyle = DataGridViewCellStyle56
        Me.GrdDetrazioniLav_Pens.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDetrazioniLav_Pens.Location = New System.Drawing.Point(12, 7)
        Me.GrdDetrazioniLav_Pens.Name = "GrdDetrazioniLav_Pens"
        Me.GrdDetrazioniLav_Pens.RowHeadersWidth = 15
        Me.GrdDetrazioniLav_Pens.Size = New System.Drawing.Size(617, 240)
        Me.GrdDetrazioniLav_Pens.TabIndex = 2
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DataInizio"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.Format = "d"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn12.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 90
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle58.Format = "N2"
        DataGridViewCellStyle58.NullValue = Nothing
        DataGridViewCellStyle58.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn13.HeaderText = "Importo Iniziale"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 130
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.Format = "N2"
        DataGridViewCellStyle59.NullValue = Nothing
        DataGridViewCellStyle59.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn14.HeaderText = "Importo Finale"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 130
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ImportoDetrazione"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.Format = "N0"
        DataGridViewCellStyle60.NullValue = Nothing
        DataGridViewCellStyle60.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn15.HeaderText = "Importo Detrazione"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DetrazioneMinima"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle61.Format = "N2"
        DataGridViewCellStyle61.NullValue = Nothing
        DataGridViewCellStyle61.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn16.HeaderText = "Detrazione Minima"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'TabDetrazioniMoglie
        '
        Me.TabDetrazioniMoglie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabDetrazioniMoglie.Controls.Add(Me.GrdDetrazioneMoglie)
        Me.TabDetrazioniMoglie.Location = New System.Drawing.Point(4, 67)
        Me.TabDetrazioniMoglie.Name = "TabDetrazioniMoglie"
        Me.TabDetrazioniMoglie.Size = New System.Drawing.Size(635, 266)
        Me.TabDetrazioniMoglie.TabIndex = 4
        Me.TabDetrazioniMoglie.Text = "Detrazioni Moglie"
        '
        'GrdDetrazioneMoglie
        '
        Me.GrdDetrazioneMoglie.AllowUserToAddRows = False
        Me.GrdDetrazioneMoglie.AllowUserToDeleteRows = False
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdDetrazioneMoglie.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle62
        Me.GrdDetrazioneMoglie.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDetrazioneMoglie.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDetrazioneMoglie.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.GrdDetrazioneMoglie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDetrazioneMoglie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DetrtazioneMoglie, Me.DetrazioneMassima})
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDetrazioneMoglie.DefaultCellStyle = DataGridViewCellStyle64
        Me.GrdDetrazioneMoglie.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDetrazioneMoglie.Location = New System.Drawing.Point(7, 14)
        Me.GrdDetrazioneMoglie.Name = "GrdDetrazioneMoglie"
        Me.GrdDetrazioneMoglie.RowHeadersWidth = 30
        Me.GrdDetrazioneMoglie.Size = New System.Drawing.Size(621, 240)
        Me.GrdDetrazioneMoglie.TabIndex = 3
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DataInizio"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle65.Format = "d"
        DataGridViewCellStyle65.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn17.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Format = "N2"
        DataGridViewCellStyle66.NullValue = Nothing
        DataGridViewCellStyle66.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn18.HeaderText = "Importo Iniziale"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 120
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.Format = "N2"
        DataGridViewCellStyle67.NullValue = Nothing
        DataGridViewCellStyle67.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn19.HeaderText = "Importo Finale"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 120
        '
        'DetrtazioneMoglie
        '
        Me.DetrtazioneMoglie.DataPropertyName = "DetrazioneMoglie"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Format = "N0"
        DataGridViewCellStyle68.NullValue = Nothing
        DataGridViewCellStyle68.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DetrtazioneMoglie.DefaultCellStyle = DataGridViewCellStyle68
        Me.DetrtazioneMoglie.HeaderText = "Detrazione Moglie"
        Me.DetrtazioneMoglie.Name = "DetrtazioneMoglie"
        Me.DetrtazioneMoglie.Width = 120
        '
        'DetrazioneMassima
        '
        Me.DetrazioneMassima.DataPropertyName = "DetrazioneMassima"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Format = "N2"
        DataGridViewCellStyle69.NullValue = Nothing
        DataGridViewCellStyle69.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DetrazioneMassima.DefaultCellStyle = DataGridViewCellStyle69
        Me.DetrazioneMassima.HeaderText = "Detrazione Massima"
        Me.DetrazioneMassima.Name = "DetrazioneMassima"
        Me.DetrazioneMassima.Width = 120
        '
        'TabDetrazioniFigli
        '
        Me.TabDetrazioniFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabDetrazioniFigli.Controls.Add(Me.GrdDetrazioneFigli)
        Me.TabDetrazioniFigli.Location = New System.Drawing.Point(4, 67)
        Me.TabDetrazioniFigli.Name = "TabDetrazioniFigli"
        Me.TabDetrazioniFigli.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDetrazioniFigli.Size = New System.Drawing.Size(635, 266)
        Me.TabDetrazioniFigli.TabIndex = 5
        Me.TabDetrazioniFigli.Text = "Detrazione Figli"
        '
        'GrdDetrazioneFigli
        '
        Me.GrdDetrazioneFigli.AllowUserToAddRows = False
        Me.GrdDetrazioneFigli.AllowUserToDeleteRows = False
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdDetrazioneFigli.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle70
        Me.GrdDetrazioneFigli.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDetrazioneFigli.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDetrazioneFigli.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle71
        Me.GrdDetrazioneFigli.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDetrazioneFigli.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DetrazioneFiglio})
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDetrazioneFigli.DefaultCellStyle = DataGridViewCellStyle72
        Me.GrdDetrazioneFigli.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDetrazioneFigli.Location = New System.Drawing.Point(40, 20)
        Me.GrdDetrazioneFigli.Name = "GrdDetrazioneFigli"
        Me.GrdDetrazioneFigli.RowHeadersWidth = 30
        Me.GrdDetrazioneFigli.Size = New System.Drawing.Size(540, 228)
        Me.GrdDetrazioneFigli.TabIndex = 4
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DataInizio"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.Format = "d"
        DataGridViewCellStyle73.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn20.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 90
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle74.Format = "N2"
        DataGridViewCellStyle74.NullValue = Nothing
        DataGridViewCellStyle74.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn22.HeaderText = "Importo Iniziale"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 130
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.Format = "N2"
        DataGridViewCellStyle75.NullValue = Nothing
        DataGridViewCellStyle75.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridViewTextBoxColumn23.HeaderText = "Importo Finale"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 135
        '
        'DetrazioneFiglio
        '
        Me.DetrazioneFiglio.DataPropertyName = "DetrazioneFiglio"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle76.Format = "N0"
        DataGridViewCellStyle76.NullValue = Nothing
        DataGridViewCellStyle76.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DetrazioneFiglio.DefaultCellStyle = DataGridViewCellStyle76
        Me.DetrazioneFiglio.HeaderText = "Detrazione Figlio"
        Me.DetrazioneFiglio.Name = "DetrazioneFiglio"
        Me.DetrazioneFiglio.Width = 120
        '
        'TabDetrazioniAltriFam
        '
        Me.TabDetrazioniAltriFam.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabDetrazioniAltriFam.Controls.Add(Me.GrdDetrazioneAltriFam)
        Me.TabDetrazioniAltriFam.Location = New System.Drawing.Point(4, 67)
        Me.TabDetrazioniAltriFam.Name = "TabDetrazioniAltriFam"
        Me.TabDetrazioniAltriFam.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDetrazioniAltriFam.Size = New System.Drawing.Size(635, 266)
        Me.TabDetrazioniAltriFam.TabIndex = 6
        Me.TabDetrazioniAltriFam.Text = "Detrazioni Altri Familiari"
        '
        'GrdDetrazioneAltriFam
        '
        Me.GrdDetrazioneAltriFam.AllowUserToAddRows = False
        Me.GrdDetrazioneAltriFam.AllowUserToDeleteRows = False
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.Color.Black
        Me.GrdDetrazioneAltriFam.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle77
        Me.GrdDetrazioneAltriFam.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDetrazioneAltriFam.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDetrazioneAltriFam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle78
        Me.GrdDetrazioneAltriFam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDetrazioneAltriFam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.ImportoDetrazione, Me.DetrazioneMinima})
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDetrazioneAltriFam.DefaultCellStyle = DataGridViewCellStyle79
        Me.GrdDetrazioneAltriFam.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDetrazioneAltriFam.Location = New System.Drawing.Point(6, 10)
        Me.GrdDetrazioneAltriFam.Name = "GrdDetrazioneAltriFam"
        Me.GrdDetrazioneAltriFam.RowHeadersWidth = 30
        Me.GrdDetrazioneAltriFam.Size = New System.Drawing.Size(623, 248)
        Me.GrdDetrazioneAltriFam.TabIndex = 4
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DataInizio"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.Format = "d"
        DataGridViewCellStyle80.NullValue = Nothing
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn26.HeaderText = "Data Inizio Val."
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ImportoIniziale"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle81.Format = "N2"
        DataGridViewCellStyle81.NullValue = Nothing
        DataGridViewCellStyle81.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridViewTextBoxColumn27.HeaderText = "Importo Iniziale"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ImportoFinale"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle82.Format = "N2"
        DataGridViewCellStyle82.NullValue = Nothing
        DataGridViewCellStyle82.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridViewTextBoxColumn28.HeaderText = "Importo Finale"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 120
        '
        'ImportoDetrazione
        '
        Me.ImportoDetrazione.DataPropertyName = "ImportoDetrazione"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle83.Format = "N0"
        DataGridViewCellStyle83.NullValue = Nothing
        DataGridViewCellStyle83.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ImportoDetrazione.DefaultCellStyle = DataGridViewCellStyle83
        Me.ImportoDetrazione.HeaderText = "Importo Detrazione"
        Me.ImportoDetrazione.Name = "ImportoDetrazione"
        Me.ImportoDetrazione.Width = 120
        '
        'DetrazioneMinima
        '
        Me.DetrazioneMinima.DataPropertyName = "DetrazioneMinima"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle84.Format = "N2"
        DataGridViewCellStyle84.NullValue = Nothing
        DataGridViewCellStyle84.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DetrazioneMinima.DefaultCellStyle = DataGridViewCellStyle84
        Me.DetrazioneMinima.HeaderText = "Detrazione Minima"
        Me.DetrazioneMinima.Name = "DetrazioneMinima"
        Me.DetrazioneMinima.Width = 120
        '
        'LstDate
        '
        Me.LstDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LstDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstDate.FormatString = "d"
        Me.LstDate.FormattingEnabled = True
        Me.LstDate.ItemHeight = 16
        Me.LstDate.Location = New System.Drawing.Point(11, 193)
        Me.LstDate.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.LstDate.Name = "LstDate"
        Me.LstDate.Size = New System.Drawing.Size(137, 180)
        Me.LstDate.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Maroon
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(11, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 31)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Valido da:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CkTutti
        '
        Me.CkTutti.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkTutti.Checked = True
        Me.CkTutti.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
        Me.CkTutti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkTutti.Location = New System.Drawing.Point(11, 379)
        Me.CkTutti.Name = "CkTutti"
        Me.CkTutti.Size = New System.Drawing.Size(137, 35)
        Me.CkTutti.TabIndex = 3
        Me.CkTutti.TabStop = True
        Me.CkTutti.Text = "Tutti"
        Me.CkTutti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkTutti.UseVisualStyleBackColor = True
        '
        'CkPerData
        '
        Me.CkPerData.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkPerData.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
        Me.CkPerData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkPerData.Location = New System.Drawing.Point(11, 422)
        Me.CkPerData.Name = "CkPerData"
        Me.CkPerData.Size = New System.Drawing.Size(137, 35)
        Me.CkPerData.TabIndex = 27
        Me.CkPerData.Text = "Per Data"
        Me.CkPerData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPerData.UseVisualStyleBackColor = True
        '
        'PnlCalcolo
        '
        Me.PnlCalcolo.Controls.Add(Me.Label7)
        Me.PnlCalcolo.Controls.Add(Me.EtiImponibile)
        Me.PnlCalcolo.Controls.Add(Me.Label6)
        Me.PnlCalcolo.Controls.Add(Me.Label5)
        Me.PnlCalcolo.Controls.Add(Me.Label4)
        Me.PnlCalcolo.Controls.Add(Me.Label3)
        Me.PnlCalcolo.Controls.Add(Me.EtiRisultatoCalcolo_Mensile)
        Me.PnlCalcolo.Controls.Add(Me.EtiRisultatoCalcolo)
        Me.PnlCalcolo.Controls.Add(Me.EtiTipoCalcolo)
        Me.PnlCalcolo.Controls.Add(Me.MtxtData)
        Me.PnlCalcolo.Controls.Add(Me.CmdCalcola)
        Me.PnlCalcolo.Controls.Add(Me.MTxtImporto)
        Me.PnlCalcolo.Controls.Add(Me.Label1)
        Me.PnlCalcolo.Location = New System.Drawing.Point(16, 36)
        Me.PnlCalcolo.Name = "PnlCalcolo"
        Me.PnlCalcolo.Size = New System.Drawing.Size(765, 90)
        Me.PnlCalcolo.TabIndex = 28
        '
        'EtiRisultatoCalcolo_Mensile
        '
        Me.EtiRisultatoCalcolo_Mensile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRisultatoCalcolo_Mensile.Location = New System.Drawing.Point(414, 58)
        Me.EtiRisultatoCalcolo_Mensile.Name = "EtiRisultatoCalcolo_Mensile"
        Me.EtiRisultatoCalcolo_Mensile.Size = New System.Drawing.Size(94, 20)
        Me.EtiRisultatoCalcolo_Mensile.TabIndex = 6
        Me.EtiRisultatoCalcolo_Mensile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRisultatoCalcolo
        '
        Me.EtiRisultatoCalcolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRisultatoCalcolo.Location = New System.Drawing.Point(414, 34)
        Me.EtiRisultatoCalcolo.Name = "EtiRisultatoCalcolo"
        Me.EtiRisultatoCalcolo.Size = New System.Drawing.Size(94, 20)
        Me.EtiRisultatoCalcolo.TabIndex = 5
        Me.EtiRisultatoCalcolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTipoCalcolo
        '
        Me.EtiTipoCalcolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoCalcolo.Location = New System.Drawing.Point(78, 9)
        Me.EtiTipoCalcolo.Name = "EtiTipoCalcolo"
        Me.EtiTipoCalcolo.Size = New System.Drawing.Size(147, 20)
        Me.EtiTipoCalcolo.TabIndex = 4
        Me.EtiTipoCalcolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MtxtData
        '
        Me.MtxtData.Location = New System.Drawing.Point(78, 57)
        Me.MtxtData.Mask = "00/00/0000"
        Me.MtxtData.Name = "MtxtData"
        Me.MtxtData.Size = New System.Drawing.Size(93, 22)
        Me.MtxtData.TabIndex = 3
        Me.MtxtData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtData.ValidatingType = GetType(Date)
        '
        'CmdCalcola
        '
        Me.CmdCalcola.Location = New System.Drawing.Point(613, 57)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(117, 22)
        Me.CmdCalcola.TabIndex = 2
        Me.CmdCalcola.Text = "Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = True
        '
        'MTxtImporto
        '
        Me.MTxtImporto.Location = New System.Drawing.Point(78, 33)
        Me.MTxtImporto.Mask = "99999999"
        Me.MTxtImporto.Name = "MTxtImporto"
        Me.MTxtImporto.Size = New System.Drawing.Size(94, 22)
        Me.MTxtImporto.TabIndex = 1
        Me.MTxtImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtImporto.ValidatingType = GetType(Integer)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Importo "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Data"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Tipo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(356, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Annuo "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(350, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Mensile"
        '
        'EtiImponibile
        '
        Me.EtiImponibile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImponibile.Location = New System.Drawing.Point(414, 9)
        Me.EtiImponibile.Name = "EtiImponibile"
        Me.EtiImponibile.Size = New System.Drawing.Size(94, 20)
        Me.EtiImponibile.TabIndex = 11
        Me.EtiImponibile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(335, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Imponibile"
        '
        'FrmIrpef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 482)
        Me.Controls.Add(Me.PnlCalcolo)
        Me.Controls.Add(Me.CkPerData)
        Me.Controls.Add(Me.CkTutti)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LstDate)
        Me.Controls.Add(Me.Sscelta)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmIrpef"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Irpef"
        Me.Panel1.ResumeLayout(False)
        Me.Sscelta.ResumeLayout(False)
        Me.TabIrpef.ResumeLayout(False)
        CType(Me.GrdAliquoteIrpef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRiduzioni.ResumeLayout(False)
        CType(Me.GrdRiduzioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDetrazioniLavDip.ResumeLayout(False)
        CType(Me.GrdDetrazioniLav_Dip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDetrazioniLav_Pens.ResumeLayout(False)
        CType(Me.GrdDetrazioniLav_Pens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDetrazioniMoglie.ResumeLayout(False)
        CType(Me.GrdDetrazioneMoglie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDetrazioniFigli.ResumeLayout(False)
        CType(Me.GrdDetrazioneFigli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDetrazioniAltriFam.ResumeLayout(False)
        CType(Me.GrdDetrazioneAltriFam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCalcolo.ResumeLayout(False)
        Me.PnlCalcolo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents Sscelta As TabControl
    Friend WithEvents TabIrpef As TabPage
    Friend WithEvents GrdAliquoteIrpef As DataGridView
    Friend WithEvents TabRiduzioni As TabPage
    Friend WithEvents CmdElimina As Button
    Friend WithEvents CmdNuovo As Button
    Friend WithEvents CmdSalva As Button
    Friend WithEvents CmdAggiungi As Button
    Friend WithEvents CmdEdit As Button
    Friend WithEvents TabDetrazioniLavDip As TabPage
    Friend WithEvents TabDetrazioniLav_Pens As TabPage
    Friend WithEvents TabDetrazioniMoglie As TabPage
    Friend WithEvents GrdRiduzioni As DataGridView
    Friend WithEvents LstDate As ListBox
    Friend WithEvents GrdDetrazioniLav_Dip As DataGridView
    Friend WithEvents GrdDetrazioniLav_Pens As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents CkTutti As RadioButton
    Friend WithEvents CkPerData As RadioButton
    Friend WithEvents TabDetrazioniFigli As TabPage
    Friend WithEvents GrdDetrazioneMoglie As DataGridView
    Friend WithEvents GrdDetrazioneFigli As DataGridView
    Friend WithEvents TabDetrazioniAltriFam As TabPage
    Friend WithEvents GrdDetrazioneAltriFam As DataGridView
    Friend WithEvents DataCorrente As DataGridViewTextBoxColumn
    Friend WithEvents ImportoIniziale As DataGridViewTextBoxColumn
    Friend WithEvents ImportoFinale As DataGridViewTextBoxColumn
    Friend WithEvents Percentuale As DataGridViewTextBoxColumn
    Friend WithEvents ImpostaMassima As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DetrtazioneMoglie As DataGridViewTextBoxColumn
    Friend WithEvents DetrazioneMassima As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DetrazioneFiglio As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents ImportoDetrazione As DataGridViewTextBoxColumn
    Friend WithEvents DetrazioneMinima As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents PnlCalcolo As Panel
    Friend WithEvents MtxtData As MaskedTextBox
    Friend WithEvents CmdCalcola As Button
    Friend WithEvents MTxtImporto As MaskedTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents EtiRisultatoCalcolo As Label
    Friend WithEvents EtiTipoCalcolo As Label
    Friend WithEvents EtiRisultatoCalcolo_Mensile As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents EtiImponibile As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
End Class
