<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPensioneIndpdap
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Eti12_13 = New System.Windows.Forms.Label()
        Me.EtiMontanteContributivoFigurativoInabilita = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EtiPensioneQuotaB1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EtiDiffPercPensTotRetFin_2011 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EtiDataCessazione = New System.Windows.Forms.Label()
        Me.EtiAnniPensioneCessazione = New System.Windows.Forms.Label()
        Me.EtiPercentualeCesazione = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EtiMesiPensioneCessazione = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EtiDataFineRetributivo = New System.Windows.Forms.Label()
        Me.EtiAnniEtaDataPensione = New System.Windows.Forms.Label()
        Me.EtiAnniPensione92 = New System.Windows.Forms.Label()
        Me.EtiAnniPensioneFineRet = New System.Windows.Forms.Label()
        Me.EtiImportoFinale = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EtiPercentualeRiduzione = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.EtiImportoPrimaSomma = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.EtiDataInizioContributivo = New System.Windows.Forms.Label()
        Me.EtiPensioneQuotaC = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EtiPensioneQuotaB = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EtiPensioneQuotaA = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.EtiMontanteContributivo = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.EtiRetribuzioneMedia = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.EtiRetribuzionePensionabileCessazione = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiPercentualeContributivo = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.EtiMesiEtaDataPensione = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.EtiDiffPercPensRet2011_92 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.EtiPercentuale92 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.EtiMesiPensione92 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.EtiPercentualeFineRetributivo = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.EtiMesiPensioneFineRet = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiPensioneFinaleAnno = New System.Windows.Forms.Label()
        Me.EtiTipoPensione = New System.Windows.Forms.Label()
        Me.EtiTipoCalcoloPensione = New System.Windows.Forms.Label()
        Me.EtiDataPensione = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiMontanteContributivo_Stipendi = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.EtiMontanteContributivo_Stipendi)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Eti12_13)
        Me.GroupBox1.Controls.Add(Me.EtiMontanteContributivoFigurativoInabilita)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.EtiPensioneQuotaB1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.EtiDiffPercPensTotRetFin_2011)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.EtiDataCessazione)
        Me.GroupBox1.Controls.Add(Me.EtiAnniPensioneCessazione)
        Me.GroupBox1.Controls.Add(Me.EtiPercentualeCesazione)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.EtiMesiPensioneCessazione)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.EtiDataFineRetributivo)
        Me.GroupBox1.Controls.Add(Me.EtiAnniEtaDataPensione)
        Me.GroupBox1.Controls.Add(Me.EtiAnniPensione92)
        Me.GroupBox1.Controls.Add(Me.EtiAnniPensioneFineRet)
        Me.GroupBox1.Controls.Add(Me.EtiImportoFinale)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.EtiPercentualeRiduzione)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.EtiImportoPrimaSomma)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.EtiDataInizioContributivo)
        Me.GroupBox1.Controls.Add(Me.EtiPensioneQuotaC)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.EtiPensioneQuotaB)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.EtiPensioneQuotaA)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.EtiMontanteContributivo)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.EtiRetribuzioneMedia)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.EtiRetribuzionePensionabileCessazione)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.EtiPercentualeContributivo)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.EtiMesiEtaDataPensione)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.EtiDiffPercPensRet2011_92)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.EtiPercentuale92)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.EtiMesiPensione92)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.EtiPercentualeFineRetributivo)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.EtiMesiPensioneFineRet)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(5, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(790, 378)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trattamento Provvisorio Diretto"
        '
        'Eti12_13
        '
        Me.Eti12_13.BackColor = System.Drawing.Color.Red
        Me.Eti12_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti12_13.ForeColor = System.Drawing.Color.White
        Me.Eti12_13.Location = New System.Drawing.Point(415, 236)
        Me.Eti12_13.Name = "Eti12_13"
        Me.Eti12_13.Size = New System.Drawing.Size(54, 15)
        Me.Eti12_13.TabIndex = 166
        Me.Eti12_13.Text = "  *12/13"
        Me.Eti12_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMontanteContributivoFigurativoInabilita
        '
        Me.EtiMontanteContributivoFigurativoInabilita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMontanteContributivoFigurativoInabilita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMontanteContributivoFigurativoInabilita.Location = New System.Drawing.Point(477, 165)
        Me.EtiMontanteContributivoFigurativoInabilita.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMontanteContributivoFigurativoInabilita.Name = "EtiMontanteContributivoFigurativoInabilita"
        Me.EtiMontanteContributivoFigurativoInabilita.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiMontanteContributivoFigurativoInabilita.Size = New System.Drawing.Size(150, 20)
        Me.EtiMontanteContributivoFigurativoInabilita.TabIndex = 165
        Me.EtiMontanteContributivoFigurativoInabilita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(477, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 15)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "  3'"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(477, 104)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 38)
        Me.Label16.TabIndex = 163
        Me.Label16.Text = "Montante Contributivo Figurativo Inabilita "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPensioneQuotaB1
        '
        Me.EtiPensioneQuotaB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensioneQuotaB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneQuotaB1.Location = New System.Drawing.Point(481, 254)
        Me.EtiPensioneQuotaB1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPensioneQuotaB1.Name = "EtiPensioneQuotaB1"
        Me.EtiPensioneQuotaB1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPensioneQuotaB1.Size = New System.Drawing.Size(150, 20)
        Me.EtiPensioneQuotaB1.TabIndex = 162
        Me.EtiPensioneQuotaB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(481, 236)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 15)
        Me.Label12.TabIndex = 161
        Me.Label12.Text = "  6_1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiffPercPensTotRetFin_2011
        '
        Me.EtiDiffPercPensTotRetFin_2011.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffPercPensTotRetFin_2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffPercPensTotRetFin_2011.Location = New System.Drawing.Point(710, 73)
        Me.EtiDiffPercPensTotRetFin_2011.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffPercPensTotRetFin_2011.Name = "EtiDiffPercPensTotRetFin_2011"
        Me.EtiDiffPercPensTotRetFin_2011.Size = New System.Drawing.Size(75, 20)
        Me.EtiDiffPercPensTotRetFin_2011.TabIndex = 160
        Me.EtiDiffPercPensTotRetFin_2011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(710, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 159
        Me.Label4.Text = "B1=(A0-A)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(710, 16)
        Me.Label9.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 38)
        Me.Label9.TabIndex = 158
        Me.Label9.Text = "Differenza Coefficienti"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 15)
        Me.Label2.TabIndex = 157
        Me.Label2.Text = "AA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(50, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 15)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "MM"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EtiDataCessazione
        '
        Me.EtiDataCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazione.Location = New System.Drawing.Point(10, 34)
        Me.EtiDataCessazione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataCessazione.Name = "EtiDataCessazione"
        Me.EtiDataCessazione.Size = New System.Drawing.Size(73, 19)
        Me.EtiDataCessazione.TabIndex = 155
        Me.EtiDataCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensioneCessazione
        '
        Me.EtiAnniPensioneCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPensioneCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensioneCessazione.Location = New System.Drawing.Point(10, 73)
        Me.EtiAnniPensioneCessazione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPensioneCessazione.Name = "EtiAnniPensioneCessazione"
        Me.EtiAnniPensioneCessazione.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniPensioneCessazione.TabIndex = 154
        Me.EtiAnniPensioneCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPercentualeCesazione
        '
        Me.EtiPercentualeCesazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercentualeCesazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentualeCesazione.Location = New System.Drawing.Point(85, 73)
        Me.EtiPercentualeCesazione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPercentualeCesazione.Name = "EtiPercentualeCesazione"
        Me.EtiPercentualeCesazione.Size = New System.Drawing.Size(73, 20)
        Me.EtiPercentualeCesazione.TabIndex = 153
        Me.EtiPercentualeCesazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(85, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "A0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(85, 15)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 38)
        Me.Label8.TabIndex = 151
        Me.Label8.Text = "Percentuale"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensioneCessazione
        '
        Me.EtiMesiPensioneCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPensioneCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensioneCessazione.Location = New System.Drawing.Point(48, 73)
        Me.EtiMesiPensioneCessazione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPensioneCessazione.Name = "EtiMesiPensioneCessazione"
        Me.EtiMesiPensioneCessazione.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiPensioneCessazione.TabIndex = 150
        Me.EtiMesiPensioneCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 15)
        Me.Label10.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 19)
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "Servizio al "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataFineRetributivo
        '
        Me.EtiDataFineRetributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataFineRetributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataFineRetributivo.Location = New System.Drawing.Point(163, 34)
        Me.EtiDataFineRetributivo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataFineRetributivo.Name = "EtiDataFineRetributivo"
        Me.EtiDataFineRetributivo.Size = New System.Drawing.Size(75, 19)
        Me.EtiDataFineRetributivo.TabIndex = 148
        Me.EtiDataFineRetributivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniEtaDataPensione
        '
        Me.EtiAnniEtaDataPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniEtaDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniEtaDataPensione.Location = New System.Drawing.Point(555, 73)
        Me.EtiAnniEtaDataPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniEtaDataPensione.Name = "EtiAnniEtaDataPensione"
        Me.EtiAnniEtaDataPensione.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniEtaDataPensione.TabIndex = 147
        Me.EtiAnniEtaDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione92
        '
        Me.EtiAnniPensione92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPensione92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione92.Location = New System.Drawing.Point(319, 73)
        Me.EtiAnniPensione92.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPensione92.Name = "EtiAnniPensione92"
        Me.EtiAnniPensione92.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniPensione92.TabIndex = 146
        Me.EtiAnniPensione92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensioneFineRet
        '
        Me.EtiAnniPensioneFineRet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPensioneFineRet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensioneFineRet.Location = New System.Drawing.Point(163, 73)
        Me.EtiAnniPensioneFineRet.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPensioneFineRet.Name = "EtiAnniPensioneFineRet"
        Me.EtiAnniPensioneFineRet.Size = New System.Drawing.Size(35, 20)
        Me.EtiAnniPensioneFineRet.TabIndex = 145
        Me.EtiAnniPensioneFineRet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiImportoFinale
        '
        Me.EtiImportoFinale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImportoFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImportoFinale.Location = New System.Drawing.Point(481, 344)
        Me.EtiImportoFinale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiImportoFinale.Name = "EtiImportoFinale"
        Me.EtiImportoFinale.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiImportoFinale.Size = New System.Drawing.Size(150, 20)
        Me.EtiImportoFinale.TabIndex = 144
        Me.EtiImportoFinale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(481, 324)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(150, 15)
        Me.Label69.TabIndex = 143
        Me.Label69.Text = "  7""= 7'+6 "
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(481, 283)
        Me.Label70.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(150, 38)
        Me.Label70.TabIndex = 142
        Me.Label70.Text = "Somma di terza quota e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "parte retributiva penalizzata"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(319, 347)
        Me.Label18.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Label18.Size = New System.Drawing.Size(150, 20)
        Me.Label18.TabIndex = 141
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(319, 327)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 15)
        Me.Label24.TabIndex = 140
        Me.Label24.Text = "  7'= 7+(1-E%) "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(319, 286)
        Me.Label55.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(150, 38)
        Me.Label55.TabIndex = 139
        Me.Label55.Text = "Parte retributiva Penalizzata "
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPercentualeRiduzione
        '
        Me.EtiPercentualeRiduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercentualeRiduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentualeRiduzione.Location = New System.Drawing.Point(163, 346)
        Me.EtiPercentualeRiduzione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPercentualeRiduzione.Name = "EtiPercentualeRiduzione"
        Me.EtiPercentualeRiduzione.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPercentualeRiduzione.Size = New System.Drawing.Size(150, 20)
        Me.EtiPercentualeRiduzione.TabIndex = 138
        Me.EtiPercentualeRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(163, 326)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(150, 15)
        Me.Label63.TabIndex = 137
        Me.Label63.Text = "E"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(163, 285)
        Me.Label64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(150, 38)
        Me.Label64.TabIndex = 136
        Me.Label64.Text = "Percentuale di penalizzazione"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiImportoPrimaSomma
        '
        Me.EtiImportoPrimaSomma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImportoPrimaSomma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImportoPrimaSomma.Location = New System.Drawing.Point(10, 346)
        Me.EtiImportoPrimaSomma.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiImportoPrimaSomma.Name = "EtiImportoPrimaSomma"
        Me.EtiImportoPrimaSomma.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiImportoPrimaSomma.Size = New System.Drawing.Size(150, 20)
        Me.EtiImportoPrimaSomma.TabIndex = 135
        Me.EtiImportoPrimaSomma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(10, 326)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 15)
        Me.Label66.TabIndex = 134
        Me.Label66.Text = "  7 = 4 + 5"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 285)
        Me.Label67.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 38)
        Me.Label67.TabIndex = 133
        Me.Label67.Text = "Somma di prima e seconda quota pensionabile"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataInizioContributivo
        '
        Me.EtiDataInizioContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataInizioContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataInizioContributivo.Location = New System.Drawing.Point(630, 123)
        Me.EtiDataInizioContributivo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataInizioContributivo.Name = "EtiDataInizioContributivo"
        Me.EtiDataInizioContributivo.Size = New System.Drawing.Size(150, 19)
        Me.EtiDataInizioContributivo.TabIndex = 132
        Me.EtiDataInizioContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPensioneQuotaC
        '
        Me.EtiPensioneQuotaC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensioneQuotaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneQuotaC.Location = New System.Drawing.Point(319, 255)
        Me.EtiPensioneQuotaC.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPensioneQuotaC.Name = "EtiPensioneQuotaC"
        Me.EtiPensioneQuotaC.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPensioneQuotaC.Size = New System.Drawing.Size(150, 20)
        Me.EtiPensioneQuotaC.TabIndex = 131
        Me.EtiPensioneQuotaC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(319, 236)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 15)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "  6   = 3*D%"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(319, 195)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(312, 38)
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "Terza quota di pensione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la più bassa tra 6 e 6_1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPensioneQuotaB
        '
        Me.EtiPensioneQuotaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensioneQuotaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneQuotaB.Location = New System.Drawing.Point(163, 254)
        Me.EtiPensioneQuotaB.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPensioneQuotaB.Name = "EtiPensioneQuotaB"
        Me.EtiPensioneQuotaB.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPensioneQuotaB.Size = New System.Drawing.Size(150, 20)
        Me.EtiPensioneQuotaB.TabIndex = 128
        Me.EtiPensioneQuotaB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(163, 236)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(150, 15)
        Me.Label45.TabIndex = 127
        Me.Label45.Text = "  5 = 2*C%"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(163, 195)
        Me.Label46.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(150, 38)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "Seconda quota di pensione"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPensioneQuotaA
        '
        Me.EtiPensioneQuotaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensioneQuotaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneQuotaA.Location = New System.Drawing.Point(10, 254)
        Me.EtiPensioneQuotaA.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPensioneQuotaA.Name = "EtiPensioneQuotaA"
        Me.EtiPensioneQuotaA.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPensioneQuotaA.Size = New System.Drawing.Size(150, 20)
        Me.EtiPensioneQuotaA.TabIndex = 125
        Me.EtiPensioneQuotaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(10, 236)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 15)
        Me.Label58.TabIndex = 124
        Me.Label58.Text = "  4 = 1 * B%"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(10, 195)
        Me.Label59.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(150, 38)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Prima quota di pensione"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMontanteContributivo
        '
        Me.EtiMontanteContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMontanteContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMontanteContributivo.Location = New System.Drawing.Point(319, 165)
        Me.EtiMontanteContributivo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMontanteContributivo.Name = "EtiMontanteContributivo"
        Me.EtiMontanteContributivo.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiMontanteContributivo.Size = New System.Drawing.Size(150, 20)
        Me.EtiMontanteContributivo.TabIndex = 122
        Me.EtiMontanteContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(319, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 15)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "  3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(630, 103)
        Me.Label21.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 19)
        Me.Label21.TabIndex = 120
        Me.Label21.Text = "Montante Contributivo dal "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiRetribuzioneMedia
        '
        Me.EtiRetribuzioneMedia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRetribuzioneMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRetribuzioneMedia.Location = New System.Drawing.Point(163, 164)
        Me.EtiRetribuzioneMedia.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRetribuzioneMedia.Name = "EtiRetribuzioneMedia"
        Me.EtiRetribuzioneMedia.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRetribuzioneMedia.Size = New System.Drawing.Size(150, 20)
        Me.EtiRetribuzioneMedia.TabIndex = 119
        Me.EtiRetribuzioneMedia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(163, 144)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(150, 15)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "  2"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(163, 103)
        Me.Label57.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(150, 38)
        Me.Label57.TabIndex = 117
        Me.Label57.Text = "Retribuzione media"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiRetribuzionePensionabileCessazione
        '
        Me.EtiRetribuzionePensionabileCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRetribuzionePensionabileCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRetribuzionePensionabileCessazione.Location = New System.Drawing.Point(10, 164)
        Me.EtiRetribuzionePensionabileCessazione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiRetribuzionePensionabileCessazione.Name = "EtiRetribuzionePensionabileCessazione"
        Me.EtiRetribuzionePensionabileCessazione.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiRetribuzionePensionabileCessazione.Size = New System.Drawing.Size(150, 20)
        Me.EtiRetribuzionePensionabileCessazione.TabIndex = 116
        Me.EtiRetribuzionePensionabileCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 144)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(150, 15)
        Me.Label51.TabIndex = 115
        Me.Label51.Text = "  1"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 103)
        Me.Label29.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 38)
        Me.Label29.TabIndex = 114
        Me.Label29.Text = "Retribuzio. pensionabile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " alla cessazione"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPercentualeContributivo
        '
        Me.EtiPercentualeContributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercentualeContributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentualeContributivo.Location = New System.Drawing.Point(630, 73)
        Me.EtiPercentualeContributivo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPercentualeContributivo.Name = "EtiPercentualeContributivo"
        Me.EtiPercentualeContributivo.Size = New System.Drawing.Size(75, 20)
        Me.EtiPercentualeContributivo.TabIndex = 113
        Me.EtiPercentualeContributivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(630, 53)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(73, 15)
        Me.Label52.TabIndex = 112
        Me.Label52.Text = "D"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EtiMesiEtaDataPensione
        '
        Me.EtiMesiEtaDataPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiEtaDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiEtaDataPensione.Location = New System.Drawing.Point(592, 73)
        Me.EtiMesiEtaDataPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiEtaDataPensione.Name = "EtiMesiEtaDataPensione"
        Me.EtiMesiEtaDataPensione.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiEtaDataPensione.TabIndex = 111
        Me.EtiMesiEtaDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(555, 55)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 15)
        Me.Label53.TabIndex = 109
        Me.Label53.Text = "AA"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(592, 55)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 15)
        Me.Label54.TabIndex = 108
        Me.Label54.Text = "MM"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(555, 15)
        Me.Label49.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(150, 38)
        Me.Label49.TabIndex = 107
        Me.Label49.Text = "Coefficiente TAB. ""A"" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L. 335/95"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiffPercPensRet2011_92
        '
        Me.EtiDiffPercPensRet2011_92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffPercPensRet2011_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiffPercPensRet2011_92.Location = New System.Drawing.Point(475, 73)
        Me.EtiDiffPercPensRet2011_92.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDiffPercPensRet2011_92.Name = "EtiDiffPercPensRet2011_92"
        Me.EtiDiffPercPensRet2011_92.Size = New System.Drawing.Size(75, 20)
        Me.EtiDiffPercPensRet2011_92.TabIndex = 106
        Me.EtiDiffPercPensRet2011_92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(475, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 15)
        Me.Label44.TabIndex = 105
        Me.Label44.Text = "C=(A-B)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(475, 15)
        Me.Label47.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(75, 38)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "Differenza Coefficienti"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPercentuale92
        '
        Me.EtiPercentuale92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercentuale92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentuale92.Location = New System.Drawing.Point(395, 73)
        Me.EtiPercentuale92.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPercentuale92.Name = "EtiPercentuale92"
        Me.EtiPercentuale92.Size = New System.Drawing.Size(75, 20)
        Me.EtiPercentuale92.TabIndex = 103
        Me.EtiPercentuale92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(395, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 15)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "B"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(395, 15)
        Me.Label31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 38)
        Me.Label31.TabIndex = 101
        Me.Label31.Text = "Coeff. Dpr 1092/73"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensione92
        '
        Me.EtiMesiPensione92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPensione92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione92.Location = New System.Drawing.Point(359, 73)
        Me.EtiMesiPensione92.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPensione92.Name = "EtiMesiPensione92"
        Me.EtiMesiPensione92.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiPensione92.TabIndex = 100
        Me.EtiMesiPensione92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(319, 53)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 15)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "AA"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(359, 53)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 15)
        Me.Label41.TabIndex = 97
        Me.Label41.Text = "MM"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(319, 15)
        Me.Label42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 38)
        Me.Label42.TabIndex = 96
        Me.Label42.Text = "Servizio al 31/12/1992"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPercentualeFineRetributivo
        '
        Me.EtiPercentualeFineRetributivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPercentualeFineRetributivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPercentualeFineRetributivo.Location = New System.Drawing.Point(240, 73)
        Me.EtiPercentualeFineRetributivo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPercentualeFineRetributivo.Name = "EtiPercentualeFineRetributivo"
        Me.EtiPercentualeFineRetributivo.Size = New System.Drawing.Size(73, 20)
        Me.EtiPercentualeFineRetributivo.TabIndex = 95
        Me.EtiPercentualeFineRetributivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(240, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(73, 15)
        Me.Label28.TabIndex = 94
        Me.Label28.Text = "A"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(240, 15)
        Me.Label27.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 38)
        Me.Label27.TabIndex = 93
        Me.Label27.Text = "Percentuale"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPensioneFineRet
        '
        Me.EtiMesiPensioneFineRet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPensioneFineRet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensioneFineRet.Location = New System.Drawing.Point(203, 73)
        Me.EtiMesiPensioneFineRet.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPensioneFineRet.Name = "EtiMesiPensioneFineRet"
        Me.EtiMesiPensioneFineRet.Size = New System.Drawing.Size(35, 20)
        Me.EtiMesiPensioneFineRet.TabIndex = 92
        Me.EtiMesiPensioneFineRet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(163, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 15)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "AA"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(203, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 15)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "MM"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(163, 15)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 19)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Servizio al "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(788, 13)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 20)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "Stipendio"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.EtiPensioneFinaleAnno)
        Me.GroupBox2.Controls.Add(Me.EtiTipoPensione)
        Me.GroupBox2.Controls.Add(Me.EtiTipoCalcoloPensione)
        Me.GroupBox2.Controls.Add(Me.EtiDataPensione)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(5, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(790, 115)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(329, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 22)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "Pensione Netta Mese"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(329, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 22)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Tipo pensione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 22)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "Tipo pensione"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiPensioneFinaleAnno
        '
        Me.EtiPensioneFinaleAnno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensioneFinaleAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensioneFinaleAnno.Location = New System.Drawing.Point(478, 23)
        Me.EtiPensioneFinaleAnno.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiPensioneFinaleAnno.Name = "EtiPensioneFinaleAnno"
        Me.EtiPensioneFinaleAnno.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiPensioneFinaleAnno.Size = New System.Drawing.Size(151, 20)
        Me.EtiPensioneFinaleAnno.TabIndex = 147
        Me.EtiPensioneFinaleAnno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTipoPensione
        '
        Me.EtiTipoPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoPensione.Location = New System.Drawing.Point(161, 52)
        Me.EtiTipoPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTipoPensione.Name = "EtiTipoPensione"
        Me.EtiTipoPensione.Size = New System.Drawing.Size(162, 38)
        Me.EtiTipoPensione.TabIndex = 149
        Me.EtiTipoPensione.Text = "Tipo Pensione"
        Me.EtiTipoPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTipoCalcoloPensione
        '
        Me.EtiTipoCalcoloPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoCalcoloPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoCalcoloPensione.Location = New System.Drawing.Point(478, 52)
        Me.EtiTipoCalcoloPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTipoCalcoloPensione.Name = "EtiTipoCalcoloPensione"
        Me.EtiTipoCalcoloPensione.Size = New System.Drawing.Size(298, 38)
        Me.EtiTipoCalcoloPensione.TabIndex = 145
        Me.EtiTipoCalcoloPensione.Text = "Pensione Arrotondata"
        Me.EtiTipoCalcoloPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensione
        '
        Me.EtiDataPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione.Location = New System.Drawing.Point(161, 24)
        Me.EtiDataPensione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataPensione.Name = "EtiDataPensione"
        Me.EtiDataPensione.Size = New System.Drawing.Size(98, 22)
        Me.EtiDataPensione.TabIndex = 35
        Me.EtiDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 22)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Decorrenza pensione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(799, 30)
        Me.Panel1.TabIndex = 43
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(0, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(684, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(320, 103)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 38)
        Me.Label13.TabIndex = 167
        Me.Label13.Text = "Montante Contributivo  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "somma 3' + 3 ''"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMontanteContributivo_Stipendi
        '
        Me.EtiMontanteContributivo_Stipendi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMontanteContributivo_Stipendi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMontanteContributivo_Stipendi.Location = New System.Drawing.Point(630, 165)
        Me.EtiMontanteContributivo_Stipendi.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMontanteContributivo_Stipendi.Name = "EtiMontanteContributivo_Stipendi"
        Me.EtiMontanteContributivo_Stipendi.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.EtiMontanteContributivo_Stipendi.Size = New System.Drawing.Size(150, 20)
        Me.EtiMontanteContributivo_Stipendi.TabIndex = 168
        Me.EtiMontanteContributivo_Stipendi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(630, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 15)
        Me.Label14.TabIndex = 169
        Me.Label14.Text = "  3''"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmPensioneIndpdap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 550)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label37)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPensioneIndpdap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pensione Importi Anno"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EtiDataPensione As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents EtiRetribuzionePensionabileCessazione As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents EtiPercentualeContributivo As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiEtaDataPensione As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffPercPensRet2011_92 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents EtiPercentuale92 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensione92 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents EtiPercentualeFineRetributivo As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensioneFineRet As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents EtiRetribuzioneMedia As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents EtiImportoFinale As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents EtiPercentualeRiduzione As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents EtiImportoPrimaSomma As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents EtiDataInizioContributivo As System.Windows.Forms.Label
    Friend WithEvents EtiPensioneQuotaC As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents EtiPensioneQuotaB As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents EtiPensioneQuotaA As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents EtiMontanteContributivo As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents EtiPensioneFinaleAnno As System.Windows.Forms.Label
    Friend WithEvents EtiTipoCalcoloPensione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensioneFineRet As System.Windows.Forms.Label
    Friend WithEvents EtiAnniEtaDataPensione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensione92 As System.Windows.Forms.Label
    Friend WithEvents EtiDataFineRetributivo As System.Windows.Forms.Label
    Friend WithEvents EtiTipoPensione As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EtiDataCessazione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPensioneCessazione As System.Windows.Forms.Label
    Friend WithEvents EtiPercentualeCesazione As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPensioneCessazione As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EtiDiffPercPensTotRetFin_2011 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EtiPensioneQuotaB1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EtiMontanteContributivoFigurativoInabilita As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Eti12_13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EtiMontanteContributivo_Stipendi As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
