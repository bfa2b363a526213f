Partial Class ClsPrintPreviewDialogSelectPrinter
    Inherits System.Windows.Forms.PrintPreviewDialog

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Friend WithEvents CkStampa As System.Windows.Forms.CheckBox
    Private Sub InitializeComponent()
        Me.CkStampa = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'CkStampa
        '
        Me.CkStampa.AutoSize = True
        Me.CkStampa.Enabled = False
        Me.CkStampa.Location = New System.Drawing.Point(297, 2)
        Me.CkStampa.Name = "CkStampa"
        Me.CkStampa.Size = New System.Drawing.Size(15, 14)
        Me.CkStampa.TabIndex = 2
        Me.CkStampa.UseVisualStyleBackColor = True
        '
        'ClsPrintPreviewDialogSelectPrinter
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.CkStampa)
        Me.Name = "ClsPrintPreviewDialogSelectPrinter"
        Me.Controls.SetChildIndex(Me.CkStampa, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
