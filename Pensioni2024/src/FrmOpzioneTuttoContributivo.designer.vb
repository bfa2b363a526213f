<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOpzioneTuttoContributivo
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Opz_NessunFiglio = New System.Windows.Forms.RadioButton()
        Me.Opz_UN_Figlio = New System.Windows.Forms.RadioButton()
        Me.Opz_DueFigli = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiEtaOpzioneDonna2023 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiDataEta = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CmdChiudi)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(214, 28)
        Me.Panel2.TabIndex = 50
        Me.Panel2.TabStop = True
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.Location = New System.Drawing.Point(107, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(105, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(4, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 74)
        Me.Panel3.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(201, 55)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Opzione Tutto Contributivo 2023" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indicare la situazione"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Opz_NessunFiglio
        '
        Me.Opz_NessunFiglio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Opz_NessunFiglio.Checked = True
        Me.Opz_NessunFiglio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opz_NessunFiglio.Location = New System.Drawing.Point(15, 98)
        Me.Opz_NessunFiglio.Name = "Opz_NessunFiglio"
        Me.Opz_NessunFiglio.Size = New System.Drawing.Size(145, 26)
        Me.Opz_NessunFiglio.TabIndex = 69
        Me.Opz_NessunFiglio.TabStop = True
        Me.Opz_NessunFiglio.Text = "Nessun Figlio"
        Me.Opz_NessunFiglio.UseVisualStyleBackColor = False
        '
        'Opz_UN_Figlio
        '
        Me.Opz_UN_Figlio.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Opz_UN_Figlio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opz_UN_Figlio.Location = New System.Drawing.Point(15, 134)
        Me.Opz_UN_Figlio.Name = "Opz_UN_Figlio"
        Me.Opz_UN_Figlio.Size = New System.Drawing.Size(145, 26)
        Me.Opz_UN_Figlio.TabIndex = 70
        Me.Opz_UN_Figlio.Text = "Un Figlio"
        Me.Opz_UN_Figlio.UseVisualStyleBackColor = False
        '
        'Opz_DueFigli
        '
        Me.Opz_DueFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Opz_DueFigli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opz_DueFigli.Location = New System.Drawing.Point(15, 170)
        Me.Opz_DueFigli.Name = "Opz_DueFigli"
        Me.Opz_DueFigli.Size = New System.Drawing.Size(145, 26)
        Me.Opz_DueFigli.TabIndex = 71
        Me.Opz_DueFigli.Text = "Due o più Figli"
        Me.Opz_DueFigli.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 25)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Età necessaria"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiEtaOpzioneDonna2023
        '
        Me.EtiEtaOpzioneDonna2023.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiEtaOpzioneDonna2023.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiEtaOpzioneDonna2023.Location = New System.Drawing.Point(154, 206)
        Me.EtiEtaOpzioneDonna2023.Name = "EtiEtaOpzioneDonna2023"
        Me.EtiEtaOpzioneDonna2023.Size = New System.Drawing.Size(56, 25)
        Me.EtiEtaOpzioneDonna2023.TabIndex = 73
        Me.EtiEtaOpzioneDonna2023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 25)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Data"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataEta
        '
        Me.EtiDataEta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataEta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataEta.Location = New System.Drawing.Point(116, 242)
        Me.EtiDataEta.Name = "EtiDataEta"
        Me.EtiDataEta.Size = New System.Drawing.Size(92, 25)
        Me.EtiDataEta.TabIndex = 75
        Me.EtiDataEta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmOpzioneTuttoContributivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(214, 295)
        Me.Controls.Add(Me.EtiDataEta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiEtaOpzioneDonna2023)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Opz_NessunFiglio)
        Me.Controls.Add(Me.Opz_UN_Figlio)
        Me.Controls.Add(Me.Opz_DueFigli)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOpzioneTuttoContributivo"
        Me.Text = "Opzione Tutto Contributivo"
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Opz_NessunFiglio As RadioButton
    Friend WithEvents Opz_UN_Figlio As RadioButton
    Friend WithEvents Opz_DueFigli As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents EtiEtaOpzioneDonna2023 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents EtiDataEta As Label
End Class
