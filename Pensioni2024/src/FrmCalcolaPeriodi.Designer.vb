<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmCalcolaPeriodi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MDataIniziale = New System.Windows.Forms.MaskedTextBox()
        Me.MDataFinale = New System.Windows.Forms.MaskedTextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiGiorni = New System.Windows.Forms.Label()
        Me.EtiMesi = New System.Windows.Forms.Label()
        Me.EtiAnni = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiMotivazioni = New System.Windows.Forms.Label()
        Me.Etipos = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.Panel1.Size = New System.Drawing.Size(326, 24)
        Me.Panel1.TabIndex = 6
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.Location = New System.Drawing.Point(80, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(80, 22)
        Me.CmdInserisci.TabIndex = 2
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(80, 22)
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
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(244, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(80, 22)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Data Iniziale"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 95)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Data Finale"
        '
        'MDataIniziale
        '
        Me.MDataIniziale.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.MDataIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDataIniziale.Location = New System.Drawing.Point(144, 59)
        Me.MDataIniziale.Mask = "00/00/0000"
        Me.MDataIniziale.Name = "MDataIniziale"
        Me.MDataIniziale.Size = New System.Drawing.Size(95, 22)
        Me.MDataIniziale.TabIndex = 1
        Me.MDataIniziale.Tag = "DataIN"
        Me.MDataIniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MDataIniziale.ValidatingType = GetType(Date)
        '
        'MDataFinale
        '
        Me.MDataFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDataFinale.Location = New System.Drawing.Point(144, 95)
        Me.MDataFinale.Mask = "00/00/0000"
        Me.MDataFinale.Name = "MDataFinale"
        Me.MDataFinale.Size = New System.Drawing.Size(95, 22)
        Me.MDataFinale.TabIndex = 2
        Me.MDataFinale.Tag = "DataIN"
        Me.MDataFinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MDataFinale.ValidatingType = GetType(Date)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.EtiGiorni)
        Me.Panel3.Controls.Add(Me.EtiMesi)
        Me.Panel3.Controls.Add(Me.EtiAnni)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, 133)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel3.Size = New System.Drawing.Size(310, 30)
        Me.Panel3.TabIndex = 12
        Me.Panel3.TabStop = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(208, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Giorni"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(103, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Mesi"
        '
        'EtiGiorni
        '
        Me.EtiGiorni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiGiorni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiGiorni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiGiorni.Location = New System.Drawing.Point(264, 3)
        Me.EtiGiorni.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiGiorni.Name = "EtiGiorni"
        Me.EtiGiorni.Size = New System.Drawing.Size(40, 20)
        Me.EtiGiorni.TabIndex = 17
        Me.EtiGiorni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesi
        '
        Me.EtiMesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiMesi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiMesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiMesi.Location = New System.Drawing.Point(151, 3)
        Me.EtiMesi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiMesi.Name = "EtiMesi"
        Me.EtiMesi.Size = New System.Drawing.Size(40, 20)
        Me.EtiMesi.TabIndex = 16
        Me.EtiMesi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnni
        '
        Me.EtiAnni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAnni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiAnni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiAnni.Location = New System.Drawing.Point(54, 3)
        Me.EtiAnni.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiAnni.Name = "EtiAnni"
        Me.EtiAnni.Size = New System.Drawing.Size(40, 20)
        Me.EtiAnni.TabIndex = 15
        Me.EtiAnni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(9, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Anni"
        '
        'EtiMotivazioni
        '
        Me.EtiMotivazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMotivazioni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EtiMotivazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMotivazioni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiMotivazioni.Location = New System.Drawing.Point(8, 27)
        Me.EtiMotivazioni.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiMotivazioni.Name = "EtiMotivazioni"
        Me.EtiMotivazioni.Size = New System.Drawing.Size(310, 20)
        Me.EtiMotivazioni.TabIndex = 15
        Me.EtiMotivazioni.Text = "Chiamante"
        '
        'Etipos
        '
        Me.Etipos.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Etipos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Etipos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etipos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Etipos.Location = New System.Drawing.Point(246, 59)
        Me.Etipos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Etipos.Name = "Etipos"
        Me.Etipos.Size = New System.Drawing.Size(40, 20)
        Me.Etipos.TabIndex = 18
        Me.Etipos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmCalcolaPeriodi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 173)
        Me.Controls.Add(Me.Etipos)
        Me.Controls.Add(Me.EtiMotivazioni)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MDataFinale)
        Me.Controls.Add(Me.MDataIniziale)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCalcolaPeriodi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcola Periodi"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmdInserisci As Button
    Friend WithEvents CmdCalcola As Button
    Friend WithEvents CmdChiudi As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents MDataIniziale As MaskedTextBox
    Friend WithEvents MDataFinale As MaskedTextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents EtiAnni As Label
    Friend WithEvents EtiMesi As Label
    Friend WithEvents EtiGiorni As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents EtiMotivazioni As Label
    Friend WithEvents Etipos As Label
End Class
