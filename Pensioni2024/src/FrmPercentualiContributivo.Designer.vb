Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPercentualiContributivo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPercentualiContributivo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdPercentaliContributivo = New System.Windows.Forms.DataGridView()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdvPercentualiContributivo = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BdnFiltaPercentuali = New System.Windows.Forms.ToolStripComboBox()
        Me.SalvaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StampaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdPercentaliContributivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdvPercentualiContributivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvPercentualiContributivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(837, 26)
        Me.Panel1.TabIndex = 13
        Me.Panel1.TabStop = True
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Enabled = False
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(136, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(160, 24)
        Me.CmdElimina.TabIndex = 2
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
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(136, 24)
        Me.CmdSalva.TabIndex = 1
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(699, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(136, 24)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdPercentaliContributivo
        '
        Me.GrdPercentaliContributivo.AllowUserToAddRows = False
        Me.GrdPercentaliContributivo.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdPercentaliContributivo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdPercentaliContributivo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdPercentaliContributivo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GrdPercentaliContributivo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPercentaliContributivo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataInizio, Me.Eta, Me.Mesi0, Me.Mesi1, Me.Mesi2, Me.Mesi3, Me.Mesi4, Me.Mesi5, Me.Mesi6, Me.Mesi7, Me.Mesi8, Me.Mesi9, Me.Mesi10, Me.Mesi11})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdPercentaliContributivo.DefaultCellStyle = DataGridViewCellStyle4
        Me.GrdPercentaliContributivo.Location = New System.Drawing.Point(2, 35)
        Me.GrdPercentaliContributivo.Margin = New System.Windows.Forms.Padding(5)
        Me.GrdPercentaliContributivo.Name = "GrdPercentaliContributivo"
        Me.GrdPercentaliContributivo.RowHeadersWidth = 20
        Me.GrdPercentaliContributivo.Size = New System.Drawing.Size(834, 463)
        Me.GrdPercentaliContributivo.TabIndex = 12
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataInizio.HeaderText = "DataInizio"
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.Width = 90
        '
        'Eta
        '
        Me.Eta.DataPropertyName = "Eta"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Eta.DefaultCellStyle = DataGridViewCellStyle6
        Me.Eta.HeaderText = "Eta"
        Me.Eta.Name = "Eta"
        Me.Eta.Width = 40
        '
        'Mesi0
        '
        Me.Mesi0.DataPropertyName = "0"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N4"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi0.DefaultCellStyle = DataGridViewCellStyle7
        Me.Mesi0.HeaderText = "0"
        Me.Mesi0.Name = "Mesi0"
        Me.Mesi0.Width = 55
        '
        'Mesi1
        '
        Me.Mesi1.DataPropertyName = "1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N4"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Mesi1.HeaderText = "1"
        Me.Mesi1.Name = "Mesi1"
        Me.Mesi1.Width = 55
        '
        'Mesi2
        '
        Me.Mesi2.DataPropertyName = "2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N4"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi2.DefaultCellStyle = DataGridViewCellStyle9
        Me.Mesi2.HeaderText = "2"
        Me.Mesi2.Name = "Mesi2"
        Me.Mesi2.Width = 55
        '
        'Mesi3
        '
        Me.Mesi3.DataPropertyName = "3"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N4"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi3.DefaultCellStyle = DataGridViewCellStyle10
        Me.Mesi3.HeaderText = "3"
        Me.Mesi3.Name = "Mesi3"
        Me.Mesi3.Width = 55
        '
        'Mesi4
        '
        Me.Mesi4.DataPropertyName = "4"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N4"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi4.DefaultCellStyle = DataGridViewCellStyle11
        Me.Mesi4.HeaderText = "4"
        Me.Mesi4.Name = "Mesi4"
        Me.Mesi4.Width = 55
        '
        'Mesi5
        '
        Me.Mesi5.DataPropertyName = "5"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N4"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi5.DefaultCellStyle = DataGridViewCellStyle12
        Me.Mesi5.HeaderText = "5"
        Me.Mesi5.Name = "Mesi5"
        Me.Mesi5.Width = 55
        '
        'Mesi6
        '
        Me.Mesi6.DataPropertyName = "6"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N4"
        DataGridViewCellStyle13.NullValue = Nothing
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi6.DefaultCellStyle = DataGridViewCellStyle13
        Me.Mesi6.HeaderText = "6"
        Me.Mesi6.Name = "Mesi6"
        Me.Mesi6.Width = 55
        '
        'Mesi7
        '
        Me.Mesi7.DataPropertyName = "7"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N4"
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi7.DefaultCellStyle = DataGridViewCellStyle14
        Me.Mesi7.HeaderText = "7"
        Me.Mesi7.Name = "Mesi7"
        Me.Mesi7.Width = 55
        '
        'Mesi8
        '
        Me.Mesi8.DataPropertyName = "8"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N4"
        DataGridViewCellStyle15.NullValue = Nothing
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi8.DefaultCellStyle = DataGridViewCellStyle15
        Me.Mesi8.HeaderText = "8"
        Me.Mesi8.Name = "Mesi8"
        Me.Mesi8.Width = 55
        '
        'Mesi9
        '
        Me.Mesi9.DataPropertyName = "9"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N4"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi9.DefaultCellStyle = DataGridViewCellStyle16
        Me.Mesi9.HeaderText = "9"
        Me.Mesi9.Name = "Mesi9"
        Me.Mesi9.Width = 55
        '
        'Mesi10
        '
        Me.Mesi10.DataPropertyName = "10"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N4"
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi10.DefaultCellStyle = DataGridViewCellStyle17
        Me.Mesi10.HeaderText = "10"
        Me.Mesi10.Name = "Mesi10"
        Me.Mesi10.Width = 55
        '
        'Mesi11
        '
        Me.Mesi11.DataPropertyName = "11"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N4"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Mesi11.DefaultCellStyle = DataGridViewCellStyle18
        Me.Mesi11.FillWeight = 55.0!
        Me.Mesi11.HeaderText = "11"
        Me.Mesi11.Name = "Mesi11"
        Me.Mesi11.Width = 55
        '
        'BdvPercentualiContributivo
        '
        Me.BdvPercentualiContributivo.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdvPercentualiContributivo.CountItem = Me.BindingNavigatorCountItem
        Me.BdvPercentualiContributivo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvPercentualiContributivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripDropDownButton1, Me.BdnFiltaPercentuali, Me.SalvaToolStripButton, Me.StampaToolStripButton})
        Me.BdvPercentualiContributivo.Location = New System.Drawing.Point(0, 503)
        Me.BdvPercentualiContributivo.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdvPercentualiContributivo.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdvPercentualiContributivo.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdvPercentualiContributivo.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdvPercentualiContributivo.Name = "BdvPercentualiContributivo"
        Me.BdvPercentualiContributivo.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdvPercentualiContributivo.Size = New System.Drawing.Size(837, 25)
        Me.BdvPercentualiContributivo.TabIndex = 14
        Me.BdvPercentualiContributivo.Text = "BindingNavigator1"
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
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'BdnFiltaPercentuali
        '
        Me.BdnFiltaPercentuali.Items.AddRange(New Object() {"01/01/1996", "01/01/2010", "01/01/2013", "01/01/2016", "01/01/2019", "01/01/2022", "Tutti"})
        Me.BdnFiltaPercentuali.Name = "BdnFiltaPercentuali"
        Me.BdnFiltaPercentuali.Size = New System.Drawing.Size(121, 25)
        '
        'SalvaToolStripButton
        '
        Me.SalvaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalvaToolStripButton.Image = CType(resources.GetObject("SalvaToolStripButton.Image"), System.Drawing.Image)
        Me.SalvaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaToolStripButton.Name = "SalvaToolStripButton"
        Me.SalvaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SalvaToolStripButton.Text = "&Salva"
        '
        'StampaToolStripButton
        '
        Me.StampaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StampaToolStripButton.Image = CType(resources.GetObject("StampaToolStripButton.Image"), System.Drawing.Image)
        Me.StampaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StampaToolStripButton.Name = "StampaToolStripButton"
        Me.StampaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.StampaToolStripButton.Text = "&Stampa"
        '
        'FrmPercentualiContributivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 528)
        Me.Controls.Add(Me.BdvPercentualiContributivo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GrdPercentaliContributivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FrmPercentualiContributivo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Percentuali Contributivo"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdPercentaliContributivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdvPercentualiContributivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvPercentualiContributivo.ResumeLayout(False)
        Me.BdvPercentualiContributivo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdPercentaliContributivo As System.Windows.Forms.DataGridView
    Friend WithEvents BdvPercentualiContributivo As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BdnFiltaPercentuali As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SalvaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StampaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi11 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
