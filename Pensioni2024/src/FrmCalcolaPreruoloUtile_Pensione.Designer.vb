<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcolaPreruoloUtile_Pensione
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmdInserisci = New System.Windows.Forms.Button
        Me.CmdCalcola = New System.Windows.Forms.Button
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.TxtGiorniPreruolo_NonValidi = New System.Windows.Forms.TextBox
        Me.TxtMesiPreruolo_NonValidi = New System.Windows.Forms.TextBox
        Me.TxtAnniPreruolo_NonValidi = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtGiorniPreruolo_Richiesti = New System.Windows.Forms.TextBox
        Me.TxtMesiPreruolo_Richiesti = New System.Windows.Forms.TextBox
        Me.TxtAnniPreruolo_Richiesti = New System.Windows.Forms.TextBox
        Me.EtiGiorniPreruolo_Validi = New System.Windows.Forms.Label
        Me.EtiMesiPreruolo_Validi = New System.Windows.Forms.Label
        Me.EtiAnniPreruolo_Validi = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(403, 29)
        Me.Panel1.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 74)
        Me.Panel2.TabIndex = 3
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.Location = New System.Drawing.Point(107, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(107, 27)
        Me.CmdInserisci.TabIndex = 2
        Me.CmdInserisci.Text = "&Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(107, 27)
        Me.CmdCalcola.TabIndex = 1
        Me.CmdCalcola.Text = "c&Alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(294, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(107, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'TxtGiorniPreruolo_NonValidi
        '
        Me.TxtGiorniPreruolo_NonValidi.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniPreruolo_NonValidi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniPreruolo_NonValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniPreruolo_NonValidi.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniPreruolo_NonValidi.Location = New System.Drawing.Point(347, 113)
        Me.TxtGiorniPreruolo_NonValidi.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniPreruolo_NonValidi.Name = "TxtGiorniPreruolo_NonValidi"
        Me.TxtGiorniPreruolo_NonValidi.Size = New System.Drawing.Size(45, 22)
        Me.TxtGiorniPreruolo_NonValidi.TabIndex = 122
        Me.TxtGiorniPreruolo_NonValidi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiPreruolo_NonValidi
        '
        Me.TxtMesiPreruolo_NonValidi.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiPreruolo_NonValidi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiPreruolo_NonValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiPreruolo_NonValidi.ForeColor = System.Drawing.Color.White
        Me.TxtMesiPreruolo_NonValidi.Location = New System.Drawing.Point(297, 113)
        Me.TxtMesiPreruolo_NonValidi.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiPreruolo_NonValidi.Name = "TxtMesiPreruolo_NonValidi"
        Me.TxtMesiPreruolo_NonValidi.Size = New System.Drawing.Size(45, 22)
        Me.TxtMesiPreruolo_NonValidi.TabIndex = 121
        Me.TxtMesiPreruolo_NonValidi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniPreruolo_NonValidi
        '
        Me.TxtAnniPreruolo_NonValidi.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniPreruolo_NonValidi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniPreruolo_NonValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniPreruolo_NonValidi.ForeColor = System.Drawing.Color.White
        Me.TxtAnniPreruolo_NonValidi.Location = New System.Drawing.Point(249, 113)
        Me.TxtAnniPreruolo_NonValidi.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniPreruolo_NonValidi.Name = "TxtAnniPreruolo_NonValidi"
        Me.TxtAnniPreruolo_NonValidi.Size = New System.Drawing.Size(45, 22)
        Me.TxtAnniPreruolo_NonValidi.TabIndex = 120
        Me.TxtAnniPreruolo_NonValidi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 22)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Non Valido"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 22)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Richiesto "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiorniPreruolo_Richiesti
        '
        Me.TxtGiorniPreruolo_Richiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniPreruolo_Richiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniPreruolo_Richiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniPreruolo_Richiesti.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniPreruolo_Richiesti.Location = New System.Drawing.Point(346, 86)
        Me.TxtGiorniPreruolo_Richiesti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniPreruolo_Richiesti.Name = "TxtGiorniPreruolo_Richiesti"
        Me.TxtGiorniPreruolo_Richiesti.Size = New System.Drawing.Size(45, 22)
        Me.TxtGiorniPreruolo_Richiesti.TabIndex = 117
        Me.TxtGiorniPreruolo_Richiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiPreruolo_Richiesti
        '
        Me.TxtMesiPreruolo_Richiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiPreruolo_Richiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiPreruolo_Richiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiPreruolo_Richiesti.ForeColor = System.Drawing.Color.White
        Me.TxtMesiPreruolo_Richiesti.Location = New System.Drawing.Point(296, 86)
        Me.TxtMesiPreruolo_Richiesti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiPreruolo_Richiesti.Name = "TxtMesiPreruolo_Richiesti"
        Me.TxtMesiPreruolo_Richiesti.Size = New System.Drawing.Size(45, 22)
        Me.TxtMesiPreruolo_Richiesti.TabIndex = 116
        Me.TxtMesiPreruolo_Richiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniPreruolo_Richiesti
        '
        Me.TxtAnniPreruolo_Richiesti.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniPreruolo_Richiesti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniPreruolo_Richiesti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniPreruolo_Richiesti.ForeColor = System.Drawing.Color.White
        Me.TxtAnniPreruolo_Richiesti.Location = New System.Drawing.Point(248, 86)
        Me.TxtAnniPreruolo_Richiesti.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniPreruolo_Richiesti.Name = "TxtAnniPreruolo_Richiesti"
        Me.TxtAnniPreruolo_Richiesti.Size = New System.Drawing.Size(45, 22)
        Me.TxtAnniPreruolo_Richiesti.TabIndex = 115
        Me.TxtAnniPreruolo_Richiesti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiGiorniPreruolo_Validi
        '
        Me.EtiGiorniPreruolo_Validi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniPreruolo_Validi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPreruolo_Validi.Location = New System.Drawing.Point(347, 155)
        Me.EtiGiorniPreruolo_Validi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniPreruolo_Validi.Name = "EtiGiorniPreruolo_Validi"
        Me.EtiGiorniPreruolo_Validi.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniPreruolo_Validi.TabIndex = 128
        Me.EtiGiorniPreruolo_Validi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMesiPreruolo_Validi
        '
        Me.EtiMesiPreruolo_Validi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPreruolo_Validi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPreruolo_Validi.Location = New System.Drawing.Point(297, 155)
        Me.EtiMesiPreruolo_Validi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPreruolo_Validi.Name = "EtiMesiPreruolo_Validi"
        Me.EtiMesiPreruolo_Validi.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiPreruolo_Validi.TabIndex = 129
        Me.EtiMesiPreruolo_Validi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAnniPreruolo_Validi
        '
        Me.EtiAnniPreruolo_Validi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniPreruolo_Validi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreruolo_Validi.Location = New System.Drawing.Point(249, 155)
        Me.EtiAnniPreruolo_Validi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPreruolo_Validi.Name = "EtiAnniPreruolo_Validi"
        Me.EtiAnniPreruolo_Validi.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniPreruolo_Validi.TabIndex = 127
        Me.EtiAnniPreruolo_Validi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 22)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Totale = Ruolo + Giuridici"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(248, 58)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 19)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "AA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(296, 58)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 19)
        Me.Label16.TabIndex = 125
        Me.Label16.Text = "MM"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(344, 58)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 19)
        Me.Label17.TabIndex = 124
        Me.Label17.Text = "GG"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 22)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "Servizio Preruolo "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmCalcolaPreruoloUtile_Pensione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 199)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EtiGiorniPreruolo_Validi)
        Me.Controls.Add(Me.EtiMesiPreruolo_Validi)
        Me.Controls.Add(Me.EtiAnniPreruolo_Validi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TxtGiorniPreruolo_NonValidi)
        Me.Controls.Add(Me.TxtMesiPreruolo_NonValidi)
        Me.Controls.Add(Me.TxtAnniPreruolo_NonValidi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtGiorniPreruolo_Richiesti)
        Me.Controls.Add(Me.TxtMesiPreruolo_Richiesti)
        Me.Controls.Add(Me.TxtAnniPreruolo_Richiesti)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCalcolaPreruoloUtile_Pensione"
        Me.Text = "Calcola Preruolo Utile Pensione"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents TxtGiorniPreruolo_NonValidi As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiPreruolo_NonValidi As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniPreruolo_NonValidi As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniPreruolo_Richiesti As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiPreruolo_Richiesti As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniPreruolo_Richiesti As System.Windows.Forms.TextBox
    Friend WithEvents EtiGiorniPreruolo_Validi As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPreruolo_Validi As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreruolo_Validi As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
