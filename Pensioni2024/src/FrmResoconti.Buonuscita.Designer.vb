Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Panel10.Controls.Add(EtiBuonRiduzione0)
        Panel10.Location = New System.Drawing.Point(1, 124)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(613, 88)
        Panel10.TabIndex = 15
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(331, 45)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(20, 19)
        Label4.TabIndex = 32
        Label4.Text = "%"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonIrpef
        '
        EtiBuonIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonIrpef.ForeColor = System.Drawing.Color.Black
        EtiBuonIrpef.Location = New System.Drawing.Point(517, 43)
        EtiBuonIrpef.Name = "EtiBuonIrpef"
        EtiBuonIrpef.Size = New System.Drawing.Size(85, 19)
        EtiBuonIrpef.TabIndex = 31
        EtiBuonIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTotalePerRiduzione
        '
        EtiTotalePerRiduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiTotalePerRiduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiTotalePerRiduzione.ForeColor = System.Drawing.Color.Black
        EtiTotalePerRiduzione.Location = New System.Drawing.Point(175, 5)
        EtiTotalePerRiduzione.Name = "EtiTotalePerRiduzione"
        EtiTotalePerRiduzione.Size = New System.Drawing.Size(85, 19)
        EtiTotalePerRiduzione.TabIndex = 30
        EtiTotalePerRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonImponibileIrpef0
        '
        EtiBuonImponibileIrpef0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonImponibileIrpef0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonImponibileIrpef0.ForeColor = System.Drawing.Color.Black
        EtiBuonImponibileIrpef0.Location = New System.Drawing.Point(175, 43)
        EtiBuonImponibileIrpef0.Name = "EtiBuonImponibileIrpef0"
        EtiBuonImponibileIrpef0.Size = New System.Drawing.Size(85, 19)
        EtiBuonImponibileIrpef0.TabIndex = 28
        EtiBuonImponibileIrpef0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.Color.Black
        Label89.Location = New System.Drawing.Point(523, 207)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(104, 22)
        Label89.TabIndex = 28
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBuonRiduzione
        '
        EtiBuonRiduzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonRiduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonRiduzione.ForeColor = System.Drawing.Color.Black
        EtiBuonRiduzione.Location = New System.Drawing.Point(359, 5)
        EtiBuonRiduzione.Name = "EtiBuonRiduzione"
        EtiBuonRiduzione.Size = New System.Drawing.Size(70, 19)
        EtiBuonRiduzione.TabIndex = 27
        EtiBuonRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonNetto
        '
        EtiBuonNetto.BackColor = System.Drawing.Color.Fuchsia
        EtiBuonNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonNetto.ForeColor = System.Drawing.Color.Yellow
        EtiBuonNetto.Location = New System.Drawing.Point(517, 65)
        EtiBuonNetto.Name = "EtiBuonNetto"
        EtiBuonNetto.Size = New System.Drawing.Size(85, 19)
        EtiBuonNetto.TabIndex = 20
        EtiBuonNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonImponibileIrpef
        '
        EtiBuonImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonImponibileIrpef.ForeColor = System.Drawing.Color.Black
        EtiBuonImponibileIrpef.Location = New System.Drawing.Point(434, 24)
        EtiBuonImponibileIrpef.Name = "EtiBuonImponibileIrpef"
        EtiBuonImponibileIrpef.Size = New System.Drawing.Size(75, 19)
        EtiBuonImponibileIrpef.TabIndex = 26
        EtiBuonImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.ForeColor = System.Drawing.Color.Black
        Label69.Location = New System.Drawing.Point(347, 207)
        Label69.Margin = New System.Windows.Forms.Padding(0)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(62, 22)
        Label69.TabIndex = 23
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.ForeColor = System.Drawing.Color.Black
        Label70.Location = New System.Drawing.Point(274, 5)
        Label70.Margin = New System.Windows.Forms.Padding(0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(70, 19)
        Label70.TabIndex = 22
        Label70.Text = "26,04%"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonPercMed
        '
        EtiBuonPercMed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonPercMed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonPercMed.ForeColor = System.Drawing.Color.Black
        EtiBuonPercMed.Location = New System.Drawing.Point(274, 43)
        EtiBuonPercMed.Name = "EtiBuonPercMed"
        EtiBuonPercMed.Size = New System.Drawing.Size(57, 19)
        EtiBuonPercMed.TabIndex = 16
        EtiBuonPercMed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Label71.BackColor = System.Drawing.Color.Fuchsia
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.ForeColor = System.Drawing.Color.Yellow
        Label71.Location = New System.Drawing.Point(527, 240)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(104, 22)
        Label71.TabIndex = 20
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBuonEsente
        '
        EtiBuonEsente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonEsente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonEsente.ForeColor = System.Drawing.Color.Black
        EtiBuonEsente.Location = New System.Drawing.Point(359, 24)
        EtiBuonEsente.Name = "EtiBuonEsente"
        EtiBuonEsente.Size = New System.Drawing.Size(70, 19)
        EtiBuonEsente.TabIndex = 24
        EtiBuonEsente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.Color.Black
        Label106.Location = New System.Drawing.Point(241, 207)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(104, 22)
        Label106.TabIndex = 10
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Label112.BackColor = System.Drawing.Color.Fuchsia
        Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.ForeColor = System.Drawing.Color.Yellow
        Label112.Location = New System.Drawing.Point(7, 240)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(512, 22)
        Label112.TabIndex = 9
        Label112.Text = "Importo Lordo Pensione"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.ForeColor = System.Drawing.Color.Black
        Label72.Location = New System.Drawing.Point(346, 25)
        Label72.Margin = New System.Windows.Forms.Padding(0)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(10, 19)
        Label72.TabIndex = 21
        Label72.Text = "-"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.ForeColor = System.Drawing.Color.Black
        Label73.Location = New System.Drawing.Point(262, 24)
        Label73.Margin = New System.Windows.Forms.Padding(0)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(10, 19)
        Label73.TabIndex = 23
        Label73.Text = "-"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.ForeColor = System.Drawing.Color.Black
        Label113.Location = New System.Drawing.Point(7, 207)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(230, 22)
        Label113.TabIndex = 8
        Label113.Text = "Detrazione"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.ForeColor = System.Drawing.Color.Black
        Label74.Location = New System.Drawing.Point(7, 5)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(165, 19)
        Label74.TabIndex = 5
        Label74.Text = "Importo riduzione"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.ForeColor = System.Drawing.Color.Black
        Label75.Location = New System.Drawing.Point(7, 24)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(165, 19)
        Label75.TabIndex = 4
        Label75.Text = "Imponibile Irpef"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.ForeColor = System.Drawing.Color.Black
        Label76.Location = New System.Drawing.Point(7, 43)
        Label76.Margin = New System.Windows.Forms.Padding(0)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(165, 19)
        Label76.TabIndex = 7
        Label76.Text = "Irpef"
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Label77.BackColor = System.Drawing.Color.Fuchsia
        Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.ForeColor = System.Drawing.Color.Yellow
        Label77.Location = New System.Drawing.Point(7, 65)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(165, 19)
        Label77.TabIndex = 9
        Label77.Text = "Buonuscita netta"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonTotale1
        '
        EtiBuonTotale1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonTotale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonTotale1.ForeColor = System.Drawing.Color.Black
        EtiBuonTotale1.Location = New System.Drawing.Point(175, 24)
        EtiBuonTotale1.Name = "EtiBuonTotale1"
        EtiBuonTotale1.Size = New System.Drawing.Size(85, 19)
        EtiBuonTotale1.TabIndex = 8
        EtiBuonTotale1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonRiduzione0
        '
        EtiBuonRiduzione0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonRiduzione0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonRiduzione0.ForeColor = System.Drawing.Color.Black
        EtiBuonRiduzione0.Location = New System.Drawing.Point(274, 24)
        EtiBuonRiduzione0.Name = "EtiBuonRiduzione0"
        EtiBuonRiduzione0.Size = New System.Drawing.Size(70, 19)
        EtiBuonRiduzione0.TabIndex = 10
        EtiBuonRiduzione0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(Label34)
        Panel11.Controls.Add(EtiBuonAnniRuolo)
        Panel11.Controls.Add(Label6)
        Panel11.Controls.Add(Label5)
        Panel11.Controls.Add(EtiBuonBuonuscitaAnniRuolo)
        Panel11.Controls.Add(Label3)
        Panel11.Controls.Add(EtiBuonStipUtile)
        Panel11.Controls.Add(EtiBuonTotale)
        Panel11.Controls.Add(EtiBuonTFSLordo)
        Panel11.Controls.Add(EtiBuonAnniValidi)
        Panel11.Controls.Add(Label78)
        Panel11.Controls.Add(EtiBuonStipUtile_01)
        Panel11.Controls.Add(EtiStip92)
        Panel11.Controls.Add(EtiBuonStipendioBase)
        Panel11.Controls.Add(Label80)
        Panel11.Controls.Add(Label81)
        Panel11.Controls.Add(Label82)
        Panel11.Controls.Add(Label83)
        Panel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel11.Location = New System.Drawing.Point(2, 29)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(612, 92)
        Panel11.TabIndex = 13
        '
        'Label34
        '
        Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.Black
        Label34.Location = New System.Drawing.Point(302, 45)
        Label34.Margin = New System.Windows.Forms.Padding(0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(37, 19)
        Label34.TabIndex = 31
        Label34.Text = "/12"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBuonAnniRuolo
        '
        EtiBuonAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonAnniRuolo.ForeColor = System.Drawing.Color.Black
        EtiBuonAnniRuolo.Location = New System.Drawing.Point(264, 45)
        EtiBuonAnniRuolo.Margin = New System.Windows.Forms.Padding(0)
        EtiBuonAnniRuolo.Name = "EtiBuonAnniRuolo"
        EtiBuonAnniRuolo.Size = New System.Drawing.Size(38, 19)
        EtiBuonAnniRuolo.TabIndex = 30
        EtiBuonAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(441, 6)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(59, 19)
        Label6.TabIndex = 29
        Label6.Text = "Anni"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(346, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(85, 19)
        Label5.TabIndex = 28
        Label5.Text = "Utile"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonBuonuscitaAnniRuolo
        '
        EtiBuonBuonuscitaAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonBuonuscitaAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonBuonuscitaAnniRuolo.ForeColor = System.Drawing.Color.Black
        EtiBuonBuonuscitaAnniRuolo.Location = New System.Drawing.Point(346, 45)
        EtiBuonBuonuscitaAnniRuolo.Name = "EtiBuonBuonuscitaAnniRuolo"
        EtiBuonBuonuscitaAnniRuolo.Size = New System.Drawing.Size(85, 19)
        EtiBuonBuonuscitaAnniRuolo.TabIndex = 27
        EtiBuonBuonuscitaAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(470, 26)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(30, 19)
        Label3.TabIndex = 26
        Label3.Text = "/12"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiBuonStipUtile
        '
        EtiBuonStipUtile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonStipUtile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonStipUtile.ForeColor = System.Drawing.Color.Black
        EtiBuonStipUtile.Location = New System.Drawing.Point(346, 26)
        EtiBuonStipUtile.Name = "EtiBuonStipUtile"
        EtiBuonStipUtile.Size = New System.Drawing.Size(85, 19)
        EtiBuonStipUtile.TabIndex = 25
        EtiBuonStipUtile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonTotale
        '
        EtiBuonTotale.BackColor = System.Drawing.Color.Fuchsia
        EtiBuonTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonTotale.ForeColor = System.Drawing.Color.Yellow
        EtiBuonTotale.Location = New System.Drawing.Point(516, 68)
        EtiBuonTotale.Name = "EtiBuonTotale"
        EtiBuonTotale.Size = New System.Drawing.Size(85, 19)
        EtiBuonTotale.TabIndex = 19
        EtiBuonTotale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonTFSLordo
        '
        EtiBuonTFSLordo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonTFSLordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonTFSLordo.ForeColor = System.Drawing.Color.Black
        EtiBuonTFSLordo.Location = New System.Drawing.Point(517, 26)
        EtiBuonTFSLordo.Name = "EtiBuonTFSLordo"
        EtiBuonTFSLordo.Size = New System.Drawing.Size(85, 19)
        EtiBuonTFSLordo.TabIndex = 17
        EtiBuonTFSLordo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonAnniValidi
        '
        EtiBuonAnniValidi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonAnniValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonAnniValidi.ForeColor = System.Drawing.Color.Black
        EtiBuonAnniValidi.Location = New System.Drawing.Point(441, 26)
        EtiBuonAnniValidi.Margin = New System.Windows.Forms.Padding(0)
        EtiBuonAnniValidi.Name = "EtiBuonAnniValidi"
        EtiBuonAnniValidi.Size = New System.Drawing.Size(30, 19)
        EtiBuonAnniValidi.TabIndex = 13
        EtiBuonAnniValidi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.ForeColor = System.Drawing.Color.Black
        Label78.Location = New System.Drawing.Point(264, 26)
        Label78.Margin = New System.Windows.Forms.Padding(0)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(75, 19)
        Label78.TabIndex = 14
        Label78.Text = "0,8*13/12"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonStipUtile_01
        '
        EtiBuonStipUtile_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiBuonStipUtile_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonStipUtile_01.ForeColor = System.Drawing.Color.Black
        EtiBuonStipUtile_01.Location = New System.Drawing.Point(175, 45)
        EtiBuonStipUtile_01.Name = "EtiBuonStipUtile_01"
        EtiBuonStipUtile_01.Size = New System.Drawing.Size(85, 19)
        EtiBuonStipUtile_01.TabIndex = 7
        EtiBuonStipUtile_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStip92
        '
        EtiStip92.BackColor = System.Drawing.Color.Transparent
        EtiStip92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiStip92.ForeColor = System.Drawing.Color.Black
        EtiStip92.Location = New System.Drawing.Point(174, 3)
        EtiStip92.Name = "EtiStip92"
        EtiStip92.Size = New System.Drawing.Size(85, 19)
        EtiStip92.TabIndex = 5
        EtiStip92.Text = "Stipendio"
        EtiStip92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonStipendioBase
        '
        EtiBuonStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiBuonStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiBuonStipendioBase.ForeColor = System.Drawing.Color.Black
        EtiBuonStipendioBase.Location = New System.Drawing.Point(175, 26)
        EtiBuonStipendioBase.Name = "EtiBuonStipendioBase"
        EtiBuonStipendioBase.Size = New System.Drawing.Size(85, 19)
        EtiBuonStipendioBase.TabIndex = 6
        EtiBuonStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Label80.BackColor = System.Drawing.Color.Fuchsia
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.ForeColor = System.Drawing.Color.Yellow
        Label80.Location = New System.Drawing.Point(7, 68)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(165, 19)
        Label80.TabIndex = 3
        Label80.Text = "Buonuscita Lorda"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.ForeColor = System.Drawing.Color.Black
        Label81.Location = New System.Drawing.Point(7, 45)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(165, 19)
        Label81.TabIndex = 2
        Label81.Text = "Imp. anni non riscattati"
        Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.ForeColor = System.Drawing.Color.Black
        Label82.Location = New System.Drawing.Point(7, 26)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(165, 19)
        Label82.TabIndex = 1
        Label82.Text = "Importi Totali"
        Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Label83.BackColor = System.Drawing.Color.Fuchsia
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.ForeColor = System.Drawing.Color.Yellow
        Label83.Location = New System.Drawing.Point(7, 3)
        Label83.Margin = New System.Windows.Forms.Padding(0)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(171, 19)
        Label83.TabIndex = 0
        Label83.Text = "Buonuscita / TFS"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabDate
        '
        TabDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TabDate.Controls.Add(Label138)
        TabDate.Controls.Add(EtiFigliOpzioneDonna)
        TabDate.Controls.Add(EtiEtaNecessariaOpzioneDonna)
        TabDate.Controls.Add(EtiDataPensioneQuota103)
        TabDate.Controls.Add(Etichetta103)
        TabDate.Controls.Add(EtiDataPensioneQuota102)
        TabDate.Controls.Add(Label123)
        TabDate.Controls.Add(EtiDataOpzioneDonna)
        TabDate.Controls.Add(Label121)
        TabDate.Controls.Add(Label120)
        TabDate.Controls.Add(Label109)
        TabDate.Controls.Add(Panel12)
        TabDate.Controls.Add(EtiData35AnniOpzioneDonna)
        TabDate.Controls.Add(EtiDataEtaOpzioneDonna)
        TabDate.Controls.Add(Label103)
        TabDate.Controls.Add(EtiDataPensioneQuota100)
        TabDate.Controls.Add(Label105)
        TabDate.Controls.Add(EtiSpiega)
        TabDate.Controls.Add(EtiData65Anni)
        TabDate.Controls.Add(Label90)
        TabDate.Controls.Add(EtiDataPensioneDufficio)
        TabDate.Controls.Add(Label91)
        TabDate.Controls.Add(EtiDataCessazione)
        TabDate.Controls.Add(Label88)
        TabDate.Controls.Add(EtiDataPensioneVecchiaiaDufficio)
        TabDate.Controls.Add(EtiDataPensioneVecchiaiaDomanda)
        TabDate.Controls.Add(Label87)
        TabDate.Controls.Add(Label26)
        TabDate.Controls.Add(EtiMesiTotalizzazione)
        TabDate.Controls.Add(EtiAnniTotalizzazione)
        TabDate.Controls.Add(Label86)
        TabDate.Controls.Add(EtiMesiPensione)
        TabDate.Controls.Add(EtiAnniPensione)
        TabDate.Controls.Add(Label18)
        TabDate.Controls.Add(EtiDataPensione_D)
        TabDate.Controls.Add(Label16)
        TabDate.Controls.Add(EtiDataPensioneVecchiaia)
        TabDate.Controls.Add(EtiDataPensioneAnticipata)
        TabDate.Controls.Add(Label84)
        TabDate.Controls.Add(Label85)
        TabDate.Location = New System.Drawing.Point(4, 25)
        TabDate.Name = "TabDate"
        TabDate.Padding = New System.Windows.Forms.Padding(3)
        TabDate.Size = New System.Drawing.Size(792, 333)
        TabDate.TabIndex = 4
        TabDate.Text = "Date Pensioni"
        '
        'Label138
        '
        Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label138.ForeColor = System.Drawing.Color.Black
        Label138.Location = New System.Drawing.Point(152, 282)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(40, 20)
        Label138.TabIndex = 71
        Label138.Text = "Figli"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiFigliOpzioneDonna
        '
        EtiFigliOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiFigliOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiFigliOpzioneDonna.ForeColor = System.Drawing.Color.Black
        EtiFigliOpzioneDonna.Location = New System.Drawing.Point(193, 282)
        EtiFigliOpzioneDonna.Name = "EtiFigliOpzioneDonna"
        EtiFigliOpzioneDonna.Size = New System.Drawing.Size(27, 20)
        EtiFigliOpzioneDonna.TabIndex = 70
        EtiFigliOpzioneDonna.Text = "0"
        EtiFigliOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiEtaNecessariaOpzioneDonna
        '
        EtiEtaNecessariaOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiEtaNecessariaOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiEtaNecessariaOpzioneDonna.ForeColor = System.Drawing.Color.Black
        EtiEtaNecessariaOpzioneDonna.Location = New System.Drawing.Point(270, 282)
        EtiEtaNecessariaOpzioneDonna.Name = "EtiEtaNecessariaOpzioneDonna"
        EtiEtaNecessariaOpzioneDonna.Size = New System.Drawing.Size(34, 20)
        EtiEtaNecessariaOpzioneDonna.TabIndex = 69
        EtiEtaNecessariaOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneQuota103
        '
        EtiDataPensioneQuota103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiDataPensioneQuota103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiDataPensioneQuota103.ForeColor = System.Drawing.Color.Black
        EtiDataPensioneQuota103.Location = New System.Drawing.Point(685, 253)
        EtiDataPensioneQuota103.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        EtiDataPensioneQuota103.Name = "EtiDataPensioneQuota103"
        EtiDataPensioneQuota103.Size = New System.Drawing.Size(96, 20)
        EtiDataPensioneQuota103.TabIndex = 68
        EtiDataPensioneQuota103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etichetta103
        '
        Etichetta103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Etichetta103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Etichetta103.ForeColor = System.Drawing.Color.Black
        Etichetta103.Location = New System.Drawing.Point(540, 253)
        Etichetta103.Name = "Etichetta103"
        Etichetta103.Size = New System.Drawing.Size(140, 20)
        Etichetta103.TabIndex = 67
        Etichetta103.Text = "Pensione Quota 103"
        Etichetta103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataPensioneQuota102
        '
        EtiDataPensioneQuota102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiDataPensioneQuota102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiDataPensioneQuota102.ForeColor = System.Drawing.Color.Black
        EtiDataPensioneQuota102.Location = New System.Drawing.Point(416, 253)
        EtiDataPensioneQuota102.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        EtiDataPensioneQuota102.Name = "EtiDataPensioneQuota102"
        EtiDataPensioneQuota102.Size = New System.Drawing.Size(99, 20)
        EtiDataPensioneQuota102.TabIndex = 66
        EtiDataPensioneQuota102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Label123.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.ForeColor = System.Drawing.Color.Black
        Label123.Location = New System.Drawing.Point(271, 253)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(140, 20)
        Label123.TabIndex = 65
        Label123.Text = "Pensione Quota 102"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataOpzioneDonna
        '
        EtiDataOpzioneDonna.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiDataOpzioneDonna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiDataOpzioneDonna.ForeColor = System.Drawing.Color.Black
        EtiDataOpzioneDonna.Location = New System.Drawing.Point(685, 282)
        EtiDataOpzioneDonna.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        EtiDataOpzioneDonna.Name = "EtiDataOpzioneDonna"
        EtiDataOpzioneDonna.Size = New System.Drawing.Size(96, 20)
        EtiDataOpzioneDonna.TabIndex = 64
        EtiDataOpzioneDonna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.Color.Black
        Label121.Location = New System.Drawing.Point(612, 282)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(68, 20)
        Label121.TabIndex = 63
        Label121.Text = "Data Utile"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.ForeColor = System.Drawing.Color.Black
        Label120.Location = New System.Drawing.Point(416, 282)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(85, 20)
        Label120.TabIndex = 62
        Label120.Text = "Anzianità 35"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.Black
        Label109.Location = New System.Drawing.Point(226, 282)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(40, 20)
        Label109.TabIndex = 61
        Label109.Text = "Età"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Panel12.BackColor = System.Drawing.Color.MediumSeaGreen
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel12.Controls.Add(Label137)
        Panel12.Controls.Add(Label130)
        Panel12.Controls.Add(Label132)
        Panel12.Controls.Add(Label133)
        Panel12.Controls.Add(Label134)
        Panel12.Controls.Add(Label135)
        Panel12.Controls.Add(Label136)
        Panel12.Controls.Add(Label129)
        Panel12.Controls.Add(Label128)
        Panel12.Controls.Add(Label124)
        Panel12.Controls.Add(Label125)
        Panel12.Controls.Add(Label126)
        Panel12.Controls.Add(Label127)
        Panel12.Controls.Add(Label122)
        Panel12.Controls.Add(Label104)
        Panel12.Controls.Add(Label118)
        Panel12.Controls.Add(Label102)
        Panel12.Controls.Add(Label119)
        Panel12.Controls.Add(Label107)
        Panel12.Controls.Add(Label117)
        Panel12.Controls.Add(Label108)
        Panel12.Controls.Add(Label114)
        Panel12.Controls.Add(EtiMesiPerVecchiaia)
        Panel12.Controls.Add(Label111)
        Panel12.Controls.Add(EtiAnniPerVecchiaia)
        Panel12.Controls.Add(EtiAnniPerAnticipata)
        Panel12.Controls.Add(Label110)
        Panel12.Controls.Add(EtiMesiPerAnticipata)
        Panel12.Controls.Add(Label116)
        Panel12.Controls.Add(Label115)
        Panel12.Location = New System.Drawing.Point(291, 8)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(490, 156)
        Panel12.TabIndex = 60
        '
        'Label137
        '
        Label137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label137.ForeColor = System.Drawing.Color.Black
        Label137.Location = New System.Drawing.Point(398, 53)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(85, 95)
        Label137.TabIndex = 73
        Label137.Text = "Per Opzione Donna è necessario avere Legge 104  e/o Invalidità"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label130.ForeColor = System.Drawing.Color.Black
        Label130.Location = New System.Drawing.Point(114, 128)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(66, 20)
        Label130.TabIndex = 72
        Label130.Text = "(fine 2023)"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label132.ForeColor = System.Drawing.Color.Black
        Label132.Location = New System.Drawing.Point(251, 128)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(39, 20)
        Label132.TabIndex = 71
        Label132.Text = "62"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.ForeColor = System.Drawing.Color.Black
        Label133.Location = New System.Drawing.Point(366, 128)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(26, 20)
        Label133.TabIndex = 70
        Label133.Text = "41"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.ForeColor = System.Drawing.Color.Black
        Label134.Location = New System.Drawing.Point(302, 128)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(59, 20)
        Label134.TabIndex = 69
        Label134.Text = "Anni Utili"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.ForeColor = System.Drawing.Color.Black
        Label135.Location = New System.Drawing.Point(187, 128)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(58, 20)
        Label135.TabIndex = 68
        Label135.Text = "Anni Eta"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label136.ForeColor = System.Drawing.Color.Black
        Label136.Location = New System.Drawing.Point(5, 128)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(102, 20)
        Label136.TabIndex = 67
        Label136.Text = "Quota 103"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.ForeColor = System.Drawing.Color.Black
        Label129.Location = New System.Drawing.Point(114, 105)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(66, 20)
        Label129.TabIndex = 66
        Label129.Text = "(fine 2022)"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.ForeColor = System.Drawing.Color.Black
        Label128.Location = New System.Drawing.Point(114, 82)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(66, 20)
        Label128.TabIndex = 65
        Label128.Text = "(fine 2022)"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.ForeColor = System.Drawing.Color.Black
        Label124.Location = New System.Drawing.Point(251, 105)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(39, 20)
        Label124.TabIndex = 64
        Label124.Text = "64"
        Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.ForeColor = System.Drawing.Color.Black
        Label125.Location = New System.Drawing.Point(366, 105)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(26, 20)
        Label125.TabIndex = 63
        Label125.Text = "38"
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.ForeColor = System.Drawing.Color.Black
        Label126.Location = New System.Drawing.Point(187, 105)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(58, 20)
        Label126.TabIndex = 61
        Label126.Text = "Anni Età"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.ForeColor = System.Drawing.Color.Black
        Label127.Location = New System.Drawing.Point(302, 105)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(59, 20)
        Label127.TabIndex = 62
        Label127.Text = "Anni utili"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Label122.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.ForeColor = System.Drawing.Color.Black
        Label122.Location = New System.Drawing.Point(5, 105)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(102, 20)
        Label122.TabIndex = 60
        Label122.Text = "Quota 102"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.ForeColor = System.Drawing.Color.Black
        Label104.Location = New System.Drawing.Point(5, 30)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(125, 20)
        Label104.TabIndex = 44
        Label104.Text = "Pensione Vecchiaia"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.Color.Black
        Label118.Location = New System.Drawing.Point(251, 82)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(39, 20)
        Label118.TabIndex = 59
        Label118.Text = "60/58"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.ForeColor = System.Drawing.Color.Black
        Label102.Location = New System.Drawing.Point(5, 6)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(478, 16)
        Label102.TabIndex = 43
        Label102.Text = "Dati necessari per andare in pensione agosto 2023  (fine anno)      "
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.Color.Black
        Label119.Location = New System.Drawing.Point(366, 82)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(26, 20)
        Label119.TabIndex = 58
        Label119.Text = "35"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.ForeColor = System.Drawing.Color.Black
        Label107.Location = New System.Drawing.Point(143, 30)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(42, 20)
        Label107.TabIndex = 45
        Label107.Text = "Anni "
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.Color.Black
        Label117.Location = New System.Drawing.Point(302, 82)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(59, 20)
        Label117.TabIndex = 57
        Label117.Text = "Anni Utili"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.Color.Black
        Label108.Location = New System.Drawing.Point(287, 30)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(37, 20)
        Label108.TabIndex = 46
        Label108.Text = "Mesi"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.ForeColor = System.Drawing.Color.Black
        Label114.Location = New System.Drawing.Point(187, 82)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(58, 20)
        Label114.TabIndex = 56
        Label114.Text = "Anni Eta"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiMesiPerVecchiaia
        '
        EtiMesiPerVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiMesiPerVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiMesiPerVecchiaia.ForeColor = System.Drawing.Color.Black
        EtiMesiPerVecchiaia.Location = New System.Drawing.Point(329, 30)
        EtiMesiPerVecchiaia.Name = "EtiMesiPerVecchiaia"
        EtiMesiPerVecchiaia.Size = New System.Drawing.Size(36, 20)
        EtiMesiPerVecchiaia.TabIndex = 48
        EtiMesiPerVecchiaia.Text = "0"
        EtiMesiPerVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.ForeColor = System.Drawing.Color.Black
        Label111.Location = New System.Drawing.Point(5, 82)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(102, 20)
        Label111.TabIndex = 55
        Label111.Text = "Opzione donna"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAnniPerVecchiaia
        '
        EtiAnniPerVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EtiAnniPerVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiAnniPerVecchiaia.ForeColor = System.Drawing.Color.Black
        EtiAnniPerVecchiaia.Location = New System.Drawing.Point(187, 30)
        EtiAnniPerVecchiaia.Name = "EtiAnniPerVecchiaia"
        EtiAnniPerVecchiaia.Size = New System.Drawing.Size(36, 20)
        EtiAnniPerVecchiaia.TabIndex = 49
        EtiAnniPerVecchiaia.Text = "67"
        EtiAnniPerVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAnniPerAnticipata
        '
        EtiAnniPerAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        EtiAnniPerAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EtiAnniPerAnticipata.ForeColor = System.Drawing.Color.Black
        EtiAnniPerAnticipata.Location = New System.Drawing.Point(187, 53)
        EtiAnniPerAnticipata.Name = "EtiAnniPerAnticipata"
        EtiAnniPerAnticipata.Size = New System.Drawing.Size(77, 20)
        EtiAnniPerAnticipata.TabIndex = 54
        EtiAnniPerAnticipata.Text = "M. 42 / D 41"
        EtiAnniPerAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.ForeColor = System.Drawing.Color.Black
        Label110.Location = New System.Drawing.Point(5, 53)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(125, 20)
        Label110.TabIndex = 50
        Label110.Text = "Pensione Anticipata"
    End Sub

End Class
