<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEmolumenti
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ' VS.NET Windows Form Designer requires the following procedure
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEmolumenti))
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdImporti = New System.Windows.Forms.Button()
        Me.CmdAzzera = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdRicalcola = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdCompensiMensili = New System.Windows.Forms.DataGridView()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroMese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceValuta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltriCompensi02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompensiAccessori = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AltriCompensi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EtiTipoCalcoloPensione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiDataImmissioneEconomica = New System.Windows.Forms.Label()
        Me.EtiDataPensione = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.LstAnniNecessari = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BdnCompensiMensili = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BdnAnniInseriti = New System.Windows.Forms.ToolStripComboBox()
        Me.BdnCkFiltro = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BdnEtiMessaggio = New System.Windows.Forms.ToolStripLabel()
        Me.GrdCompensiAnnuali = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdCompensiMensili, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.BdnCompensiMensili, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnCompensiMensili.SuspendLayout()
        CType(Me.GrdCompensiAnnuali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdImporti)
        Me.Panel1.Controls.Add(Me.CmdAzzera)
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdRicalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(879, 28)
        Me.Panel1.TabIndex = 1
        Me.Panel1.TabStop = True
        '
        'CmdImporti
        '
        Me.CmdImporti.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdImporti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdImporti.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdImporti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdImporti.ForeColor = System.Drawing.Color.Black
        Me.CmdImporti.Location = New System.Drawing.Point(570, 0)
        Me.CmdImporti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdImporti.Name = "CmdImporti"
        Me.CmdImporti.Size = New System.Drawing.Size(95, 26)
        Me.CmdImporti.TabIndex = 7
        Me.CmdImporti.Text = "&Importi"
        Me.ToolTip1.SetToolTip(Me.CmdImporti, "Apre il quadro sipendi dirigenti per inserire le singole voci")
        Me.CmdImporti.UseVisualStyleBackColor = False
        '
        'CmdAzzera
        '
        Me.CmdAzzera.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAzzera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAzzera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAzzera.ForeColor = System.Drawing.Color.Black
        Me.CmdAzzera.Location = New System.Drawing.Point(475, 0)
        Me.CmdAzzera.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAzzera.Name = "CmdAzzera"
        Me.CmdAzzera.Size = New System.Drawing.Size(95, 26)
        Me.CmdAzzera.TabIndex = 6
        Me.CmdAzzera.Text = "a&Zzera"
        Me.CmdAzzera.UseVisualStyleBackColor = False
        Me.CmdAzzera.Visible = False
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(380, 0)
        Me.CmdAnnulla.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(95, 26)
        Me.CmdAnnulla.TabIndex = 4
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
        Me.CmdStampa.Location = New System.Drawing.Point(285, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(95, 26)
        Me.CmdStampa.TabIndex = 3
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
        Me.CmdElimina.Location = New System.Drawing.Point(190, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(95, 26)
        Me.CmdElimina.TabIndex = 2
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
        Me.CmdSalva.Location = New System.Drawing.Point(95, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(95, 26)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdRicalcola
        '
        Me.CmdRicalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdRicalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdRicalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdRicalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRicalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdRicalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdRicalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdRicalcola.Name = "CmdRicalcola"
        Me.CmdRicalcola.Size = New System.Drawing.Size(95, 26)
        Me.CmdRicalcola.TabIndex = 0
        Me.CmdRicalcola.Text = "&Ricalcola"
        Me.CmdRicalcola.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(782, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(95, 26)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdCompensiMensili
        '
        Me.GrdCompensiMensili.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCompensiMensili.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdCompensiMensili.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdCompensiMensili.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCompensiMensili.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdCompensiMensili.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCompensiMensili.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceLavoratore, Me.Anno, Me.NumeroMese, Me.Mese, Me.CodiceValuta, Me.Stipendio, Me.IIS, Me.AltriCompensi02, Me.CompensiAccessori, Me.AltriCompensi, Me.TotaleStipendio, Me.CodiceMotivazione})
        Me.GrdCompensiMensili.GridColor = System.Drawing.Color.Black
        Me.GrdCompensiMensili.Location = New System.Drawing.Point(7, 77)
        Me.GrdCompensiMensili.MultiSelect = False
        Me.GrdCompensiMensili.Name = "GrdCompensiMensili"
        Me.GrdCompensiMensili.RowHeadersWidth = 25
        Me.GrdCompensiMensili.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GrdCompensiMensili.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GrdCompensiMensili.Size = New System.Drawing.Size(784, 337)
        Me.GrdCompensiMensili.TabIndex = 0
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceLavoratore"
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Anno.DefaultCellStyle = DataGridViewCellStyle3
        Me.Anno.HeaderText = "Anno"
        Me.Anno.MaxInputLength = 4
        Me.Anno.Name = "Anno"
        Me.Anno.Width = 50
        '
        'NumeroMese
        '
        Me.NumeroMese.DataPropertyName = "NumeroMese"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NumeroMese.DefaultCellStyle = DataGridViewCellStyle4
        Me.NumeroMese.HeaderText = "Numero Mese"
        Me.NumeroMese.Name = "NumeroMese"
        Me.NumeroMese.Visible = False
        Me.NumeroMese.Width = 50
        '
        'Mese
        '
        Me.Mese.DataPropertyName = "NomeMese"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Format = "00"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Mese.DefaultCellStyle = DataGridViewCellStyle5
        Me.Mese.HeaderText = "Mese"
        Me.Mese.Name = "Mese"
        Me.Mese.Visible = False
        Me.Mese.Width = 80
        '
        'CodiceValuta
        '
        Me.CodiceValuta.DataPropertyName = "CodiceValuta"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceValuta.DefaultCellStyle = DataGridViewCellStyle6
        Me.CodiceValuta.HeaderText = "Valuta"
        Me.CodiceValuta.MaxInputLength = 2
        Me.CodiceValuta.Name = "CodiceValuta"
        Me.CodiceValuta.ReadOnly = True
        Me.CodiceValuta.Width = 40
        '
        'Stipendio
        '
        Me.Stipendio.DataPropertyName = "Stipendio"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Stipendio.DefaultCellStyle = DataGridViewCellStyle7
        Me.Stipendio.HeaderText = "Stipendio Base"
        Me.Stipendio.MaxInputLength = 10
        Me.Stipendio.Name = "Stipendio"
        Me.Stipendio.Width = 90
        '
        'IIS
        '
        Me.IIS.DataPropertyName = "IIS"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.IIS.DefaultCellStyle = DataGridViewCellStyle8
        Me.IIS.HeaderText = "IIS"
        Me.IIS.MaxInputLength = 10
        Me.IIS.Name = "IIS"
        Me.IIS.Width = 90
        '
        'AltriCompensi02
        '
        Me.AltriCompensi02.DataPropertyName = "AltriCompensi02"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.AltriCompensi02.DefaultCellStyle = DataGridViewCellStyle9
        Me.AltriCompensi02.HeaderText = "Ulteriori Base"
        Me.AltriCompensi02.MaxInputLength = 15
        Me.AltriCompensi02.Name = "AltriCompensi02"
        Me.AltriCompensi02.ToolTipText = "Altri compensi validi 18% (Vacanza contrattuale)"
        Me.AltriCompensi02.Width = 90
        '
        'CompensiAccessori
        '
        Me.CompensiAccessori.DataPropertyName = "CompensiAccessori"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CompensiAccessori.DefaultCellStyle = DataGridViewCellStyle10
        Me.CompensiAccessori.HeaderText = "Accessori"
        Me.CompensiAccessori.MaxInputLength = 10
        Me.CompensiAccessori.Name = "CompensiAccessori"
        Me.CompensiAccessori.Width = 80
        '
        'AltriCompensi
        '
        Me.AltriCompensi.DataPropertyName = "AltriCompensi01"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.AltriCompensi.DefaultCellStyle = DataGridViewCellStyle11
        Me.AltriCompensi.HeaderText = "Altri Accessori"
        Me.AltriCompensi.MaxInputLength = 15
        Me.AltriCompensi.Name = "AltriCompensi"
        Me.AltriCompensi.ToolTipText = "Altri Compensi accessori (non calcolo 18%)"
        Me.AltriCompensi.Width = 90
        '
        'TotaleStipendio
        '
        Me.TotaleStipendio.DataPropertyName = "TotaleStipendio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TotaleStipendio.DefaultCellStyle = DataGridViewCellStyle12
        Me.TotaleStipendio.HeaderText = "Totale"
        Me.TotaleStipendio.Name = "TotaleStipendio"
        Me.TotaleStipendio.ReadOnly = True
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.HeaderText = "Codice Motivazione"
        Me.CodiceMotivazione.MaxInputLength = 3
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Blue
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(408, 76)
        Me.TextBox3.MaxLength = 15
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 22)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Blue
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(128, 52)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(116, 22)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.EtiTipoCalcoloPensione)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.EtiDataImmissioneEconomica)
        Me.Panel3.Controls.Add(Me.EtiDataPensione)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Location = New System.Drawing.Point(8, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(868, 35)
        Me.Panel3.TabIndex = 2
        '
        'EtiTipoCalcoloPensione
        '
        Me.EtiTipoCalcoloPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiTipoCalcoloPensione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTipoCalcoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoCalcoloPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoCalcoloPensione.Location = New System.Drawing.Point(700, 7)
        Me.EtiTipoCalcoloPensione.Name = "EtiTipoCalcoloPensione"
        Me.EtiTipoCalcoloPensione.Size = New System.Drawing.Size(158, 22)
        Me.EtiTipoCalcoloPensione.TabIndex = 7
        Me.EtiTipoCalcoloPensione.Text = "Retributivo"
        Me.EtiTipoCalcoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(593, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 22)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Tipo Pensione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataImmissioneEconomica
        '
        Me.EtiDataImmissioneEconomica.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataImmissioneEconomica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataImmissioneEconomica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataImmissioneEconomica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataImmissioneEconomica.Location = New System.Drawing.Point(465, 7)
        Me.EtiDataImmissioneEconomica.Name = "EtiDataImmissioneEconomica"
        Me.EtiDataImmissioneEconomica.Size = New System.Drawing.Size(122, 22)
        Me.EtiDataImmissioneEconomica.TabIndex = 5
        Me.EtiDataImmissioneEconomica.Text = "Data Pensione"
        Me.EtiDataImmissioneEconomica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensione
        '
        Me.EtiDataPensione.BackColor = System.Drawing.Color.LimeGreen
        Me.EtiDataPensione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensione.Location = New System.Drawing.Point(132, 4)
        Me.EtiDataPensione.Name = "EtiDataPensione"
        Me.EtiDataPensione.Size = New System.Drawing.Size(122, 22)
        Me.EtiDataPensione.TabIndex = 4
        Me.EtiDataPensione.Text = "Data Pensione"
        Me.EtiDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(260, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(199, 22)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Immissione in Ruolo Economico"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 22)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Pensione"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StampaTabella
        '
        '
        'LstAnniNecessari
        '
        Me.LstAnniNecessari.BackColor = System.Drawing.Color.LightYellow
        Me.LstAnniNecessari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAnniNecessari.FormattingEnabled = True
        Me.LstAnniNecessari.IntegralHeight = False
        Me.LstAnniNecessari.ItemHeight = 16
        Me.LstAnniNecessari.Location = New System.Drawing.Point(794, 77)
        Me.LstAnniNecessari.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.LstAnniNecessari.Name = "LstAnniNecessari"
        Me.LstAnniNecessari.Size = New System.Drawing.Size(80, 518)
        Me.LstAnniNecessari.Sorted = True
        Me.LstAnniNecessari.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.LstAnniNecessari, "Anni stipendi necessari al calcoolo")
        '
        'BdnCompensiMensili
        '
        Me.BdnCompensiMensili.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnCompensiMensili.AutoSize = False
        Me.BdnCompensiMensili.CountItem = Me.BindingNavigatorCountItem
        Me.BdnCompensiMensili.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnCompensiMensili.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnCompensiMensili.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnCompensiMensili.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.BdnAnniInseriti, Me.BdnCkFiltro, Me.ToolStripSeparator2, Me.BdnEtiMessaggio})
        Me.BdnCompensiMensili.Location = New System.Drawing.Point(0, 600)
        Me.BdnCompensiMensili.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnCompensiMensili.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnCompensiMensili.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnCompensiMensili.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnCompensiMensili.Name = "BdnCompensiMensili"
        Me.BdnCompensiMensili.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnCompensiMensili.Size = New System.Drawing.Size(879, 22)
        Me.BdnCompensiMensili.TabIndex = 146
        Me.BdnCompensiMensili.Text = "BindingNavigator1"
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
        'BdnAnniInseriti
        '
        Me.BdnAnniInseriti.AutoSize = False
        Me.BdnAnniInseriti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnAnniInseriti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BdnAnniInseriti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnAnniInseriti.Name = "BdnAnniInseriti"
        Me.BdnAnniInseriti.Size = New System.Drawing.Size(100, 23)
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
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'BdnEtiMessaggio
        '
        Me.BdnEtiMessaggio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BdnEtiMessaggio.Name = "BdnEtiMessaggio"
        Me.BdnEtiMessaggio.Size = New System.Drawing.Size(93, 19)
        Me.BdnEtiMessaggio.Text = "ToolStripLabel1"
        '
        'GrdCompensiAnnuali
        '
        Me.GrdCompensiAnnuali.AllowUserToAddRows = False
        Me.GrdCompensiAnnuali.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCompensiAnnuali.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.GrdCompensiAnnuali.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdCompensiAnnuali.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCompensiAnnuali.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GrdCompensiAnnuali.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCompensiAnnuali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.GrdCompensiAnnuali.GridColor = System.Drawing.Color.Black
        Me.GrdCompensiAnnuali.Location = New System.Drawing.Point(8, 420)
        Me.GrdCompensiAnnuali.MultiSelect = False
        Me.GrdCompensiAnnuali.Name = "GrdCompensiAnnuali"
        Me.GrdCompensiAnnuali.RowHeadersWidth = 25
        Me.GrdCompensiAnnuali.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GrdCompensiAnnuali.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GrdCompensiAnnuali.Size = New System.Drawing.Size(783, 175)
        Me.GrdCompensiAnnuali.TabIndex = 147
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodiceDipende"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Anno"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn2.HeaderText = "Anno"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NumeroMese"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn3.HeaderText = "Numero Mese"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NomeMese"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Format = "00"
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mese"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ImpStipendio"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn5.HeaderText = "Stipendio"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ImpIIS"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn6.HeaderText = "IIS"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ImpAltriCompensi01"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ulteriori"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Altri compensi validi 18% (Vacanza contrattuale)"
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ImpCompensiAccessori"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn8.HeaderText = "Accessori"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ImpTotaleStipendio"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.Format = "C2"
        DataGridViewCellStyle22.NullValue = Nothing
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn10.HeaderText = "Totale"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CodiceValuta"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Valuta"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CodiceMotivazione"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Codice Motivazione"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'FrmEmolumenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 622)
        Me.Controls.Add(Me.GrdCompensiAnnuali)
        Me.Controls.Add(Me.LstAnniNecessari)
        Me.Controls.Add(Me.GrdCompensiMensili)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BdnCompensiMensili)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEmolumenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Emolumenti"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdCompensiMensili, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BdnCompensiMensili, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnCompensiMensili.ResumeLayout(False)
        Me.BdnCompensiMensili.PerformLayout()
        CType(Me.GrdCompensiAnnuali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdRicalcola As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Private WithEvents GrdCompensiMensili As System.Windows.Forms.DataGridView
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents EtiDataImmissioneEconomica As System.Windows.Forms.Label
    Friend WithEvents EtiDataPensione As System.Windows.Forms.Label
    Friend WithEvents CmdAzzera As System.Windows.Forms.Button
    Friend WithEvents LstAnniNecessari As System.Windows.Forms.ListBox
    Friend WithEvents EtiTipoCalcoloPensione As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BdnCompensiMensili As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BdnAnniInseriti As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BdnCkFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents GrdCompensiAnnuali As System.Windows.Forms.DataGridView
    Friend WithEvents BdnEtiMessaggio As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CodiceLavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroMese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mese As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceValuta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltriCompensi02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompensiAccessori As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AltriCompensi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdImporti As System.Windows.Forms.Button

End Class
