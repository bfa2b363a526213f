<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCreaPenslic
    Inherits System.Windows.Forms.Form

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nella finestra di modifica del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtSocieta = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtUtente = New System.Windows.Forms.TextBox()
        Me.TxtCodiceSalvato = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmbRegione = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiVersioneProgramma = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiProgramma = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CmdInvia = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdNuovaRegistrazione = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiRegistrazione = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmdRegistra = New System.Windows.Forms.Button()
        Me.CmdCreaFile = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(136, 149)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Regione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSocieta
        '
        Me.TxtSocieta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSocieta.Location = New System.Drawing.Point(209, 121)
        Me.TxtSocieta.Name = "TxtSocieta"
        Me.TxtSocieta.Size = New System.Drawing.Size(200, 22)
        Me.TxtSocieta.TabIndex = 54
        Me.TxtSocieta.Text = "Privato"
        Me.ToolTip1.SetToolTip(Me.TxtSocieta, "Inserire i dati utente (almeno 10 caratteri)")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(142, 124)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 16)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "Società"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtUtente
        '
        Me.TxtUtente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUtente.Location = New System.Drawing.Point(209, 98)
        Me.TxtUtente.Name = "TxtUtente"
        Me.TxtUtente.Size = New System.Drawing.Size(200, 22)
        Me.TxtUtente.TabIndex = 53
        Me.TxtUtente.Text = "Sconosciuto000"
        Me.ToolTip1.SetToolTip(Me.TxtUtente, "Inserire i dati utente (almeno 10 caratteri)")
        '
        'TxtCodiceSalvato
        '
        Me.TxtCodiceSalvato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodiceSalvato.Location = New System.Drawing.Point(207, 205)
        Me.TxtCodiceSalvato.MaxLength = 15
        Me.TxtCodiceSalvato.Name = "TxtCodiceSalvato"
        Me.TxtCodiceSalvato.Size = New System.Drawing.Size(200, 22)
        Me.TxtCodiceSalvato.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.TxtCodiceSalvato, "Inserire i dati utente (almeno 10 caratteri)")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(7, 107)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(383, 25)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Inserire il file Penslic ricevuto al posto di quello creato"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(7, 79)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(383, 25)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "Inviare il file PensLic a:      'registrazione@programma.example'"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 51)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(383, 25)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Premere CreaFile per creare il file PensLic"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(7, 23)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(383, 25)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Inserire i dati dell'utente (almeno 10 caratteri)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbRegione
        '
        Me.CmbRegione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRegione.FormattingEnabled = True
        Me.CmbRegione.Location = New System.Drawing.Point(209, 145)
        Me.CmbRegione.Name = "CmbRegione"
        Me.CmbRegione.Size = New System.Drawing.Size(200, 24)
        Me.CmbRegione.TabIndex = 55
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 299)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(398, 216)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Per la registrazione"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Red
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(7, 163)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(383, 43)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Attenzione: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dopo la registrazione non è più possibile cambiare i dati utente"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersioneProgramma
        '
        Me.EtiVersioneProgramma.BackColor = System.Drawing.Color.Cyan
        Me.EtiVersioneProgramma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiVersioneProgramma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVersioneProgramma.ForeColor = System.Drawing.Color.Black
        Me.EtiVersioneProgramma.Location = New System.Drawing.Point(209, 69)
        Me.EtiVersioneProgramma.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.EtiVersioneProgramma.Name = "EtiVersioneProgramma"
        Me.EtiVersioneProgramma.Size = New System.Drawing.Size(88, 24)
        Me.EtiVersioneProgramma.TabIndex = 52
        Me.EtiVersioneProgramma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(150, 101)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Utente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(133, 79)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Versione"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiProgramma
        '
        Me.EtiProgramma.BackColor = System.Drawing.Color.Cyan
        Me.EtiProgramma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiProgramma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiProgramma.ForeColor = System.Drawing.Color.Black
        Me.EtiProgramma.Location = New System.Drawing.Point(209, 43)
        Me.EtiProgramma.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.EtiProgramma.Name = "EtiProgramma"
        Me.EtiProgramma.Size = New System.Drawing.Size(200, 24)
        Me.EtiProgramma.TabIndex = 51
        Me.EtiProgramma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(115, 52)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "Programma"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmdInvia
        '
        Me.CmdInvia.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdInvia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInvia.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInvia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInvia.ForeColor = System.Drawing.Color.Black
        Me.CmdInvia.Location = New System.Drawing.Point(0, 0)
        Me.CmdInvia.Margin = New System.Windows.Forms.Padding(11, 7, 11, 7)
        Me.CmdInvia.Name = "CmdInvia"
        Me.CmdInvia.Size = New System.Drawing.Size(91, 29)
        Me.CmdInvia.TabIndex = 1
        Me.CmdInvia.Text = "&Invia"
        Me.CmdInvia.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(7, 87)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2320, 138)
        Me.Panel2.TabIndex = 3
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(326, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(91, 29)
        Me.CmdChiudi.TabIndex = 2
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdNuovaRegistrazione)
        Me.Panel1.Controls.Add(Me.CmdInvia)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(15, 9, 15, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 31)
        Me.Panel1.TabIndex = 59
        Me.Panel1.TabStop = True
        '
        'CmdNuovaRegistrazione
        '
        Me.CmdNuovaRegistrazione.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdNuovaRegistrazione.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovaRegistrazione.Location = New System.Drawing.Point(91, 0)
        Me.CmdNuovaRegistrazione.Name = "CmdNuovaRegistrazione"
        Me.CmdNuovaRegistrazione.Size = New System.Drawing.Size(126, 29)
        Me.CmdNuovaRegistrazione.TabIndex = 59
        Me.CmdNuovaRegistrazione.Text = "NuovaRegistazione"
        Me.CmdNuovaRegistrazione.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(99, 269)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Registrazione"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRegistrazione
        '
        Me.EtiRegistrazione.BackColor = System.Drawing.Color.Cyan
        Me.EtiRegistrazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiRegistrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRegistrazione.ForeColor = System.Drawing.Color.Black
        Me.EtiRegistrazione.Location = New System.Drawing.Point(207, 265)
        Me.EtiRegistrazione.Margin = New System.Windows.Forms.Padding(4, 0, 7, 0)
        Me.EtiRegistrazione.Name = "EtiRegistrazione"
        Me.EtiRegistrazione.Size = New System.Drawing.Size(194, 24)
        Me.EtiRegistrazione.TabIndex = 68
        Me.EtiRegistrazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(46, 208)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 16)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Codice Registrazione"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmdRegistra
        '
        Me.CmdRegistra.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdRegistra.Location = New System.Drawing.Point(311, 229)
        Me.CmdRegistra.Name = "CmdRegistra"
        Me.CmdRegistra.Size = New System.Drawing.Size(91, 29)
        Me.CmdRegistra.TabIndex = 71
        Me.CmdRegistra.Text = "Registra"
        Me.CmdRegistra.UseVisualStyleBackColor = False
        '
        'CmdCreaFile
        '
        Me.CmdCreaFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCreaFile.Location = New System.Drawing.Point(316, 170)
        Me.CmdCreaFile.Name = "CmdCreaFile"
        Me.CmdCreaFile.Size = New System.Drawing.Size(91, 29)
        Me.CmdCreaFile.TabIndex = 72
        Me.CmdCreaFile.Text = "Crea File"
        Me.CmdCreaFile.UseVisualStyleBackColor = False
        '
        'FrmCreaPenslic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(419, 523)
        Me.Controls.Add(Me.CmdCreaFile)
        Me.Controls.Add(Me.CmdRegistra)
        Me.Controls.Add(Me.TxtCodiceSalvato)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EtiRegistrazione)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtSocieta)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CmbRegione)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxtUtente)
        Me.Controls.Add(Me.EtiVersioneProgramma)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiProgramma)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmCreaPenslic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea file registrazione Penslic"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TxtSocieta As TextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label18 As Label
    Friend WithEvents TxtUtente As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents CmbRegione As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents EtiVersioneProgramma As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents EtiProgramma As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents CmdInvia As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents EtiRegistrazione As Label
    Friend WithEvents CmdNuovaRegistrazione As Button
    Friend WithEvents TxtCodiceSalvato As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CmdRegistra As Button
    Friend WithEvents CmdCreaFile As Button
End Class
