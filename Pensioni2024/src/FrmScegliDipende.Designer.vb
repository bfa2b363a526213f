<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScegliDipende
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScegliDipende))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdEsporta = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdScegli = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdDipende = New System.Windows.Forms.DataGridView()
        Me.Cognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualifica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataNascita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sesso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceLavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdvAnagrafe = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.CmdRipristina = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdvAnagrafe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdvAnagrafe.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdRipristina)
        Me.Panel1.Controls.Add(Me.CmdEsporta)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdScegli)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(762, 29)
        Me.Panel1.TabIndex = 6
        '
        'CmdEsporta
        '
        Me.CmdEsporta.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdEsporta.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEsporta.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdEsporta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEsporta.Location = New System.Drawing.Point(210, 0)
        Me.CmdEsporta.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CmdEsporta.Name = "CmdEsporta"
        Me.CmdEsporta.Size = New System.Drawing.Size(105, 27)
        Me.CmdEsporta.TabIndex = 4
        Me.CmdEsporta.Text = "Esporta"
        Me.CmdEsporta.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(3, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 61)
        Me.Panel2.TabIndex = 3
        '
        'CmdScegli
        '
        Me.CmdScegli.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdScegli.BackColor = System.Drawing.SystemColors.Control
        Me.CmdScegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdScegli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdScegli.Location = New System.Drawing.Point(105, 0)
        Me.CmdScegli.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CmdScegli.Name = "CmdScegli"
        Me.CmdScegli.Size = New System.Drawing.Size(105, 27)
        Me.CmdScegli.TabIndex = 2
        Me.CmdScegli.Text = "&Scegli"
        Me.CmdScegli.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(0, 0)
        Me.CmdElimina.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(105, 27)
        Me.CmdElimina.TabIndex = 1
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(655, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdDipende
        '
        Me.GrdDipende.AllowUserToAddRows = False
        Me.GrdDipende.AllowUserToDeleteRows = False
        Me.GrdDipende.AllowUserToOrderColumns = True
        Me.GrdDipende.AllowUserToResizeColumns = False
        Me.GrdDipende.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        Me.GrdDipende.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.GrdDipende.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrdDipende.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDipende.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDipende.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDipende.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cognome, Me.Nome, Me.Qualifica, Me.DataNascita, Me.Sesso, Me.CodiceLavoratore})
        Me.GrdDipende.Location = New System.Drawing.Point(6, 35)
        Me.GrdDipende.MultiSelect = False
        Me.GrdDipende.Name = "GrdDipende"
        Me.GrdDipende.ReadOnly = True
        Me.GrdDipende.RowHeadersWidth = 20
        Me.GrdDipende.Size = New System.Drawing.Size(751, 314)
        Me.GrdDipende.TabIndex = 7
        '
        'Cognome
        '
        Me.Cognome.DataPropertyName = "Cognome"
        Me.Cognome.Frozen = True
        Me.Cognome.HeaderText = "Cognome"
        Me.Cognome.Name = "Cognome"
        Me.Cognome.ReadOnly = True
        Me.Cognome.Width = 150
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.Frozen = True
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.ReadOnly = True
        Me.Nome.Width = 150
        '
        'Qualifica
        '
        Me.Qualifica.DataPropertyName = "NomeMansione"
        Me.Qualifica.Frozen = True
        Me.Qualifica.HeaderText = "Qualifica"
        Me.Qualifica.Name = "Qualifica"
        Me.Qualifica.ReadOnly = True
        Me.Qualifica.Width = 210
        '
        'DataNascita
        '
        Me.DataNascita.DataPropertyName = "Datanascita"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataNascita.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataNascita.Frozen = True
        Me.DataNascita.HeaderText = "Data Nascita"
        Me.DataNascita.Name = "DataNascita"
        Me.DataNascita.ReadOnly = True
        Me.DataNascita.Width = 75
        '
        'Sesso
        '
        Me.Sesso.DataPropertyName = "Sesso"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Sesso.DefaultCellStyle = DataGridViewCellStyle6
        Me.Sesso.HeaderText = "Sesso"
        Me.Sesso.Name = "Sesso"
        Me.Sesso.ReadOnly = True
        Me.Sesso.Width = 45
        '
        'CodiceLavoratore
        '
        Me.CodiceLavoratore.DataPropertyName = "CodiceLavoratore"
        Me.CodiceLavoratore.HeaderText = "Codice"
        Me.CodiceLavoratore.Name = "CodiceLavoratore"
        Me.CodiceLavoratore.ReadOnly = True
        Me.CodiceLavoratore.Width = 80
        '
        'BdvAnagrafe
        '
        Me.BdvAnagrafe.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdvAnagrafe.CountItem = Me.BindingNavigatorCountItem
        Me.BdvAnagrafe.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdvAnagrafe.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdvAnagrafe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripTextBox1})
        Me.BdvAnagrafe.Location = New System.Drawing.Point(0, 352)
        Me.BdvAnagrafe.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdvAnagrafe.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdvAnagrafe.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdvAnagrafe.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdvAnagrafe.Name = "BdvAnagrafe"
        Me.BdvAnagrafe.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdvAnagrafe.Size = New System.Drawing.Size(762, 25)
        Me.BdvAnagrafe.TabIndex = 9
        Me.BdvAnagrafe.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(150, 25)
        '
        'CmdRipristina
        '
        Me.CmdRipristina.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdRipristina.BackColor = System.Drawing.SystemColors.Control
        Me.CmdRipristina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdRipristina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRipristina.Location = New System.Drawing.Point(315, 0)
        Me.CmdRipristina.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CmdRipristina.Name = "CmdRipristina"
        Me.CmdRipristina.Size = New System.Drawing.Size(105, 27)
        Me.CmdRipristina.TabIndex = 5
        Me.CmdRipristina.Text = "Ripristina"
        Me.CmdRipristina.UseVisualStyleBackColor = False
        '
        'FrmScegliDipende
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 377)
        Me.Controls.Add(Me.BdvAnagrafe)
        Me.Controls.Add(Me.GrdDipende)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmScegliDipende"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scegli "
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDipende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdvAnagrafe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdvAnagrafe.ResumeLayout(False)
        Me.BdvAnagrafe.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdScegli As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdDipende As System.Windows.Forms.DataGridView
    Friend WithEvents BdvAnagrafe As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Cognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualifica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataNascita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sesso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceLavoratore As DataGridViewTextBoxColumn
    Friend WithEvents CmdEsporta As Button
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents CmdRipristina As Button
End Class
