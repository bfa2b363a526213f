Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Label40.Location = New System.Drawing.Point(3, 99)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(145, 18)
        Label40.TabIndex = 15
        Label40.Text = "Ded. Coniuge"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Black
        Label41.Location = New System.Drawing.Point(3, 78)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(145, 18)
        Label41.TabIndex = 14
        Label41.Text = "Ded. Lav. Dipendente"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Black
        Label42.Location = New System.Drawing.Point(3, 51)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(145, 18)
        Label42.TabIndex = 13
        Label42.Text = "Imponibile IRPEF"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(3, 21)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(145, 18)
        Label9.TabIndex = 11
        Label9.Text = "Deduzioni Familiari"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(3, 3)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(145, 18)
        Label10.TabIndex = 10
        Label10.Text = "Deduzione Base"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel2.Controls.Add(EtiTipoPensione)
        Panel2.Controls.Add(EtiTipoCalcolo)
        Panel2.Controls.Add(Label11)
        Panel2.Controls.Add(Label12)
        Panel2.Location = New System.Drawing.Point(3, 3)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(776, 49)
        Panel2.TabIndex = 1
        '
        'EtiTipoPensione
        '
        EtiTipoPensione.BackColor = System.Drawing.Color.Green
        EtiTipoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTipoPensione.ForeColor = System.Drawing.Color.White
        EtiTipoPensione.Location = New System.Drawing.Point(133, 23)
        EtiTipoPensione.Name = "EtiTipoPensione"
        EtiTipoPensione.Size = New System.Drawing.Size(597, 18)
        EtiTipoPensione.TabIndex = 3
        EtiTipoPensione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoCalcolo
        '
        EtiTipoCalcolo.BackColor = System.Drawing.Color.Green
        EtiTipoCalcolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTipoCalcolo.ForeColor = System.Drawing.Color.White
        EtiTipoCalcolo.Location = New System.Drawing.Point(133, 4)
        EtiTipoCalcolo.Name = "EtiTipoCalcolo"
        EtiTipoCalcolo.Size = New System.Drawing.Size(597, 18)
        EtiTipoCalcolo.TabIndex = 2
        EtiTipoCalcolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.BackColor = System.Drawing.Color.Green
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Location = New System.Drawing.Point(5, 23)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(125, 18)
        Label11.TabIndex = 1
        Label11.Text = "Tipo Pensione"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.BackColor = System.Drawing.Color.Green
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.White
        Label12.Location = New System.Drawing.Point(5, 4)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(125, 18)
        Label12.TabIndex = 0
        Label12.Text = "Tipo Calcolo"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(Eti12_13)
        Panel6.Controls.Add(EtiPercIIS)
        Panel6.Controls.Add(EtiPensIIS)
        Panel6.Controls.Add(EtiImpIIS)
        Panel6.Controls.Add(Label79)
        Panel6.Controls.Add(EtiPercContributivo)
        Panel6.Controls.Add(EtiDetrazioni)
        Panel6.Controls.Add(ImportoDetrazPartime)
        Panel6.Controls.Add(EtiAggiuntaOrfani)
        Panel6.Controls.Add(EtiPercQuotaA)
        Panel6.Controls.Add(EtiPercQuotaB)
        Panel6.Controls.Add(EtiPercDetrazioni)
        Panel6.Controls.Add(EtiPercDetrazione)
        Panel6.Controls.Add(EtiPercOrfani)
        Panel6.Controls.Add(EtiPensioneTotaleLorda)
        Panel6.Controls.Add(EtiPensioneTotale)
        Panel6.Controls.Add(EtiPensContributivo)
        Panel6.Controls.Add(EtiPensQuotaA)
        Panel6.Controls.Add(EtiPensQuotaB)
        Panel6.Controls.Add(Label22)
        Panel6.Controls.Add(Label23)
        Panel6.Controls.Add(EtiPensionePrivilegiata)
        Panel6.Controls.Add(EtiBaseDetrazioni)
        Panel6.Controls.Add(EtiImpMontanteContributivo)
        Panel6.Controls.Add(EtiBaseDetrazione)
        Panel6.Controls.Add(EtiBaseOrfani336)
        Panel6.Controls.Add(EtiStipQuotaA)
        Panel6.Controls.Add(EtiStipMedQuotaB)
        Panel6.Controls.Add(Label13)
        Panel6.Controls.Add(Label14)
        Panel6.Controls.Add(Label15)
        Panel6.Controls.Add(EtiTipoDetrazione)
        Panel6.Controls.Add(Label17)
        Panel6.Controls.Add(Label19)
        Panel6.Controls.Add(Label20)
        Panel6.Controls.Add(Label21)
        Panel6.Controls.Add(Label24)
        Panel6.Location = New System.Drawing.Point(3, 54)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(424, 218)
        Panel6.TabIndex = 2
        '
        'Eti12_13
        '
        Eti12_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Eti12_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Eti12_13.ForeColor = System.Drawing.Color.Black
        Eti12_13.Location = New System.Drawing.Point(234, 57)
        Eti12_13.Margin = New System.Windows.Forms.Padding(0)
        Eti12_13.Name = "Eti12_13"
        Eti12_13.Size = New System.Drawing.Size(46, 18)
        Eti12_13.TabIndex = 34
        Eti12_13.Text = "*12/13"
        Eti12_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Eti12_13.Visible = False
        '
        'EtiPercIIS
        '
        EtiPercIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPercIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercIIS.ForeColor = System.Drawing.Color.Black
        EtiPercIIS.Location = New System.Drawing.Point(281, 39)
        EtiPercIIS.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        EtiPercIIS.Name = "EtiPercIIS"
        EtiPercIIS.Size = New System.Drawing.Size(68, 18)
        EtiPercIIS.TabIndex = 33
        EtiPercIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensIIS
        '
        EtiPensIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPensIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensIIS.ForeColor = System.Drawing.Color.Black
        EtiPensIIS.Location = New System.Drawing.Point(351, 39)
        EtiPensIIS.Name = "EtiPensIIS"
        EtiPensIIS.Size = New System.Drawing.Size(68, 18)
        EtiPensIIS.TabIndex = 32
        EtiPensIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpIIS
        '
        EtiImpIIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiImpIIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiImpIIS.ForeColor = System.Drawing.Color.Black
        EtiImpIIS.Location = New System.Drawing.Point(164, 39)
        EtiImpIIS.Name = "EtiImpIIS"
        EtiImpIIS.Size = New System.Drawing.Size(68, 18)
        EtiImpIIS.TabIndex = 31
        EtiImpIIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.Black
        Label79.Location = New System.Drawing.Point(3, 39)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(159, 18)
        Label79.TabIndex = 30
        Label79.Text = "Percentuale Totale"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiPercContributivo
        '
        EtiPercContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPercContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercContributivo.ForeColor = System.Drawing.Color.Black
        EtiPercContributivo.Location = New System.Drawing.Point(281, 57)
        EtiPercContributivo.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        EtiPercContributivo.Name = "EtiPercContributivo"
        EtiPercContributivo.Size = New System.Drawing.Size(68, 18)
        EtiPercContributivo.TabIndex = 29
        EtiPercContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDetrazioni
        '
        EtiDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiDetrazioni.ForeColor = System.Drawing.Color.Black
        EtiDetrazioni.Location = New System.Drawing.Point(350, 165)
        EtiDetrazioni.Name = "EtiDetrazioni"
        EtiDetrazioni.Size = New System.Drawing.Size(68, 18)
        EtiDetrazioni.TabIndex = 28
        EtiDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImportoDetrazPartime
        '
        ImportoDetrazPartime.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ImportoDetrazPartime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImportoDetrazPartime.ForeColor = System.Drawing.Color.Black
        ImportoDetrazPartime.Location = New System.Drawing.Point(350, 125)
        ImportoDetrazPartime.Name = "ImportoDetrazPartime"
        ImportoDetrazPartime.Size = New System.Drawing.Size(68, 18)
        ImportoDetrazPartime.TabIndex = 26
        ImportoDetrazPartime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAggiuntaOrfani
        '
        EtiAggiuntaOrfani.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiAggiuntaOrfani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiAggiuntaOrfani.ForeColor = System.Drawing.Color.Black
        EtiAggiuntaOrfani.Location = New System.Drawing.Point(350, 145)
        EtiAggiuntaOrfani.Name = "EtiAggiuntaOrfani"
        EtiAggiuntaOrfani.Size = New System.Drawing.Size(68, 18)
        EtiAggiuntaOrfani.TabIndex = 27
        EtiAggiuntaOrfani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercQuotaA
        '
        EtiPercQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPercQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercQuotaA.ForeColor = System.Drawing.Color.Black
        EtiPercQuotaA.Location = New System.Drawing.Point(281, 3)
        EtiPercQuotaA.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        EtiPercQuotaA.Name = "EtiPercQuotaA"
        EtiPercQuotaA.Size = New System.Drawing.Size(68, 18)
        EtiPercQuotaA.TabIndex = 24
        EtiPercQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercQuotaB
        '
        EtiPercQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPercQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercQuotaB.ForeColor = System.Drawing.Color.Black
        EtiPercQuotaB.Location = New System.Drawing.Point(281, 21)
        EtiPercQuotaB.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        EtiPercQuotaB.Name = "EtiPercQuotaB"
        EtiPercQuotaB.Size = New System.Drawing.Size(68, 18)
        EtiPercQuotaB.TabIndex = 25
        EtiPercQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercDetrazioni
        '
        EtiPercDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPercDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercDetrazioni.ForeColor = System.Drawing.Color.Black
        EtiPercDetrazioni.Location = New System.Drawing.Point(235, 165)
        EtiPercDetrazioni.Margin = New System.Windows.Forms.Padding(0)
        EtiPercDetrazioni.Name = "EtiPercDetrazioni"
        EtiPercDetrazioni.Size = New System.Drawing.Size(45, 18)
        EtiPercDetrazioni.TabIndex = 23
        EtiPercDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercDetrazione
        '
        EtiPercDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPercDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercDetrazione.ForeColor = System.Drawing.Color.Black
        EtiPercDetrazione.Location = New System.Drawing.Point(235, 125)
        EtiPercDetrazione.Margin = New System.Windows.Forms.Padding(0)
        EtiPercDetrazione.Name = "EtiPercDetrazione"
        EtiPercDetrazione.Size = New System.Drawing.Size(45, 18)
        EtiPercDetrazione.TabIndex = 21
        EtiPercDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPercOrfani
        '
        EtiPercOrfani.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPercOrfani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPercOrfani.ForeColor = System.Drawing.Color.Black
        EtiPercOrfani.Location = New System.Drawing.Point(235, 145)
        EtiPercOrfani.Margin = New System.Windows.Forms.Padding(0)
        EtiPercOrfani.Name = "EtiPercOrfani"
        EtiPercOrfani.Size = New System.Drawing.Size(45, 18)
        EtiPercOrfani.TabIndex = 22
        EtiPercOrfani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensioneTotaleLorda
        '
        EtiPensioneTotaleLorda.BackColor = System.Drawing.Color.Fuchsia
        EtiPensioneTotaleLorda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensioneTotaleLorda.ForeColor = System.Drawing.Color.Yellow
        EtiPensioneTotaleLorda.Location = New System.Drawing.Point(350, 195)
        EtiPensioneTotaleLorda.Name = "EtiPensioneTotaleLorda"
        EtiPensioneTotaleLorda.Size = New System.Drawing.Size(68, 18)
        EtiPensioneTotaleLorda.TabIndex = 20
        EtiPensioneTotaleLorda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensioneTotale
        '
        EtiPensioneTotale.BackColor = System.Drawing.Color.Fuchsia
        EtiPensioneTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensioneTotale.ForeColor = System.Drawing.Color.Yellow
        EtiPensioneTotale.Location = New System.Drawing.Point(351, 78)
        EtiPensioneTotale.Name = "EtiPensioneTotale"
        EtiPensioneTotale.Size = New System.Drawing.Size(68, 18)
        EtiPensioneTotale.TabIndex = 19
        EtiPensioneTotale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensContributivo
        '
        EtiPensContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPensContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensContributivo.ForeColor = System.Drawing.Color.Black
        EtiPensContributivo.Location = New System.Drawing.Point(351, 57)
        EtiPensContributivo.Name = "EtiPensContributivo"
        EtiPensContributivo.Size = New System.Drawing.Size(68, 18)
        EtiPensContributivo.TabIndex = 18
        EtiPensContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensQuotaA
        '
        EtiPensQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPensQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensQuotaA.ForeColor = System.Drawing.Color.Black
        EtiPensQuotaA.Location = New System.Drawing.Point(351, 3)
        EtiPensQuotaA.Name = "EtiPensQuotaA"
        EtiPensQuotaA.Size = New System.Drawing.Size(68, 18)
        EtiPensQuotaA.TabIndex = 16
        EtiPensQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensQuotaB
        '
        EtiPensQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiPensQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensQuotaB.ForeColor = System.Drawing.Color.Black
        EtiPensQuotaB.Location = New System.Drawing.Point(351, 21)
        EtiPensQuotaB.Name = "EtiPensQuotaB"
        EtiPensQuotaB.Size = New System.Drawing.Size(68, 18)
        EtiPensQuotaB.TabIndex = 17
        EtiPensQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.Black
        Label22.Location = New System.Drawing.Point(234, 3)
        Label22.Margin = New System.Windows.Forms.Padding(0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(46, 18)
        Label22.TabIndex = 13
        Label22.Text = "*1,18"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label22.Visible = False
        '
        'Label23
        '
        Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.Black
        Label23.Location = New System.Drawing.Point(234, 21)
        Label23.Margin = New System.Windows.Forms.Padding(0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(46, 18)
        Label23.TabIndex = 14
        Label23.Text = "*1,18"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label23.Visible = False
        '
        'EtiPensionePrivilegiata
        '
        EtiPensionePrivilegiata.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiPensionePrivilegiata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiPensionePrivilegiata.ForeColor = System.Drawing.Color.Black
        EtiPensionePrivilegiata.Location = New System.Drawing.Point(165, 105)
        EtiPensionePrivilegiata.Name = "EtiPensionePrivilegiata"
        EtiPensionePrivilegiata.Size = New System.Drawing.Size(68, 18)
        EtiPensionePrivilegiata.TabIndex = 12
        EtiPensionePrivilegiata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBaseDetrazioni
        '
        EtiBaseDetrazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBaseDetrazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBaseDetrazioni.ForeColor = System.Drawing.Color.Black
        EtiBaseDetrazioni.Location = New System.Drawing.Point(165, 165)
        EtiBaseDetrazioni.Name = "EtiBaseDetrazioni"
        EtiBaseDetrazioni.Size = New System.Drawing.Size(68, 18)
        EtiBaseDetrazioni.TabIndex = 10
        EtiBaseDetrazioni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImpMontanteContributivo
        '
        EtiImpMontanteContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiImpMontanteContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiImpMontanteContributivo.ForeColor = System.Drawing.Color.Black
        EtiImpMontanteContributivo.Location = New System.Drawing.Point(164, 57)
        EtiImpMontanteContributivo.Name = "EtiImpMontanteContributivo"
        EtiImpMontanteContributivo.Size = New System.Drawing.Size(68, 18)
        EtiImpMontanteContributivo.TabIndex = 7
        EtiImpMontanteContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBaseDetrazione
        '
        EtiBaseDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBaseDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBaseDetrazione.ForeColor = System.Drawing.Color.Black
        EtiBaseDetrazione.Location = New System.Drawing.Point(165, 125)
        EtiBaseDetrazione.Name = "EtiBaseDetrazione"
        EtiBaseDetrazione.Size = New System.Drawing.Size(68, 18)
        EtiBaseDetrazione.TabIndex = 8
        EtiBaseDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBaseOrfani336
        '
        EtiBaseOrfani336.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBaseOrfani336.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBaseOrfani336.ForeColor = System.Drawing.Color.Black
        EtiBaseOrfani336.Location = New System.Drawing.Point(165, 145)
        EtiBaseOrfani336.Name = "EtiBaseOrfani336"
        EtiBaseOrfani336.Size = New System.Drawing.Size(68, 18)
        EtiBaseOrfani336.TabIndex = 9
        EtiBaseOrfani336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiStipQuotaA
        '
        EtiStipQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiStipQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiStipQuotaA.ForeColor = System.Drawing.Color.Black
        EtiStipQuotaA.Location = New System.Drawing.Point(164, 3)
        EtiStipQuotaA.Name = "EtiStipQuotaA"
        EtiStipQuotaA.Size = New System.Drawing.Size(68, 18)
        EtiStipQuotaA.TabIndex = 5
        EtiStipQuotaA.Text = "9.999.999"
        EtiStipQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipMedQuotaB
        '
        EtiStipMedQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiStipMedQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiStipMedQuotaB.ForeColor = System.Drawing.Color.Black
        EtiStipMedQuotaB.Location = New System.Drawing.Point(164, 21)
        EtiStipMedQuotaB.Name = "EtiStipMedQuotaB"
        EtiStipMedQuotaB.Size = New System.Drawing.Size(68, 18)
        EtiStipMedQuotaB.TabIndex = 6
        EtiStipMedQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.BackColor = System.Drawing.Color.Fuchsia
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Yellow
        Label13.Location = New System.Drawing.Point(3, 195)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(345, 18)
        Label13.TabIndex = 9
        Label13.Text = "Importo Lordo Pensione"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(3, 165)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(159, 18)
        Label14.TabIndex = 8
        Label14.Text = "Detrazione"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(3, 145)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(159, 18)
        Label15.TabIndex = 7
        Label15.Text = "Aggiun. Legge 336/70"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoDetrazione
        '
        EtiTipoDetrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiTipoDetrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTipoDetrazione.ForeColor = System.Drawing.Color.Black
        EtiTipoDetrazione.Location = New System.Drawing.Point(3, 125)
        EtiTipoDetrazione.Name = "EtiTipoDetrazione"
        EtiTipoDetrazione.Size = New System.Drawing.Size(159, 18)
        EtiTipoDetrazione.TabIndex = 6
        EtiTipoDetrazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Black
        Label17.Location = New System.Drawing.Point(3, 105)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(159, 18)
        Label17.TabIndex = 5
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Fuchsia
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.Yellow
        Label19.Location = New System.Drawing.Point(3, 78)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(347, 18)
        Label19.TabIndex = 3
        Label19.Text = "Totale"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.Location = New System.Drawing.Point(3, 57)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(159, 18)
        Label20.TabIndex = 2
        Label20.Text = "Contributivo"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.Black
        Label21.Location = New System.Drawing.Point(3, 21)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(159, 18)
        Label21.TabIndex = 1
        Label21.Text = "Imp. medio  (Quota B)"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.ForeColor = System.Drawing.Color.Black
        Label24.Location = New System.Drawing.Point(3, 3)
        Label24.Margin = New System.Windows.Forms.Padding(0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(159, 18)
        Label24.TabIndex = 0
        Label24.Text = "Importo fine 92 -Quota A"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabTFS_TFR
        '
        TabTFS_TFR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TabTFS_TFR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabTFS_TFR.Controls.Add(Label33)
        TabTFS_TFR.Controls.Add(EtiTFRTFSFinale)
        TabTFS_TFR.Controls.Add(Label56)
        TabTFS_TFR.Controls.Add(Panel7)
        TabTFS_TFR.Controls.Add(Panel8)
        TabTFS_TFR.Controls.Add(Panel9)
        TabTFS_TFR.Controls.Add(Panel10)
        TabTFS_TFR.Controls.Add(Panel11)
        TabTFS_TFR.Location = New System.Drawing.Point(4, 25)
        TabTFS_TFR.Name = "TabTFS_TFR"
        TabTFS_TFR.Padding = New System.Windows.Forms.Padding(3)
        TabTFS_TFR.Size = New System.Drawing.Size(792, 333)
        TabTFS_TFR.TabIndex = 3
        TabTFS_TFR.Text = "TFS TFR"
        '
        'Label33
        '
        Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(5, 3)
        Label33.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(775, 22)
        Label33.TabIndex = 35
        Label33.Text = "TFS -  TFR"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label33.UseWaitCursor = True
        '
        'EtiTFRTFSFinale
        '
        EtiTFRTFSFinale.BackColor = System.Drawing.Color.Red
        EtiTFRTFSFinale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EtiTFRTFSFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRTFSFinale.ForeColor = System.Drawing.Color.Yellow
        EtiTFRTFSFinale.Location = New System.Drawing.Point(627, 266)
        EtiTFRTFSFinale.Name = "EtiTFRTFSFinale"
        EtiTFRTFSFinale.Size = New System.Drawing.Size(153, 45)
        EtiTFRTFSFinale.TabIndex = 14
        EtiTFRTFSFinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Label56.BackColor = System.Drawing.Color.Red
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.Yellow
        Label56.Location = New System.Drawing.Point(627, 232)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(153, 22)
        Label56.TabIndex = 12
        Label56.Text = "Importo Totale"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(EtiDataTFS_TFR)
        Panel7.Controls.Add(Label27)
        Panel7.Location = New System.Drawing.Point(618, 124)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(170, 89)
        Panel7.TabIndex = 18
        '
        'EtiDataTFS_TFR
        '
        EtiDataTFS_TFR.BackColor = System.Drawing.Color.Red
        EtiDataTFS_TFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiDataTFS_TFR.ForeColor = System.Drawing.Color.Yellow
        EtiDataTFS_TFR.Location = New System.Drawing.Point(7, 42)
        EtiDataTFS_TFR.Name = "EtiDataTFS_TFR"
        EtiDataTFS_TFR.Size = New System.Drawing.Size(155, 22)
        EtiDataTFS_TFR.TabIndex = 2
        EtiDataTFS_TFR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Red
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.Yellow
        Label27.Location = New System.Drawing.Point(7, 13)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(157, 22)
        Label27.TabIndex = 0
        Label27.Text = "Data Calcolo"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Label28)
        Panel8.Location = New System.Drawing.Point(619, 29)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(169, 92)
        Panel8.TabIndex = 17
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(7, 6)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(157, 84)
        Label28.TabIndex = 0
        Label28.Text = "Attenzione nel calcolo del TFS non si tiene conto del Part Time"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(EtiTFRInteressiAccantonati_1)
        Panel9.Controls.Add(EtiTFRIrpefSuAccantonamento)
        Panel9.Controls.Add(Label29)
        Panel9.Controls.Add(Label60)
        Panel9.Controls.Add(Label59)
        Panel9.Controls.Add(Label58)
        Panel9.Controls.Add(Label30)
        Panel9.Controls.Add(EtiTFRLordo_1)
        Panel9.Controls.Add(EtiTFRIrpefSuInteressi)
        Panel9.Controls.Add(Label31)
        Panel9.Controls.Add(EtiTFRPercAccantonamento)
        Panel9.Controls.Add(EtiTfrNetto)
        Panel9.Controls.Add(EtiTFRLordo)
        Panel9.Controls.Add(Label32)
        Panel9.Controls.Add(Label35)
        Panel9.Controls.Add(Label54)
        Panel9.Controls.Add(EtiTFRInteressiAccantonati)
        Panel9.Controls.Add(Label61)
        Panel9.Controls.Add(Label62)
        Panel9.Controls.Add(Label63)
        Panel9.Controls.Add(Label64)
        Panel9.Controls.Add(Label65)
        Panel9.Controls.Add(Label66)
        Panel9.Controls.Add(Label67)
        Panel9.Controls.Add(Label68)
        Panel9.Controls.Add(EtiTfrAccantonato)
        Panel9.Location = New System.Drawing.Point(1, 214)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(613, 106)
        Panel9.TabIndex = 16
        '
        'EtiTFRInteressiAccantonati_1
        '
        EtiTFRInteressiAccantonati_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiTFRInteressiAccantonati_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRInteressiAccantonati_1.ForeColor = System.Drawing.Color.Black
        EtiTFRInteressiAccantonati_1.Location = New System.Drawing.Point(175, 62)
        EtiTFRInteressiAccantonati_1.Name = "EtiTFRInteressiAccantonati_1"
        EtiTFRInteressiAccantonati_1.Size = New System.Drawing.Size(85, 19)
        EtiTFRInteressiAccantonati_1.TabIndex = 36
        EtiTFRInteressiAccantonati_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTFRIrpefSuAccantonamento
        '
        EtiTFRIrpefSuAccantonamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiTFRIrpefSuAccantonamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRIrpefSuAccantonamento.ForeColor = System.Drawing.Color.Black
        EtiTFRIrpefSuAccantonamento.Location = New System.Drawing.Point(517, 43)
        EtiTFRIrpefSuAccantonamento.Name = "EtiTFRIrpefSuAccantonamento"
        EtiTFRIrpefSuAccantonamento.Size = New System.Drawing.Size(85, 19)
        EtiTFRIrpefSuAccantonamento.TabIndex = 35
        EtiTFRIrpefSuAccantonamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(337, 64)
        Label29.Margin = New System.Windows.Forms.Padding(0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(25, 19)
        Label29.TabIndex = 34
        Label29.Text = "%"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.Black
        Label60.Location = New System.Drawing.Point(488, 3)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(120, 19)
        Label60.TabIndex = 33
        Label60.Text = "Totale lordo"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.Black
        Label59.Location = New System.Drawing.Point(346, 3)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(120, 19)
        Label59.TabIndex = 32
        Label59.Text = "Interesse"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Label58.BackColor = System.Drawing.Color.Transparent
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.Black
        Label58.Location = New System.Drawing.Point(183, 3)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(120, 19)
        Label58.TabIndex = 31
        Label58.Text = "Accantonato"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.Black
        Label30.Location = New System.Drawing.Point(7, 62)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(165, 19)
        Label30.TabIndex = 30
        Label30.Text = "Tasse su interessi"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTFRLordo_1
        '
        EtiTFRLordo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiTFRLordo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRLordo_1.ForeColor = System.Drawing.Color.Black
        EtiTFRLordo_1.Location = New System.Drawing.Point(175, 43)
        EtiTFRLordo_1.Name = "EtiTFRLordo_1"
        EtiTFRLordo_1.Size = New System.Drawing.Size(85, 19)
        EtiTFRLordo_1.TabIndex = 29
        EtiTFRLordo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTFRIrpefSuInteressi
        '
        EtiTFRIrpefSuInteressi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiTFRIrpefSuInteressi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRIrpefSuInteressi.ForeColor = System.Drawing.Color.Black
        EtiTFRIrpefSuInteressi.Location = New System.Drawing.Point(517, 62)
        EtiTFRIrpefSuInteressi.Name = "EtiTFRIrpefSuInteressi"
        EtiTFRIrpefSuInteressi.Size = New System.Drawing.Size(85, 19)
        EtiTFRIrpefSuInteressi.TabIndex = 28
        EtiTFRIrpefSuInteressi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Black
        Label31.Location = New System.Drawing.Point(523, 207)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(104, 22)
        Label31.TabIndex = 28
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTFRPercAccantonamento
        '
        EtiTFRPercAccantonamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiTFRPercAccantonamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRPercAccantonamento.ForeColor = System.Drawing.Color.Black
        EtiTFRPercAccantonamento.Location = New System.Drawing.Point(373, 43)
        EtiTFRPercAccantonamento.Name = "EtiTFRPercAccantonamento"
        EtiTFRPercAccantonamento.Size = New System.Drawing.Size(82, 19)
        EtiTFRPercAccantonamento.TabIndex = 27
        EtiTFRPercAccantonamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTfrNetto
        '
        EtiTfrNetto.BackColor = System.Drawing.Color.Fuchsia
        EtiTfrNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTfrNetto.ForeColor = System.Drawing.Color.Yellow
        EtiTfrNetto.Location = New System.Drawing.Point(517, 84)
        EtiTfrNetto.Name = "EtiTfrNetto"
        EtiTfrNetto.Size = New System.Drawing.Size(85, 19)
        EtiTfrNetto.TabIndex = 20
        EtiTfrNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTFRLordo
        '
        EtiTFRLordo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiTFRLordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRLordo.ForeColor = System.Drawing.Color.Black
        EtiTFRLordo.Location = New System.Drawing.Point(517, 22)
        EtiTFRLordo.Name = "EtiTFRLordo"
        EtiTFRLordo.Size = New System.Drawing.Size(85, 19)
        EtiTFRLordo.TabIndex = 26
        EtiTFRLordo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.Black
        Label32.Location = New System.Drawing.Point(347, 207)
        Label32.Margin = New System.Windows.Forms.Padding(0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(62, 22)
        Label32.TabIndex = 23
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.Black
        Label35.Location = New System.Drawing.Point(337, 44)
        Label35.Margin = New System.Windows.Forms.Padding(0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(25, 19)
        Label35.TabIndex = 22
        Label35.Text = "%"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Label54.BackColor = System.Drawing.Color.Fuchsia
        Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.Yellow
        Label54.Location = New System.Drawing.Point(527, 240)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(104, 22)
        Label54.TabIndex = 20
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTFRInteressiAccantonati
        '
        EtiTFRInteressiAccantonati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiTFRInteressiAccantonati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTFRInteressiAccantonati.ForeColor = System.Drawing.Color.Black
        EtiTFRInteressiAccantonati.Location = New System.Drawing.Point(335, 22)
        EtiTFRInteressiAccantonati.Name = "EtiTFRInteressiAccantonati"
        EtiTFRInteressiAccantonati.Size = New System.Drawing.Size(120, 19)
        EtiTFRInteressiAccantonati.TabIndex = 24
        EtiTFRInteressiAccantonati.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.Black
        Label61.Location = New System.Drawing.Point(241, 207)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(104, 22)
        Label61.TabIndex = 10
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Label62.BackColor = System.Drawing.Color.Fuchsia
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.Yellow
        Label62.Location = New System.Drawing.Point(7, 240)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(512, 22)
        Label62.TabIndex = 9
        Label62.Text = "Importo Lordo Pensione"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Black
        Label63.Location = New System.Drawing.Point(7, 207)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(230, 22)
        Label63.TabIndex = 8
        Label63.Text = "Detrazione"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Label64.BackColor = System.Drawing.Color.Magenta
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.Yellow
        Label64.Location = New System.Drawing.Point(7, 3)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(165, 19)
        Label64.TabIndex = 5
        Label64.Text = "TFR"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.Color.Black
        Label65.Location = New System.Drawing.Point(7, 22)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(165, 19)
        Label65.TabIndex = 4
        Label65.Text = "Importi"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.ForeColor = System.Drawing.Color.Black
        Label66.Location = New System.Drawing.Point(373, 62)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(82, 19)
        Label66.TabIndex = 9
        Label66.Text = "11"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.ForeColor = System.Drawing.Color.Black
        Label67.Location = New System.Drawing.Point(7, 43)
        Label67.Margin = New System.Windows.Forms.Padding(0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(165, 19)
        Label67.TabIndex = 7
        Label67.Text = "Tasse su accantonato"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Label68.BackColor = System.Drawing.Color.Fuchsia
        Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.ForeColor = System.Drawing.Color.Yellow
        Label68.Location = New System.Drawing.Point(7, 83)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(165, 19)
        Label68.TabIndex = 9
        Label68.Text = "TFR netto"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTfrAccantonato
        '
        EtiTfrAccantonato.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiTfrAccantonato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTfrAccantonato.ForeColor = System.Drawing.Color.Black
        EtiTfrAccantonato.Location = New System.Drawing.Point(175, 22)
        EtiTfrAccantonato.Name = "EtiTfrAccantonato"
        EtiTfrAccantonato.Size = New System.Drawing.Size(85, 19)
        EtiTfrAccantonato.TabIndex = 8
        EtiTfrAccantonato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel10
        '
        Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(Label4)
        Panel10.Controls.Add(EtiBuonIrpef)
        Panel10.Controls.Add(EtiTotalePerRiduzione)
        Panel10.Controls.Add(EtiBuonImponibileIrpef0)
        Panel10.Controls.Add(Label89)
        Panel10.Controls.Add(EtiBuonRiduzione)
        Panel10.Controls.Add(EtiBuonNetto)
        Panel10.Controls.Add(EtiBuonImponibileIrpef)
        Panel10.Controls.Add(Label69)
        Panel10.Controls.Add(Label70)
        Panel10.Controls.Add(EtiBuonPercMed)
        Panel10.Controls.Add(Label71)
        Panel10.Controls.Add(EtiBuonEsente)
        Panel10.Controls.Add(Label106)
        Panel10.Controls.Add(Label112)
        Panel10.Controls.Add(Label72)
        Panel10.Controls.Add(Label73)
        Panel10.Controls.Add(Label113)
        Panel10.Controls.Add(Label74)
        Panel10.Controls.Add(Label75)
        Panel10.Controls.Add(Label76)
        Panel10.Controls.Add(Label77)
        Panel10.Controls.Add(EtiBuonTotale1)
    End Sub

End Class
