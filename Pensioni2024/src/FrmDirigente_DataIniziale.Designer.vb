<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDirigente_DataIniziale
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
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MtxtDataInizioCarrieraDirigente = New System.Windows.Forms.MaskedTextBox()
        Me.SuspendLayout()
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(15, 79)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(111, 25)
        Me.CmdInserisci.TabIndex = 6
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(214, 79)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(211, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Data Inizio Carriera Dirigente"
        '
        'MtxtDataInizioCarrieraDirigente
        '
        Me.MtxtDataInizioCarrieraDirigente.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataInizioCarrieraDirigente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataInizioCarrieraDirigente.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataInizioCarrieraDirigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataInizioCarrieraDirigente.ForeColor = System.Drawing.Color.White
        Me.MtxtDataInizioCarrieraDirigente.Location = New System.Drawing.Point(229, 31)
        Me.MtxtDataInizioCarrieraDirigente.Mask = "00/00/0000"
        Me.MtxtDataInizioCarrieraDirigente.Name = "MtxtDataInizioCarrieraDirigente"
        Me.MtxtDataInizioCarrieraDirigente.Size = New System.Drawing.Size(96, 22)
        Me.MtxtDataInizioCarrieraDirigente.TabIndex = 47
        Me.MtxtDataInizioCarrieraDirigente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataInizioCarrieraDirigente.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataInizioCarrieraDirigente.ValidatingType = GetType(Date)
        '
        'FrmDirigente_DataIniziale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(337, 111)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CmdChiudi)
        Me.Controls.Add(Me.CmdInserisci)
        Me.Controls.Add(Me.MtxtDataInizioCarrieraDirigente)
        Me.Name = "FrmDirigente_DataIniziale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dirigente Data Inizio Carriera"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataInizioCarrieraDirigente As System.Windows.Forms.MaskedTextBox
End Class
