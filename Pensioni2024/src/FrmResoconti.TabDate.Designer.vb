Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EtiMesiPerAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiPerAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPerAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiPerAnticipata.Location = New System.Drawing.Point(329, 53)
        Me.EtiMesiPerAnticipata.Name = "EtiMesiPerAnticipata"
        Me.EtiMesiPerAnticipata.Size = New System.Drawing.Size(36, 20)
        Me.EtiMesiPerAnticipata.TabIndex = 53
        Me.EtiMesiPerAnticipata.Text = "10"
        Me.EtiMesiPerAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(143, 53)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(42, 20)
        Me.Label116.TabIndex = 51
        Me.Label116.Text = "Anni"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(287, 53)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(37, 20)
        Me.Label115.TabIndex = 52
        Me.Label115.Text = "Mesi"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiData35AnniOpzioneDonna
        '
        Me.EtiData35AnniOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiData35AnniOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiData35AnniOpzioneDonna.ForeColor = System.Drawing.Color.Black
        Me.EtiData35AnniOpzioneDonna.Location = New System.Drawing.Point(505, 282)
        Me.EtiData35AnniOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiData35AnniOpzioneDonna.Name = "EtiData35AnniOpzioneDonna"
        Me.EtiData35AnniOpzioneDonna.Size = New System.Drawing.Size(96, 20)
        Me.EtiData35AnniOpzioneDonna.TabIndex = 42
        Me.EtiData35AnniOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataEtaOpzioneDonna
        '
        Me.EtiDataEtaOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataEtaOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataEtaOpzioneDonna.ForeColor = System.Drawing.Color.Black
        Me.EtiDataEtaOpzioneDonna.Location = New System.Drawing.Point(312, 282)
        Me.EtiDataEtaOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataEtaOpzioneDonna.Name = "EtiDataEtaOpzioneDonna"
        Me.EtiDataEtaOpzioneDonna.Size = New System.Drawing.Size(96, 20)
        Me.EtiDataEtaOpzioneDonna.TabIndex = 41
        Me.EtiDataEtaOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(7, 282)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(140, 20)
        Me.Label103.TabIndex = 40
        Me.Label103.Text = "Opzione Donna"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneQuota100
        '
        Me.EtiDataPensioneQuota100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensioneQuota100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneQuota100.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneQuota100.Location = New System.Drawing.Point(152, 253)
        Me.EtiDataPensioneQuota100.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneQuota100.Name = "EtiDataPensioneQuota100"
        Me.EtiDataPensioneQuota100.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneQuota100.TabIndex = 39
        Me.EtiDataPensioneQuota100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(7, 253)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(140, 20)
        Me.Label105.TabIndex = 38
        Me.Label105.Text = "Pensione Quota 100"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiSpiega
        '
        Me.EtiSpiega.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSpiega.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EtiSpiega.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSpiega.ForeColor = System.Drawing.Color.Black
        Me.EtiSpiega.Location = New System.Drawing.Point(3, 310)
        Me.EtiSpiega.Name = "EtiSpiega"
        Me.EtiSpiega.Size = New System.Drawing.Size(786, 20)
        Me.EtiSpiega.TabIndex = 35
        Me.EtiSpiega.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiData65Anni
        '
        Me.EtiData65Anni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiData65Anni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiData65Anni.ForeColor = System.Drawing.Color.Black
        Me.EtiData65Anni.Location = New System.Drawing.Point(685, 223)
        Me.EtiData65Anni.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiData65Anni.Name = "EtiData65Anni"
        Me.EtiData65Anni.Size = New System.Drawing.Size(96, 20)
        Me.EtiData65Anni.TabIndex = 34
        Me.EtiData65Anni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(517, 223)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(163, 20)
        Me.Label90.TabIndex = 33
        Me.Label90.Text = "Data compimento 65 Anni"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneDufficio
        '
        Me.EtiDataPensioneDufficio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneDufficio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneDufficio.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneDufficio.Location = New System.Drawing.Point(174, 223)
        Me.EtiDataPensioneDufficio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneDufficio.Name = "EtiDataPensioneDufficio"
        Me.EtiDataPensioneDufficio.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneDufficio.TabIndex = 32
        Me.EtiDataPensioneDufficio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(7, 223)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(162, 20)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "Pensione D'Ufficio"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataCessazione
        '
        Me.EtiDataCessazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataCessazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataCessazione.ForeColor = System.Drawing.Color.Black
        Me.EtiDataCessazione.Location = New System.Drawing.Point(174, 50)
        Me.EtiDataCessazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataCessazione.Name = "EtiDataCessazione"
        Me.EtiDataCessazione.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataCessazione.TabIndex = 30
        Me.EtiDataCessazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(7, 50)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(162, 20)
        Me.Label88.TabIndex = 29
        Me.Label88.Text = "Data Termine Servizio"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneVecchiaiaDufficio
        '
        Me.EtiDataPensioneVecchiaiaDufficio.AccessibleDescription = ""
        Me.EtiDataPensioneVecchiaiaDufficio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaiaDufficio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaiaDufficio.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaiaDufficio.Location = New System.Drawing.Point(685, 173)
        Me.EtiDataPensioneVecchiaiaDufficio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaiaDufficio.Name = "EtiDataPensioneVecchiaiaDufficio"
        Me.EtiDataPensioneVecchiaiaDufficio.Size = New System.Drawing.Size(96, 20)
        Me.EtiDataPensioneVecchiaiaDufficio.TabIndex = 28
        Me.EtiDataPensioneVecchiaiaDufficio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensioneVecchiaiaDomanda
        '
        Me.EtiDataPensioneVecchiaiaDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaiaDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaiaDomanda.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaiaDomanda.Location = New System.Drawing.Point(383, 173)
        Me.EtiDataPensioneVecchiaiaDomanda.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaiaDomanda.Name = "EtiDataPensioneVecchiaiaDomanda"
        Me.EtiDataPensioneVecchiaiaDomanda.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaiaDomanda.TabIndex = 27
        Me.EtiDataPensioneVecchiaiaDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(621, 173)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 20)
        Me.Label87.TabIndex = 26
        Me.Label87.Text = "d'ufficio"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(297, 173)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 20)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "a domanda"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiTotalizzazione
        '
        Me.EtiMesiTotalizzazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMesiTotalizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotalizzazione.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiTotalizzazione.Location = New System.Drawing.Point(225, 105)
        Me.EtiMesiTotalizzazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiMesiTotalizzazione.Name = "EtiMesiTotalizzazione"
        Me.EtiMesiTotalizzazione.Size = New System.Drawing.Size(48, 20)
        Me.EtiMesiTotalizzazione.TabIndex = 24
        Me.EtiMesiTotalizzazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotalizzazione
        '
        Me.EtiAnniTotalizzazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTotalizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotalizzazione.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniTotalizzazione.Location = New System.Drawing.Point(174, 105)
        Me.EtiAnniTotalizzazione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAnniTotalizzazione.Name = "EtiAnniTotalizzazione"
        Me.EtiAnniTotalizzazione.Size = New System.Drawing.Size(48, 20)
        Me.EtiAnniTotalizzazione.TabIndex = 23
        Me.EtiAnniTotalizzazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(7, 105)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(162, 20)
        Me.Label86.TabIndex = 22
        Me.Label86.Text = "Anzianità Totalizzazione"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiPensione
        '
        Me.EtiMesiPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPensione.ForeColor = System.Drawing.Color.Black
        Me.EtiMesiPensione.Location = New System.Drawing.Point(225, 80)
        Me.EtiMesiPensione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiMesiPensione.Name = "EtiMesiPensione"
        Me.EtiMesiPensione.Size = New System.Drawing.Size(48, 20)
        Me.EtiMesiPensione.TabIndex = 21
        Me.EtiMesiPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPensione
        '
        Me.EtiAnniPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPensione.ForeColor = System.Drawing.Color.Black
        Me.EtiAnniPensione.Location = New System.Drawing.Point(174, 80)
        Me.EtiAnniPensione.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAnniPensione.Name = "EtiAnniPensione"
        Me.EtiAnniPensione.Size = New System.Drawing.Size(48, 20)
        Me.EtiAnniPensione.TabIndex = 20
        Me.EtiAnniPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(7, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(162, 20)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Anzianità Utile Pensione"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensione_D
        '
        Me.EtiDataPensione_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensione_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione_D.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensione_D.Location = New System.Drawing.Point(174, 25)
        Me.EtiDataPensione_D.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensione_D.Name = "EtiDataPensione_D"
        Me.EtiDataPensione_D.Size = New System.Drawing.Size(98, 20)
        Me.EtiDataPensione_D.TabIndex = 18
        Me.EtiDataPensione_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(7, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(162, 20)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Data Calcolo Pensione"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneVecchiaia
        '
        Me.EtiDataPensioneVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaia.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaia.Location = New System.Drawing.Point(174, 173)
        Me.EtiDataPensioneVecchiaia.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaia.Name = "EtiDataPensioneVecchiaia"
        Me.EtiDataPensioneVecchiaia.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaia.TabIndex = 15
        Me.EtiDataPensioneVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensioneAnticipata
        '
        Me.EtiDataPensioneAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensioneAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneAnticipata.Location = New System.Drawing.Point(174, 198)
        Me.EtiDataPensioneAnticipata.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneAnticipata.Name = "EtiDataPensioneAnticipata"
        Me.EtiDataPensioneAnticipata.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneAnticipata.TabIndex = 16
        Me.EtiDataPensioneAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(7, 173)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(162, 20)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Pensione Vecchiaia"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(7, 198)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(162, 20)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Pensione Anticipata"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmResoconti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(800, 362)
        Me.Controls.Add(Me.TabTabelle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 215)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmResoconti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Resoconti"
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTabelle.ResumeLayout(False)
        Me.TabCarriera.ResumeLayout(False)
        Me.TabStipendio.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPensione.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TabTFS_TFR.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.TabDate.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
