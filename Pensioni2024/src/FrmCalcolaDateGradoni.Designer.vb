<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcolaDateGradoni
    Inherits System.Windows.Forms.Form

    'Form reimposta il metodo Dispose per pulire l'elenco dei componenti.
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbTipoMansione = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MDataCorrente = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiPosizioneStipendio = New System.Windows.Forms.Label()
        Me.LstGradoni = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 30)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdChiudi.Location = New System.Drawing.Point(94, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(94, 28)
        Me.CmdChiudi.TabIndex = 5
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = True
        '
        'CmdCalcola
        '
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(94, 28)
        Me.CmdCalcola.TabIndex = 4
        Me.CmdCalcola.Text = "C&alcola"
        Me.CmdCalcola.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.Text = "Mansione"
        '
        'CmbTipoMansione
        '
        Me.CmbTipoMansione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipoMansione.Location = New System.Drawing.Point(150, 42)
        Me.CmbTipoMansione.Name = "CmbTipoMansione"
        Me.CmbTipoMansione.Size = New System.Drawing.Size(260, 24)
        Me.CmbTipoMansione.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.Text = "Data"
        '
        'MDataCorrente
        '
        Me.MDataCorrente.Location = New System.Drawing.Point(150, 74)
        Me.MDataCorrente.Mask = "00/00/0000"
        Me.MDataCorrente.Name = "MDataCorrente"
        Me.MDataCorrente.Size = New System.Drawing.Size(100, 22)
        Me.MDataCorrente.TabIndex = 2
        Me.MDataCorrente.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 16)
        Me.Label3.Text = "Posizione stipendiale"
        '
        'EtiPosizioneStipendio
        '
        Me.EtiPosizioneStipendio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPosizioneStipendio.Location = New System.Drawing.Point(150, 105)
        Me.EtiPosizioneStipendio.Name = "EtiPosizioneStipendio"
        Me.EtiPosizioneStipendio.Size = New System.Drawing.Size(60, 22)
        Me.EtiPosizioneStipendio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LstGradoni
        '
        Me.LstGradoni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstGradoni.IntegralHeight = False
        Me.LstGradoni.Location = New System.Drawing.Point(12, 140)
        Me.LstGradoni.Name = "LstGradoni"
        Me.LstGradoni.Size = New System.Drawing.Size(398, 200)
        Me.LstGradoni.TabIndex = 3
        '
        'FrmCalcolaDateGradoni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdChiudi
        Me.ClientSize = New System.Drawing.Size(424, 352)
        Me.Controls.Add(Me.LstGradoni)
        Me.Controls.Add(Me.EtiPosizioneStipendio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MDataCorrente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmbTipoMansione)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "FrmCalcolaDateGradoni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Date dei gradoni"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbTipoMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MDataCorrente As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EtiPosizioneStipendio As System.Windows.Forms.Label
    Friend WithEvents LstGradoni As System.Windows.Forms.ListBox
End Class
