<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDatiInizialiInput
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
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiDataRiferimento = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtAnniGiuridici = New System.Windows.Forms.TextBox()
        Me.TxtMesiGiuridici = New System.Windows.Forms.TextBox()
        Me.TxtAnniEconomici = New System.Windows.Forms.TextBox()
        Me.TxtMesiEconomici = New System.Windows.Forms.TextBox()
        Me.EtiChiamante = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 30)
        Me.Panel1.TabIndex = 0
        '
        'CmdChiudi
        '
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdChiudi.Location = New System.Drawing.Point(94, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(94, 28)
        Me.CmdChiudi.TabIndex = 6
        Me.CmdChiudi.Text = "&Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = True
        '
        'CmdInserisci
        '
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Location = New System.Drawing.Point(0, 0)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(94, 28)
        Me.CmdInserisci.TabIndex = 5
        Me.CmdInserisci.Text = "&Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 16)
        Me.Label1.Text = "Data di riferimento"
        '
        'EtiDataRiferimento
        '
        Me.EtiDataRiferimento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataRiferimento.Location = New System.Drawing.Point(190, 42)
        Me.EtiDataRiferimento.Name = "EtiDataRiferimento"
        Me.EtiDataRiferimento.Size = New System.Drawing.Size(140, 22)
        Me.EtiDataRiferimento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 16)
        Me.Label2.Text = "Anni"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(270, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.Text = "Mesi"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 16)
        Me.Label4.Text = "Giuridici ed economici"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.Text = "Solo economici"
        '
        'TxtAnniGiuridici
        '
        Me.TxtAnniGiuridici.Location = New System.Drawing.Point(190, 100)
        Me.TxtAnniGiuridici.Name = "TxtAnniGiuridici"
        Me.TxtAnniGiuridici.Size = New System.Drawing.Size(60, 22)
        Me.TxtAnniGiuridici.TabIndex = 1
        Me.TxtAnniGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiGiuridici
        '
        Me.TxtMesiGiuridici.Location = New System.Drawing.Point(260, 100)
        Me.TxtMesiGiuridici.Name = "TxtMesiGiuridici"
        Me.TxtMesiGiuridici.Size = New System.Drawing.Size(60, 22)
        Me.TxtMesiGiuridici.TabIndex = 2
        Me.TxtMesiGiuridici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAnniEconomici
        '
        Me.TxtAnniEconomici.Location = New System.Drawing.Point(190, 130)
        Me.TxtAnniEconomici.Name = "TxtAnniEconomici"
        Me.TxtAnniEconomici.Size = New System.Drawing.Size(60, 22)
        Me.TxtAnniEconomici.TabIndex = 3
        Me.TxtAnniEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMesiEconomici
        '
        Me.TxtMesiEconomici.Location = New System.Drawing.Point(260, 130)
        Me.TxtMesiEconomici.Name = "TxtMesiEconomici"
        Me.TxtMesiEconomici.Size = New System.Drawing.Size(60, 22)
        Me.TxtMesiEconomici.TabIndex = 4
        Me.TxtMesiEconomici.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiChiamante
        '
        Me.EtiChiamante.AutoSize = True
        Me.EtiChiamante.Location = New System.Drawing.Point(12, 165)
        Me.EtiChiamante.Name = "EtiChiamante"
        Me.EtiChiamante.Size = New System.Drawing.Size(0, 16)
        Me.EtiChiamante.Visible = False
        '
        'FrmDatiInizialiInput
        '
        Me.AcceptButton = Me.CmdInserisci
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdChiudi
        Me.ClientSize = New System.Drawing.Size(344, 175)
        Me.Controls.Add(Me.EtiChiamante)
        Me.Controls.Add(Me.TxtMesiEconomici)
        Me.Controls.Add(Me.TxtAnniEconomici)
        Me.Controls.Add(Me.TxtMesiGiuridici)
        Me.Controls.Add(Me.TxtAnniGiuridici)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiDataRiferimento)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDatiInizialiInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati iniziali carriera"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EtiDataRiferimento As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtAnniGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiGiuridici As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniEconomici As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiEconomici As System.Windows.Forms.TextBox
    Friend WithEvents EtiChiamante As System.Windows.Forms.Label
End Class
