<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvvioPensione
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
        Me.CmdAvanti = New System.Windows.Forms.Button()
        Me.CmdEsci = New System.Windows.Forms.Button()
        Me.EtiNotifica = New System.Windows.Forms.Label()
        Me.EtiAutore = New System.Windows.Forms.Label()
        Me.EtiVersione = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiDataScadenza = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiNomeUtente = New System.Windows.Forms.Label()
        Me.EtiScadenza = New System.Windows.Forms.Label()
        Me.CmdRegistra = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CmdAvanti
        '
        Me.CmdAvanti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAvanti.Location = New System.Drawing.Point(522, 382)
        Me.CmdAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAvanti.Name = "CmdAvanti"
        Me.CmdAvanti.Size = New System.Drawing.Size(108, 60)
        Me.CmdAvanti.TabIndex = 0
        Me.CmdAvanti.Text = "&Avanti"
        Me.CmdAvanti.UseVisualStyleBackColor = True
        '
        'CmdEsci
        '
        Me.CmdEsci.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEsci.Location = New System.Drawing.Point(412, 382)
        Me.CmdEsci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEsci.Name = "CmdEsci"
        Me.CmdEsci.Size = New System.Drawing.Size(108, 60)
        Me.CmdEsci.TabIndex = 1
        Me.CmdEsci.Text = "&Esci"
        Me.CmdEsci.UseVisualStyleBackColor = True
        '
        'EtiNotifica
        '
        Me.EtiNotifica.BackColor = System.Drawing.Color.White
        Me.EtiNotifica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNotifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNotifica.Location = New System.Drawing.Point(12, 162)
        Me.EtiNotifica.Margin = New System.Windows.Forms.Padding(5, 0, 1, 0)
        Me.EtiNotifica.Name = "EtiNotifica"
        Me.EtiNotifica.Size = New System.Drawing.Size(620, 209)
        Me.EtiNotifica.TabIndex = 2
        Me.EtiNotifica.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.EtiNotifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAutore
        '
        Me.EtiAutore.BackColor = System.Drawing.Color.White
        Me.EtiAutore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAutore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAutore.Location = New System.Drawing.Point(12, 382)
        Me.EtiAutore.Name = "EtiAutore"
        Me.EtiAutore.Size = New System.Drawing.Size(281, 24)
        Me.EtiAutore.TabIndex = 3
        Me.EtiAutore.Text = "Autore: ing. Mario Rossi - Città"
        Me.EtiAutore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersione
        '
        Me.EtiVersione.BackColor = System.Drawing.Color.White
        Me.EtiVersione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVersione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVersione.Location = New System.Drawing.Point(12, 418)
        Me.EtiVersione.Name = "EtiVersione"
        Me.EtiVersione.Size = New System.Drawing.Size(281, 24)
        Me.EtiVersione.TabIndex = 4
        Me.EtiVersione.Text = "Versione n° xxxxxxxxxxxxxxxxxxxxxxx"
        Me.EtiVersione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(618, 37)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Programma Calcolo Pensione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(257, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(231, 37)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Data scadenza del programma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataScadenza
        '
        Me.EtiDataScadenza.BackColor = System.Drawing.Color.White
        Me.EtiDataScadenza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataScadenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataScadenza.Location = New System.Drawing.Point(491, 68)
        Me.EtiDataScadenza.Name = "EtiDataScadenza"
        Me.EtiDataScadenza.Size = New System.Drawing.Size(139, 37)
        Me.EtiDataScadenza.TabIndex = 7
        Me.EtiDataScadenza.Text = "00/00/0000"
        Me.EtiDataScadenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(256, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 37)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Utente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiNomeUtente
        '
        Me.EtiNomeUtente.BackColor = System.Drawing.Color.White
        Me.EtiNomeUtente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNomeUtente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNomeUtente.Location = New System.Drawing.Point(319, 21)
        Me.EtiNomeUtente.Name = "EtiNomeUtente"
        Me.EtiNomeUtente.Size = New System.Drawing.Size(311, 37)
        Me.EtiNomeUtente.TabIndex = 9
        Me.EtiNomeUtente.Text = "XXXXXXXXXXXXXXXXXXXX"
        Me.EtiNomeUtente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiScadenza
        '
        Me.EtiScadenza.BackColor = System.Drawing.Color.Red
        Me.EtiScadenza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiScadenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiScadenza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiScadenza.Location = New System.Drawing.Point(5, 9)
        Me.EtiScadenza.Margin = New System.Windows.Forms.Padding(3)
        Me.EtiScadenza.Name = "EtiScadenza"
        Me.EtiScadenza.Size = New System.Drawing.Size(245, 106)
        Me.EtiScadenza.TabIndex = 10
        Me.EtiScadenza.Text = vbCrLf & "ATTENZIONE" & vbCrLf & vbCrLf & "Mancano meno di 30 giorni" & vbCrLf & "alla scadenza d" & _
            "el programma" & vbCrLf & "Scaricare la nuova versione" & vbCrLf & vbCrLf & vbCrLf
        Me.EtiScadenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmdRegistra
        '
        Me.CmdRegistra.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRegistra.Location = New System.Drawing.Point(301, 382)
        Me.CmdRegistra.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdRegistra.Name = "CmdRegistra"
        Me.CmdRegistra.Size = New System.Drawing.Size(108, 60)
        Me.CmdRegistra.TabIndex = 11
        Me.CmdRegistra.Text = "&Registra"
        Me.CmdRegistra.UseVisualStyleBackColor = True
        '
        'FrmAvvioPensione
        '
        Me.AcceptButton = Me.CmdEsci
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdEsci
        Me.ClientSize = New System.Drawing.Size(644, 449)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdRegistra)
        Me.Controls.Add(Me.EtiScadenza)
        Me.Controls.Add(Me.EtiNomeUtente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EtiDataScadenza)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiVersione)
        Me.Controls.Add(Me.EtiAutore)
        Me.Controls.Add(Me.EtiNotifica)
        Me.Controls.Add(Me.CmdEsci)
        Me.Controls.Add(Me.CmdAvanti)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAvvioPensione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pensione 2019"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdAvanti As System.Windows.Forms.Button
    Friend WithEvents CmdEsci As System.Windows.Forms.Button
    Friend WithEvents EtiNotifica As System.Windows.Forms.Label
    Friend WithEvents EtiAutore As System.Windows.Forms.Label
    Friend WithEvents EtiVersione As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents EtiDataScadenza As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents EtiNomeUtente As Label
    Friend WithEvents EtiScadenza As Label
    Friend WithEvents CmdRegistra As System.Windows.Forms.Button
End Class
